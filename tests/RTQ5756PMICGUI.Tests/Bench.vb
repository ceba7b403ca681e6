<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the Main form as the program's start does (its default instance, shown) against the
''' bridge-board stand-in, and answers the modal windows it opens.
''' </summary>
Friend Module Bench
    Public Const ChipID As Byte = &H18

    ''' <summary>
    ''' A fresh Main, shown, in the state of a new start, against a stand-in board that connects;
    ''' boards sets RTBB_BOARDS for it.
    ''' </summary>
    Public Function StartMain(Optional boards As String = Nothing) As Main
        Environment.SetEnvironmentVariable("RTBB_BOARDS", boards)
        Environment.SetEnvironmentVariable("RTBB_CONNECT", Nothing)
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
    ''' Runs action; the newest modal window it opens is handed to answer, which must close it.
    ''' </summary>
    Public Sub Answering(answer As Action(Of Form), action As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim newest As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(open) open.Modal AndAlso open.Visible)
                                   If newest IsNot Nothing Then
                                       timer.Stop()
                                       answer(newest)
                                   End If
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' LOCK, with password typed into the dialog and OK pressed; a wrong one's message is closed
    ''' and the dialog cancelled.
    ''' </summary>
    Public Sub TypePassword(form As Main, password As String)
        Answering(Sub(dialog)
                      Dim box As Password = dialog
                      box.PasswordTextBox.Text = password
                      Answering(Sub(message) message.Close(), Sub() box.btn_OK.PerformClick())
                      If box.Visible Then box.btn_Cancel.PerformClick()
                  End Sub, Sub() form.btn_lock.PerformClick())
    End Sub
End Module
