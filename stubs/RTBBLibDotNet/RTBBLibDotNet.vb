' Stand-in for the bridge board's .NET library (RTBBLibDotNet), which can't be had here.
' It simulates one USB bridge board, or none when the environment setting RTBB_BOARDS is 0 (a
' board found but refusing to connect when RTBB_CONNECT is 0), and behind it one chip at I2C
' address &H18 with 256 byte registers kept in memory for the life of the process. Only the
' members that the program calls are here.
Namespace RTBBLibDotNet

    Public Class GlobalVariable
        Public Structure RTBBInfo
            Public strLibraryName As String
            Public strFirmwareInfo As String
        End Structure

        ''' <summary>One flag a 7-bit address: which slaves answered the last scan.</summary>
        Public Structure I2CSLAVEADDR
            Public Found() As Boolean
        End Structure
    End Class

    ''' <summary>The simulated chip: its address and its registers.</summary>
    Friend Module SimulatedChip
        Public Const Address As Integer = &H18
        Public Registers(255) As Byte
    End Module

    Public Class BridgeBoardEnum
        Public Shared Function GetBoardEnum() As BridgeBoardEnum
            Return New BridgeBoardEnum()
        End Function

        Public Function RTBB_GetBoardCount() As Integer
            Return If(Environment.GetEnvironmentVariable("RTBB_BOARDS") = "0", 0, 1)
        End Function

        Public Function RTBB_GetEnumBoardInfo(index As Integer, ByRef info As GlobalVariable.RTBBInfo) As Integer
            If index >= RTBB_GetBoardCount() Then Return -2
            info.strLibraryName = "Simulated Bridge Board"
            info.strFirmwareInfo = "Stand-in FW 1.0"
            Return 0
        End Function
    End Class

    Public Class BridgeBoard
        Public Shared Function ConnectByIndex(boardEnum As BridgeBoardEnum, index As Integer) As BridgeBoard
            If index >= boardEnum.RTBB_GetBoardCount() OrElse Environment.GetEnvironmentVariable("RTBB_CONNECT") = "0" Then Return Nothing
            Return New BridgeBoard()
        End Function

        Public Function GetI2CModule(index As Integer) As I2CModule
            Return New I2CModule()
        End Function
    End Class

    Public Class I2CModule
        Private Const SlaveDeviceNotFound As Integer = -3

        Public Function RTBB_I2CScanSlaveDevice(ByRef slaves As GlobalVariable.I2CSLAVEADDR) As Integer
            ReDim slaves.Found(127)
            slaves.Found(SimulatedChip.Address) = True
            Return 0
        End Function

        ''' <summary>The first address at or above from that answered the scan, else -1.</summary>
        Public Function RTBB_I2CGetFirstValidSlaveAddr(ByRef slaves As GlobalVariable.I2CSLAVEADDR, from As Integer) As Integer
            For id As Integer = from To 127
                If slaves.Found(id) Then Return id
            Next
            Return -1
        End Function

        Public Function RTBB_I2CRead(slave As Integer, addrLength As Integer, reg As Integer, count As Integer, buffer() As Byte) As Integer
            If slave <> SimulatedChip.Address Then Return SlaveDeviceNotFound
            For i As Integer = 0 To count - 1
                buffer(i) = SimulatedChip.Registers((reg + i) And &HFF)
            Next
            Return 0
        End Function

        Public Function RTBB_I2CWrite(slave As Integer, addrLength As Integer, reg As Integer, count As Integer, buffer() As Byte) As Integer
            If slave <> SimulatedChip.Address Then Return SlaveDeviceNotFound
            For i As Integer = 0 To count - 1
                SimulatedChip.Registers((reg + i) And &HFF) = buffer(i)
            Next
            Return 0
        End Function
    End Class

    Public Class ExtGSMWModule
    End Class

    Public Class GPIOModule
    End Class

    Public Class RTBBLibDll
        ''' <summary>The flat call's handle to a board: non-zero when the board is there.</summary>
        Public Shared Function RTBB_ConnectToBridgeByIndex(index As Integer) As IntPtr
            Return If(BridgeBoard.ConnectByIndex(BridgeBoardEnum.GetBoardEnum(), index) IsNot Nothing, New IntPtr(index + 1), IntPtr.Zero)
        End Function
    End Class

End Namespace
