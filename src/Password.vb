''' <summary>
''' Dialog that unlocks the main form's hidden mode when the typed text matches a fixed value. On a
''' match it swaps the lock buttons, adds the hidden tab, writes one register if a device was found,
''' refreshes the hidden page and closes. Otherwise it stays open.
''' </summary>
Public Class Password
    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        If PasswordTextBox.Text = "16657967" Then
            enter_hidden_mode = True
            Main.btn_lock.Visible = False
            Main.btn_unlock.Visible = True
            Main.TabControl_Main.Controls.Add(Main.page_hidden)
            If Device_OK Then
                Dim result As Integer = reg_write(Device_ID, 241, 150)
            End If
            Main.hidden_read_all()
            Main.hidden_update()
            Me.Close()
        Else
            MsgBox("The password you have entered is invalid.", MsgBoxStyle.Exclamation, "Password Error")
        End If
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub
End Class
