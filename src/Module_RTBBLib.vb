' Wraps a USB-to-I2C bridge board library so the main form can detect a board, connect to it, find
' target slaves and do single-byte register reads and writes. Check_Eagleboard must run first,
' because it sets I2C_Module, which I2CScan, reg_write and reg_read all use without checking. Each
' step reports its outcome by writing straight into Main's controls. reg_write and reg_read share
' DataBuffer, and i2c_status turns their numeric codes into text.
Imports RTBBLibDotNet

Module Module_RTBBLib
    '---- DLL control ----
    Public hEnum As BridgeBoardEnum
    Public hDevice As BridgeBoard
    ''' <summary>
    ''' Raw handle from the DLL's own connect call for board index 0, held alongside the hDevice
    ''' wrapper.
    ''' </summary>
    Public HRTBBDEVICE As IntPtr
    Public I2C_Module As I2CModule
    Public GSMW_Module As ExtGSMWModule
    Public GPIO_Module As GPIOModule
    Private Result As Integer
    Public reg_data(255) As Byte
    ''' <summary>
    ''' Cleared at the start of every scan; Password checks it before writing a register.
    ''' </summary>
    Public Device_OK As Boolean = False
    Public No_Device As String = "N/A"
    ''' <summary>
    ''' Shared transfer buffer for reg_write and reg_read, which use only element 0.
    ''' </summary>
    Public DataBuffer(255) As Byte
    ''' <summary>
    ''' When True, each write or read appends a line to Main.txt_status.
    ''' </summary>
    Public Status_Update_W As Boolean = True
    Public Status_Update_R As Boolean = True

    Public Function Check_Eagleboard() As Boolean
        Dim bb_count As Integer
        Dim info As GlobalVariable.RTBBInfo
        Dim board_name As String
        Dim firmware_name As String

        ' The indicator is set to failure before probing, so any early exit leaves it showing
        ' failure.
        Main.pic_connect.BackColor = Color.OrangeRed
        Main.Label_connect.Text = "Connect Fail!"
        hEnum = BridgeBoardEnum.GetBoardEnum
        bb_count = hEnum.RTBB_GetBoardCount()

        ' With no board, the ID list gets a single N/A entry so the combo box still has a
        ' selection.
        If bb_count = 0 Then
            Main.cbox_ID.Items.Clear()
            Main.cbox_ID.Items.Add(No_Device)
            Main.cbox_ID.SelectedIndex = 0
            Main.status_bridge.Text = "No board detected"
            Main.status_error.Text = "No Bridge Board detected!!"
            MsgBox("No Bridge Board detected!!", MsgBoxStyle.Exclamation, "Error Message")
            Main.cbox_IC.SelectedIndex = 0    'IC initial

        Else
            ' Only board index 0 is used, even when several boards are attached.
            hEnum.RTBB_GetEnumBoardInfo(0, info)
            board_name = info.strLibraryName
            firmware_name = info.strFirmwareInfo
            Main.status_bridge.Text = board_name + " (" + firmware_name + ")"
            Main.BoardEffectGPIO(board_name)

            hDevice = BridgeBoard.ConnectByIndex(hEnum, 0)
            HRTBBDEVICE = RTBBLibDll.RTBB_ConnectToBridgeByIndex(0)

            If hDevice Is Nothing Then
                Main.status_bridge.Text = "No board detected"
            Else
                I2C_Module = hDevice.GetI2CModule(0)
                ' Without an I2C module, the function returns before any scan, so the ID list is
                ' left unchanged.
                If I2C_Module Is Nothing Then Exit Function
                Call I2CScan(Main.cbox_ID)
            End If
        End If

    End Function

    '------------
    Public Function I2CScan(ByRef cbox) As Integer
        Dim id As Integer
        Dim slave_address As GlobalVariable.I2CSLAVEADDR

        Device_OK = False
        cbox.Items.Clear()
        Result = I2C_Module.RTBB_I2CScanSlaveDevice(slave_address)
        If Result = 0 Then
            id = 0
            Do
                ' The loop relies on this call returning the next valid address at or after id, or
                ' a negative value when none remain. For example, if RT5801_ID is 0x20 and slaves
                ' sit at 0x20 and 0x22, it yields 0x20, then 0x22 after id becomes 0x21, then a
                ' negative value after id becomes 0x23.
                id = I2C_Module.RTBB_I2CGetFirstValidSlaveAddr(slave_address, id)
                If id < 0 Then Exit Do
                ' Only the eight addresses from RT5801_ID to RT5801_ID+7 are listed. Hex does not
                ' pad, so 0xA shows as "0xA".
                If id = RT5801_ID Or id = RT5801_ID + 1 Or id = RT5801_ID + 2 Or id = RT5801_ID + 3 Or id = RT5801_ID + 4 Or id = RT5801_ID + 5 Or id = RT5801_ID + 6 Or id = RT5801_ID + 7 Then cbox.Items.Add("0x" + Hex(id))
                id += 1
            Loop
        End If

        If cbox.Items.Count = 0 Then
            cbox.Items.Add(No_Device)
            Main.status_error.Text = No_Device
            Main.cbox_IC.SelectedIndex = 0
        End If

        ' This is safe on every path, because an empty list has already received the N/A entry.
        cbox.SelectedIndex = 0

    End Function

    ''' <summary>
    ''' The status code is returned converted to a string, so success gives "0".
    ''' </summary>
    Public Function reg_write(ID As Byte, addr As Byte, data As Byte) As String
        Dim i As Integer
        Main.status_error.Text = ""
        DataBuffer(0) = data
        i = I2C_Module.RTBB_I2CWrite(ID, 1, addr, 1, DataBuffer)
        ' Logging happens before the status check, so failed writes are logged too.
        If Status_Update_W Then Main.txt_status.Text = Main.txt_status.Text & "  W" & vbTab & "0x" & addr.ToString("X2") & vbTab & "0x" & data.ToString("X2") & vbCrLf
        If i = 0 Then
            Main.status_error.Text = "I2C Write Success!"
        Else
            Main.status_error.Text = "I2C Write Error:" & i2c_status(i)
        End If
        Return i
    End Function

    ''' <summary>
    ''' Returns a two-element array: element 0 is the status code, and element 1 holds the byte only
    ''' on success, otherwise 0.
    ''' </summary>
    Public Function reg_read(ID As Byte, addr As Byte) As Integer()
        Dim i As Integer
        Dim rdata(1) As Integer
        i = I2C_Module.RTBB_I2CRead(ID, 1, addr, 1, DataBuffer)
        rdata(0) = i
        ' This runs before the status check, so a failed read logs whatever DataBuffer(0) then
        ' holds.
        If Status_Update_R Then Main.txt_status.Text = Main.txt_status.Text & "  R" & vbTab & "0x" & addr.ToString("X2") & vbTab & "0x" & DataBuffer(0).ToString("X2") & vbCrLf
        If i = 0 Then
            rdata(1) = DataBuffer(0)
            Main.status_error.Text = "I2C Read Success!"
        Else
            Main.status_error.Text = "I2C Read Error:" & i2c_status(i)
        End If
        Return rdata
    End Function

    ''' <summary>
    ''' Maps codes 0 through -25 to names; any other value returns an empty string.
    ''' </summary>
    Public Function i2c_status(num As Integer) As String
        i2c_status = ""
        Select Case num
            Case 0
                i2c_status = "RT_BB_SUCCESS"
            Case -1
                i2c_status = "RT_BB_BAD_PARAMETER"
            Case -2
                i2c_status = "RT_BB_HARDWARE_NOT_FOUND"
            Case -3
                i2c_status = "RT_BB_SLAVE_DEVICE_NOT_FOUND"
            Case -4
                i2c_status = "RT_BB_TRANSACTION_FAILED"
            Case -5
                i2c_status = "RT_BB_SLAVE_OPENNING_FOR_WRITE_FAILED"
            Case -6
                i2c_status = "RT_BB_SLAVE_OPENNING_FOR_READ_FAILED"
            Case -7
                i2c_status = "RT_BB_SENDING_MEMORY_ADDRESS_FAILED"
            Case -8
                i2c_status = "RT_BB_SENDING_DATA_FAILED"
            Case -9
                i2c_status = "RT_BB_NOT_IMPLEMENTED"
            Case -10
                i2c_status = "RT_BB_NO_ACK"
            Case -11
                i2c_status = "RT_BB_DEVICE_BUSY"
            Case -12
                i2c_status = "RT_BB_MEMORY_ERROR"
            Case -13
                i2c_status = "RT_BB_UNKNOWN_ERROR"
            Case -14
                i2c_status = "RT_BB_I2C_TIMEOUT"
            Case -15
                i2c_status = "RT_BB_IDLE"
            Case -16
                i2c_status = "RT_BB_NO_DATA"
            Case -17
                i2c_status = "RT_BB_BUFFER_OVERFLOW"
            Case -18
                i2c_status = "RT_BB_HARDWARE_NOT_SUPPORT"
            Case -19
                i2c_status = "RT_BB_MEMORY_ACCESS_ERROR"
            Case -20
                i2c_status = "RT_BB_GSMW_PIN_MASK_ERROR"
            Case -21
                i2c_status = "RT_BB_SVI2_TIMEOUT"
            Case -22
                i2c_status = "RT_BB_SVI2_NO_POWER_OK"
            Case -23
                i2c_status = "RT_BB_SVI2_ALREADY_BOOTUP"
            Case -24
                i2c_status = "RT_BB_SVI2_ALREADY_POWEROFF"
            Case -25
                i2c_status = "RT_BB_USB_COMMUNICATION_FAILED"
        End Select

    End Function

End Module
