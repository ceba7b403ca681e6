''' <summary>
''' Checks the register page, the export and import of register lists, the history Clear and the
''' password lock. Each test starts connected to part code 2, and most work on the register tab. A
''' test reads values back from the chip or from the form's controls after driving buttons or
''' calling export_registers and import_registers directly with a temporary file.
''' </summary>
Public Class RegisterTests

    Private Function OnRegisterPage() As Main
        Dim form As Main = Connected(2)
        form.TabControl_Main.SelectedTab = form.page_register
        Return form
    End Function

    ''' <summary>
    ''' The buttons are taken from b7 down to b0, so the string reads as the binary value, most
    ''' significant bit first.
    ''' </summary>
    Private Function Bits(form As Main) As String
        Return String.Concat({form.btn_data_b7, form.btn_data_b6, form.btn_data_b5, form.btn_data_b4, form.btn_data_b3, form.btn_data_b2, form.btn_data_b1, form.btn_data_b0}.Select(Function(b) b.Text))
    End Function

    <Fact>
    Public Sub Write_WritesTheDataToTheAddress()
        Dim form As Main = OnRegisterPage()
        form.num_addr.Value = &H3E
        form.num_data.Value = &H5A
        form.btn_write.PerformClick()
        Assert.Equal(&H5A, Chip(&H3E))
    End Sub

    ''' <summary>
    ''' 0xA5 = 1010 0101, so the buttons read 10100101.
    ''' </summary>
    <Fact>
    Public Sub Read_ShowsTheValueAndItsBits()
        Dim form As Main = OnRegisterPage()
        reg_write(ChipID, &H3E, &HA5)
        form.num_addr.Value = &H3E
        form.btn_read.PerformClick()
        Assert.Equal(&HA5, form.num_data.Value)
        Assert.Equal("10100101", Bits(form))
    End Sub

    ''' <summary>
    ''' Each click toggles one bit of num_data: 0x01 becomes 0x00, then 0x80, then 0xC0, and Write
    ''' sends that value.
    ''' </summary>
    <Fact>
    Public Sub BitButtons_FlipTheirBitOfTheDataThatWriteWrites()
        Dim form As Main = OnRegisterPage()
        form.num_addr.Value = &H3E
        form.num_data.Value = &H1
        form.btn_data_b0.PerformClick()
        form.btn_data_b7.PerformClick()
        form.btn_data_b6.PerformClick()
        Assert.Equal("11000000", Bits(form))
        form.btn_write.PerformClick()
        Assert.Equal(&HC0, Chip(&H3E))
    End Sub

    ''' <summary>
    ''' Each line holds the address, the value in two hex digits and the name, tab-separated. The
    ''' part for code 2 gives 63 lines.
    ''' </summary>
    <Fact>
    Public Sub Export_WritesThePartsRegistersWithTheirValues()
        Dim form As Main = OnRegisterPage()
        reg_write(ChipID, &H48, &H33)
        form.btn_read_All.PerformClick()
        Dim path As String = IO.Path.GetTempFileName()
        form.export_registers(path)
        Dim lines() As String = IO.File.ReadAllLines(path)
        Assert.Equal(63, lines.Length)
        Assert.Contains("48" & vbTab & "33" & vbTab & "BUCK1 DVS0 DVS", lines)
    End Sub

    <Fact>
    Public Sub Import_WritesAnEditedExportToTheChipAndThePages()
        Dim form As Main = OnRegisterPage()
        reg_write(ChipID, &H48, &H33)
        reg_write(ChipID, &H49, &H0)
        form.btn_read_All.PerformClick()
        Dim path As String = IO.Path.GetTempFileName()
        form.export_registers(path)
        IO.File.WriteAllLines(path, IO.File.ReadAllLines(path).Select(Function(line) If(line.StartsWith("49" & vbTab), "49" & vbTab & "21" & vbTab, line)))
        reg_write(ChipID, &H48, &H10)
        form.import_registers(path)
        Assert.Equal(&H33, Chip(&H48))
        Assert.Equal(&H21, Chip(&H49))
        Assert.Equal(&H33, form.cbox_48_b7_0_B.SelectedIndex)
        Assert.True(form.check_49_b0_B.Checked)
    End Sub

    ''' <summary>
    ''' Closing each file dialog without OK must write no file and no register, so 0x48 keeps 0x10
    ''' even though the file names 33 for it.
    ''' </summary>
    <Fact>
    Public Sub ExportAndImport_Cancelled_ChangeNothing()
        Dim form As Main = OnRegisterPage()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        form.dlgSave.FileName = path
        Answering(Sub(dialog) dialog.Close(), Sub() form.btn_Export.PerformClick())
        Assert.False(IO.File.Exists(path))
        reg_write(ChipID, &H48, &H10)
        IO.File.WriteAllText(path, "48" & vbTab & "33" & vbTab)
        form.dlgOpen.FileName = path
        Answering(Sub(dialog) dialog.Close(), Sub() form.btn_Import.PerformClick())
        Assert.Equal(&H10, Chip(&H48))
    End Sub

    ''' <summary>
    ''' Connected has already logged its reads, so the history is not empty before Clear.
    ''' </summary>
    <Fact>
    Public Sub Clear_EmptiesHistory()
        Dim form As Main = Connected(2)
        Assert.NotEqual("", form.txt_status.Text)
        form.btn_Clear.PerformClick()
        Assert.Equal("", form.txt_status.Text)
    End Sub

    ''' <summary>
    ''' A wrong password ends with its message closed and the dialog cancelled, and hidden mode
    ''' stays off. With the right one, the hidden page is read on entry, so 0x23 = 0x80 sets the bit
    ''' 7 box to index 1.
    ''' </summary>
    <Fact>
    Public Sub Lock_ShowsTheHiddenPageOnlyForTheRightPassword()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H23, &H80)
        TypePassword(form, "12345678")
        Assert.DoesNotContain(form.page_hidden, form.TabControl_Main.TabPages.Cast(Of TabPage))
        Assert.False(enter_hidden_mode)
        TypePassword(form, "16657967")
        Assert.Contains(form.page_hidden, form.TabControl_Main.TabPages.Cast(Of TabPage))
        Assert.True(form.btn_unlock.Visible)
        Assert.False(form.btn_lock.Visible)
        Assert.Equal(1, form.cbox_23_b7.SelectedIndex)
        form.btn_unlock.PerformClick()
    End Sub

    ''' <summary>
    ''' UNLOCK undoes LOCK's changes to the tabs, the flag and the two buttons.
    ''' </summary>
    <Fact>
    Public Sub Unlock_LeavesHiddenMode()
        Dim form As Main = Connected(2)
        TypePassword(form, "16657967")
        form.btn_unlock.PerformClick()
        Assert.False(enter_hidden_mode)
        Assert.DoesNotContain(form.page_hidden, form.TabControl_Main.TabPages.Cast(Of TabPage))
        Assert.True(form.btn_lock.Visible)
        Assert.False(form.btn_unlock.Visible)
    End Sub
End Class
