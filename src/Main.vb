Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private RTQ5756A As String
    Private RTQ5756B As String
    Private RTQ5756C As String
    Private RTQ5756D As String
    Private RTQ5756E As String

    Friend WithEvents cbox_ID As System.Windows.Forms.ComboBox
    Friend WithEvents cbox_IC As ComboBox
    Friend WithEvents Label_connect As Label
    Friend WithEvents pic_connect As PictureBox

    Private Sub cbox_ID_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim bin_mode(1) As Integer

        If cbox_ID.SelectedItem <> No_Device Then
            ' Mid from position 3 drops the first two characters of the item and parses the rest
            ' as hex, so "0x3A" gives &H3A. CByte throws if the value exceeds 255.
            Device_ID = CByte(Val("&h" & Mid(cbox_ID.SelectedItem, 3)))
            ' Any of the eight consecutive addresses RT5801_ID through RT5801_ID + 7 counts as a
            ' connected device.
            If (Device_ID = RT5801_ID) Or (Device_ID = RT5801_ID + 1) Or (Device_ID = RT5801_ID + 2) Or (Device_ID = RT5801_ID + 3) Or
                (Device_ID = RT5801_ID + 4) Or (Device_ID = RT5801_ID + 5) Or (Device_ID = RT5801_ID + 6) Or (Device_ID = RT5801_ID + 7) Then
                status_error.Text = ""
                Device_OK = True
                pic_connect.BackColor = Color.LawnGreen
                Label_connect.Text = "Connect Success!"
            Else
                Device_OK = False
            End If
        Else
            Device_OK = False
            Device_ID = 0
        End If

        If Device_OK Then
            ' Element 1 is used only when element 0 is 0.
            bin_mode = reg_read(Device_ID, &HD0)
            If bin_mode(0) = 0 Then
                ' Bits 4 to 6 give a variant code from 0 to 7. Code 0 selects index 4, codes 1 to
                ' 3 select indexes 0 to 2, and codes 4 to 7 all select index 3.
                Select Case bit_check(bin_mode(1), 4, 6)
                    Case 0
                        cbox_IC.SelectedIndex = 4
                    Case 1
                        cbox_IC.SelectedIndex = 0
                    Case 2
                        cbox_IC.SelectedIndex = 1
                    Case 3
                        cbox_IC.SelectedIndex = 2
                    Case 4
                        cbox_IC.SelectedIndex = 3
                    Case 5
                        cbox_IC.SelectedIndex = 3
                    Case 6
                        cbox_IC.SelectedIndex = 3
                    Case 7
                        cbox_IC.SelectedIndex = 3
                End Select
            End If
        End If
    End Sub

    Private Sub cbox_IC_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim ReadBack As Integer

        ' All panels are hidden first, so only the selected variant's set stays visible.
        Panel_status_A.Visible = False
        Panel_status_B.Visible = False
        Panel_status_C_E.Visible = False
        Panel_status_D.Visible = False

        Panel_main_A.Visible = False
        Panel_main_B.Visible = False
        Panel_main_C_E.Visible = False
        Panel_main_D.Visible = False

        Panel_mask_A.Visible = False
        Panel_mask_B.Visible = False
        Panel_mask_C_E.Visible = False
        Panel_mask_D.Visible = False

        Panel_other_A.Visible = False
        Panel_other_B.Visible = False
        Panel_other_C_E.Visible = False
        Panel_other_D.Visible = False

        ' Rows are cleared before the variant's file is loaded, which stops rows from the previous
        ' variant remaining.
        data_i2c.Rows.Clear()

        Select Case cbox_IC.SelectedItem
            Case RTQ5756A
                Panel_status_A.Visible = True
                Panel_mask_A.Visible = True
                Panel_other_A.Visible = True
                Panel_main_A.Visible = True
                read_file_a()

            Case RTQ5756B
                Panel_status_B.Visible = True
                Panel_mask_B.Visible = True
                Panel_other_B.Visible = True
                Panel_main_B.Visible = True
                read_file_b()

            Case RTQ5756C
                Panel_status_C_E.Visible = True
                Panel_mask_C_E.Visible = True
                Panel_other_C_E.Visible = True
                Panel_main_C_E.Visible = True
                read_file_c_e()

            Case RTQ5756D
                Panel_status_D.Visible = True
                Panel_mask_D.Visible = True
                Panel_other_D.Visible = True
                Panel_main_D.Visible = True
                read_file_d()

            ' E shares the C_E panels and file with C.
            Case RTQ5756E
                Panel_status_C_E.Visible = True
                Panel_mask_C_E.Visible = True
                Panel_other_C_E.Visible = True
                Panel_main_C_E.Visible = True
                read_file_c_e()

        End Select
        ' This runs even when the selection matches no variant.
        read_all()

        If enter_hidden_mode Then
            ' The write to &HF1 happens only with a connected device, but the hidden reads below
            ' run regardless.
            If Device_OK Then ReadBack = reg_write(Device_ID, &HF1, &H96)
            hidden_read_all()
            hidden_update()
        End If
    End Sub

    Private Sub txt_status_TextChanged(sender As Object, e As EventArgs) Handles txt_status.TextChanged
        If txt_status.Text.Length > 0 Then
            ' The length check keeps SelectionStart from becoming -1 on empty text. The caret goes
            ' to the last character so the newest text stays in view.
            txt_status.SelectionStart = txt_status.Text.Length - 1
            txt_status.ScrollToCaret()
        End If
    End Sub
End Class
