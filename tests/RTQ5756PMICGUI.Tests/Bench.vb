<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the Main form as the program's start does (its default instance, shown) against the
''' bridge-board stand-in, and answers the modal windows it opens.
''' </summary>
Friend Module Bench
    Public Const ChipID As Byte = &H18

    ''' <summary>
    ''' A fresh Main, shown, in the state of a new start; boards sets RTBB_BOARDS for the stand-in.
    ''' </summary>
    Public Function StartMain(Optional boards As String = Nothing) As Main
        Environment.SetEnvironmentVariable("RTBB_BOARDS", boards)
        Global.RTQ5756_PMIC_GUI.My.MyProject.Forms.Main = Nothing
        enter_hidden_mode = False
        Device_OK = False
        Dim form As Main = Global.RTQ5756_PMIC_GUI.My.MyProject.Forms.Main
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' A fresh Main after Refresh, with register 0xD0 naming the part by its code (bits 4 to 6).
    ''' </summary>
    Public Function Connected(part_code As Integer) As Main
        Dim form As Main = StartMain()
        form.btn_refresh.PerformClick()
        reg_write(ChipID, &HD0, part_code << 4)
        form.btn_refresh.PerformClick()
        Return form
    End Function

    Public Function Chip(reg As Byte) As Integer
        Return reg_read(ChipID, reg)(1)
    End Function

    ''' <summary>
    ''' Runs action; the first modal window it opens is handed to answer, which must close it.
    ''' </summary>
    Public Sub Answering(answer As Action(Of Form), action As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           timer.Stop()
                                           answer(open)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
    End Sub
End Module
