Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private RTQ5756A As String = "RTQ5756A (2+1+1)"
    Private RTQ5756B As String = "RTQ5756B (1+1+1+1)"
    Private RTQ5756C As String = "RTQ5756C (3+1)"
    Private RTQ5756D As String = "RTQ5756D (4+0)"
    Private RTQ5756E As String = "RTQ5756E (2+2)"

    Friend WithEvents cbox_ID As System.Windows.Forms.ComboBox
    Friend WithEvents cbox_IC As ComboBox
    Friend WithEvents Label_connect As Label
    Friend WithEvents pic_connect As PictureBox

    Private Sub cbox_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbox_ID.SelectedIndexChanged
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
        Else
            pic_connect.BackColor = Color.OrangeRed
            Label_connect.Text = "Connect Fail!"
        End If
    End Sub

    Private Sub cbox_IC_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbox_IC.SelectedIndexChanged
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
            If Device_OK Then reg_write(Device_ID, &HF1, &H96)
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

    ''' <summary>
    ''' The kinds of register table in Module_RT5801, in the order part_tables returns them.
    ''' </summary>
    Private Enum Tables
        Monitor
        Main
        Mask
        Other
        Hidden
    End Enum

    ''' <summary>
    ''' A field control's name carries its register and bits: cbox_48_b7_0_A is bits 7..0 of &amp;H48 on
    ''' part A's panels and check_49_b0_A bit 0 of &amp;H49. Parts C and E share _C_E, and the STATUS
    ''' and hidden controls carry no part.
    ''' </summary>
    Private ReadOnly field_name As New System.Text.RegularExpressions.Regex("^(cbox|check|pic)_([0-9A-F]{2})_b(\d)(?:_(\d))?(?:_(A|B|C_E|D))?$")

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The hidden page waits for the password, and the GPIO script for a board.
        TabControl_Main.Controls.Remove(page_hidden)
        btn_lock.Visible = True
        GroupBox2.Enabled = False
    End Sub

    ''' <summary>
    ''' The value of bits lo to hi of value.
    ''' </summary>
    Public Function bit_check(value As Integer, lo As Integer, hi As Integer) As Integer
        Return (value >> lo) And ((1 << (hi - lo + 1)) - 1)
    End Function

    ''' <summary>
    ''' The selected part's suffix on the panels' controls: C and E share the C_E panels.
    ''' </summary>
    Private Function part_suffix() As String
        Select Case cbox_IC.SelectedItem
            Case RTQ5756A
                Return "A"
            Case RTQ5756B
                Return "B"
            Case RTQ5756C, RTQ5756E
                Return "C_E"
            Case RTQ5756D
                Return "D"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The selected part's tables, indexed by Tables; all empty when no part is selected.
    ''' </summary>
    Private Function part_tables() As Byte()()
        Select Case part_suffix()
            Case "A"
                Return {Monitor_addr_A, Main_addr_A, mask_addr_A, other_addr, hidden_A_addr}
            Case "B"
                Return {Monitor_addr_B, Main_addr_B, mask_addr_B, other_addr, hidden_B_addr}
            Case "C_E"
                Return {Monitor_addr_C_E, Main_addr_C_E, mask_addr_C_E, other_addr, hidden_C_E_addr}
            Case "D"
                Return {Monitor_addr_D, Main_addr_D, mask_addr_D, other_addr, hidden_D_addr}
        End Select
        Return {New Byte() {}, New Byte() {}, New Byte() {}, New Byte() {}, New Byte() {}}
    End Function

    ''' <summary>
    ''' Reads each register of the table into reg_data; a failed read leaves the value it had.
    ''' </summary>
    Private Sub read_table(table() As Byte)
        For Each reg As Byte In table
            Dim rdata() As Integer = reg_read(Device_ID, reg)
            If rdata(0) = 0 Then reg_data(reg) = rdata(1)
        Next
    End Sub

    ''' <summary>
    ''' The field controls under root that belong to the selected part or to no part.
    ''' </summary>
    Private Iterator Function field_controls(root As Control) As IEnumerable(Of Control)
        Dim selected As String = part_suffix()
        For Each ctl As Control In root.Controls
            Dim m As System.Text.RegularExpressions.Match = field_name.Match(ctl.Name)
            If m.Success AndAlso (m.Groups(5).Value = "" OrElse m.Groups(5).Value = selected) Then Yield ctl
            For Each inner As Control In field_controls(ctl)
                Yield inner
            Next
        Next
    End Function

    Private Sub field_bits(ctl As Control, ByRef reg As Integer, ByRef lo As Integer, ByRef hi As Integer)
        Dim m As System.Text.RegularExpressions.Match = field_name.Match(ctl.Name)
        reg = CInt("&H" & m.Groups(2).Value)
        hi = CInt(m.Groups(3).Value)
        lo = If(m.Groups(4).Success, CInt(m.Groups(4).Value), hi)
    End Sub

    ''' <summary>
    ''' Shows reg_data in the field controls under root. A combo box's SelectedIndex is the field's
    ''' value (none where it has no item), a check box is checked for a 1, and a status indicator
    ''' shows its designer colour for a 1 and grey for a 0.
    ''' </summary>
    Private Sub update_fields(root As Control)
        Dim reg, lo, hi, value As Integer
        For Each ctl As Control In field_controls(root)
            field_bits(ctl, reg, lo, hi)
            value = bit_check(reg_data(reg), lo, hi)
            If TypeOf ctl Is ComboBox Then
                Dim box As ComboBox = ctl
                box.SelectedIndex = If(value < box.Items.Count, value, -1)
            ElseIf TypeOf ctl Is CheckBox Then
                CType(ctl, CheckBox).Checked = (value = 1)
            Else
                If ctl.Tag Is Nothing Then ctl.Tag = ctl.BackColor
                ctl.BackColor = If(value = 1, ctl.Tag, Color.Gray)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts the fields that the combo and check boxes under root hold into reg_data. A combo box
    ''' with no selection leaves its field as read.
    ''' </summary>
    Private Sub apply_fields(root As Control)
        Dim reg, lo, hi, value, mask As Integer
        For Each ctl As Control In field_controls(root)
            field_bits(ctl, reg, lo, hi)
            If TypeOf ctl Is ComboBox Then
                value = CType(ctl, ComboBox).SelectedIndex
            ElseIf TypeOf ctl Is CheckBox Then
                value = If(CType(ctl, CheckBox).Checked, 1, 0)
            Else
                Continue For
            End If
            If value >= 0 Then
                mask = ((1 << (hi - lo + 1)) - 1) << lo
                reg_data(reg) = (reg_data(reg) And Not mask) Or ((value << lo) And mask)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes each register of the table with the fields of the page's controls put in, then reads
    ''' the table back so the page shows what the chip holds.
    ''' </summary>
    Private Sub apply_page(page As Control, table() As Byte)
        If Not Device_OK Then Exit Sub
        apply_fields(page)
        For Each reg As Byte In table
            reg_write(Device_ID, reg, reg_data(reg))
        Next
        read_table(table)
        update_fields(page)
    End Sub

    ''' <summary>
    ''' With a device connected, reads the selected part's tables and shows them on its panels, in
    ''' the register grid and, for product_addr, in the status bar.
    ''' </summary>
    Public Sub read_all()
        If Not Device_OK Then Exit Sub
        Dim part()() As Byte = part_tables()
        For kind As Integer = Tables.Monitor To Tables.Other
            read_table(part(kind))
        Next
        update_fields(panel_monitor)
        update_fields(page_main)
        update_fields(page_mask)
        update_fields(page_Other)
        For Each row As DataGridViewRow In data_i2c.Rows
            row.Cells(1).Value = reg_data(CInt("&H" & row.Cells(0).Value)).ToString("X2")
        Next
        status_product.Text = "0x" & reg_read(Device_ID, product_addr)(1).ToString("X2")
    End Sub

    Public Sub hidden_read_all()
        If Device_OK Then read_table(part_tables()(Tables.Hidden))
    End Sub

    Public Sub hidden_update()
        update_fields(page_hidden)
    End Sub

    Private Sub read_file_a()
        read_register_file("registers_A.txt")
    End Sub

    Private Sub read_file_b()
        read_register_file("registers_B.txt")
    End Sub

    Private Sub read_file_c_e()
        read_register_file("registers_C_E.txt")
    End Sub

    Private Sub read_file_d()
        read_register_file("registers_D.txt")
    End Sub

    ''' <summary>
    ''' Loads a part's register list, shipped beside the program, into the register grid and
    ''' register_name. Each line holds a register's address, data and name, split by tabs.
    ''' </summary>
    Private Sub read_register_file(file_name As String)
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(My.Application.Info.DirectoryPath, file_name))
            Dim cells() As String = line.Split(vbTab)
            data_i2c.Rows.Add(cells)
            register_name(CInt("&H" & cells(0))) = cells(2)
        Next
    End Sub

    ''' <summary>
    ''' Writes the register grid's rows to a file in the register list's form.
    ''' </summary>
    Friend Sub export_registers(path As String)
        Dim lines As New List(Of String)
        For Each row As DataGridViewRow In data_i2c.Rows
            lines.Add(row.Cells(0).Value & vbTab & row.Cells(1).Value & vbTab & row.Cells(2).Value)
        Next
        IO.File.WriteAllLines(path, lines)
    End Sub

    ''' <summary>
    ''' Writes each register's value in such a file to the chip, then reads all back.
    ''' </summary>
    Friend Sub import_registers(path As String)
        If Not Device_OK Then Exit Sub
        For Each line As String In IO.File.ReadAllLines(path)
            Dim cells() As String = line.Split(vbTab)
            If cells.Length > 1 AndAlso cells(1) <> "" Then reg_write(Device_ID, CByte("&H" & cells(0)), CByte("&H" & cells(1)))
        Next
        read_all()
    End Sub

    ''' <summary>
    ''' The GPIO script group is for a found board.
    ''' </summary>
    Public Sub BoardEffectGPIO(board_name As String)
        GroupBox2.Enabled = True
    End Sub

    Private Sub btn_refresh_Click(sender As Object, e As EventArgs) Handles btn_refresh.Click
        Check_Eagleboard()
    End Sub

    Private Sub btn_single_read_Click(sender As Object, e As EventArgs) Handles btn_single_read.Click
        If Not Device_OK Then Exit Sub
        read_table(part_tables()(Tables.Monitor))
        update_fields(panel_monitor)
    End Sub

    Private Sub btn_read_All_Click(sender As Object, e As EventArgs) Handles btn_read_All.Click
        read_all()
        If enter_hidden_mode Then
            hidden_read_all()
            hidden_update()
        End If
    End Sub

    Private Sub btn_apply_Main_Click(sender As Object, e As EventArgs) Handles btn_apply_Main.Click
        apply_page(page_main, part_tables()(Tables.Main))
    End Sub

    Private Sub btn_apply_Mask_Click(sender As Object, e As EventArgs) Handles btn_apply_Mask.Click
        apply_page(page_mask, part_tables()(Tables.Mask))
    End Sub

    Private Sub btn_apply_Other_Click(sender As Object, e As EventArgs) Handles btn_apply_Other.Click
        apply_page(page_Other, part_tables()(Tables.Other))
    End Sub

    Private Sub btn_apply_hidden_Click(sender As Object, e As EventArgs) Handles btn_apply_hidden.Click
        apply_page(page_hidden, part_tables()(Tables.Hidden))
    End Sub

    Private Sub TabControl_Main_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_Main.SelectedIndexChanged
        If Not Device_OK Then Exit Sub
        If TabControl_Main.SelectedTab Is page_hidden Then
            hidden_read_all()
            hidden_update()
        Else
            read_all()
        End If
    End Sub

    Private Sub btn_read_Click(sender As Object, e As EventArgs) Handles btn_read.Click
        If Not Device_OK Then Exit Sub
        Dim rdata() As Integer = reg_read(Device_ID, num_addr.Value)
        If rdata(0) = 0 Then num_data.Value = rdata(1)
    End Sub

    Private Sub btn_write_Click(sender As Object, e As EventArgs) Handles btn_write.Click
        If Device_OK Then reg_write(Device_ID, num_addr.Value, num_data.Value)
    End Sub

    ''' <summary>
    ''' The bit buttons show num_data's bits.
    ''' </summary>
    Private Sub num_data_ValueChanged(sender As Object, e As EventArgs) Handles num_data.ValueChanged
        Dim buttons() As Button = {btn_data_b0, btn_data_b1, btn_data_b2, btn_data_b3, btn_data_b4, btn_data_b5, btn_data_b6, btn_data_b7}
        For bit As Integer = 0 To 7
            buttons(bit).Text = bit_check(num_data.Value, bit, bit)
        Next
    End Sub

    Private Sub btn_data_Click(sender As Object, e As EventArgs) Handles btn_data_b0.Click, btn_data_b1.Click, btn_data_b2.Click, btn_data_b3.Click, btn_data_b4.Click, btn_data_b5.Click, btn_data_b6.Click, btn_data_b7.Click
        num_data.Value = CInt(num_data.Value) Xor (1 << CInt(Strings.Right(sender.Name, 1)))
    End Sub

    Private Sub btn_Export_Click(sender As Object, e As EventArgs) Handles btn_Export.Click
        If dlgSave.ShowDialog() = DialogResult.OK Then export_registers(dlgSave.FileName)
    End Sub

    Private Sub btn_Import_Click(sender As Object, e As EventArgs) Handles btn_Import.Click
        If dlgOpen.ShowDialog() = DialogResult.OK Then import_registers(dlgOpen.FileName)
    End Sub

    Private Sub btn_Clear_Click(sender As Object, e As EventArgs) Handles btn_Clear.Click
        txt_status.Clear()
    End Sub

    Private Sub btn_lock_Click(sender As Object, e As EventArgs) Handles btn_lock.Click
        Password.ShowDialog()
    End Sub

    Private Sub btn_unlock_Click(sender As Object, e As EventArgs) Handles btn_unlock.Click
        enter_hidden_mode = False
        TabControl_Main.Controls.Remove(page_hidden)
        btn_unlock.Visible = False
        btn_lock.Visible = True
    End Sub
End Class
