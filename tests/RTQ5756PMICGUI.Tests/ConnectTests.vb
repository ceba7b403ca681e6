''' <summary>
''' Checks how Main finds the bridge board, lists the chip at 0x18 and picks the part from register
''' 0xD0. Each test builds its form through Bench, drives buttons and combo boxes, then reads the
''' form along with the shared flags Device_OK and Device_ID. The chip's registers outlive each
''' test, so a test writes every value it later checks.
''' </summary>
Public Class ConnectTests

    <Fact>
    Public Sub Start_HidesTheHiddenPageAndShowsLock()
        Dim form As Main = StartMain()
        Assert.DoesNotContain(form.page_hidden, form.TabControl_Main.TabPages.Cast(Of TabPage))
        Assert.True(form.btn_lock.Visible)
        Assert.False(form.btn_unlock.Visible)
        Assert.False(form.GroupBox2.Enabled)
    End Sub

    ''' <summary>
    ''' 0xD0 = 0x20 is part code 2 (0x20 &gt;&gt; 4), which must give cbox_IC index 1 with
    ''' Panel_main_B. The bridge text is the library name followed by the firmware string in
    ''' parentheses.
    ''' </summary>
    <Fact>
    Public Sub Refresh_FindsTheBoardAndTheChipAndShowsItsPart()
        Dim form As Main = StartMain()
        form.btn_refresh.PerformClick()
        reg_write(ChipID, &HD0, &H20)
        reg_write(ChipID, &H48, 7)
        form.btn_refresh.PerformClick()
        Assert.Equal({"0x18"}, form.cbox_ID.Items.Cast(Of String))
        Assert.Equal("Simulated Bridge Board (Stand-in FW 1.0)", form.status_bridge.Text)
        Assert.Equal("Connect Success!", form.Label_connect.Text)
        Assert.True(form.GroupBox2.Enabled)
        Assert.Equal(1, form.cbox_IC.SelectedIndex)
        Assert.True(form.Panel_main_B.Visible)
        Assert.Equal(7, form.cbox_48_b7_0_B.SelectedIndex)
    End Sub

    ''' <summary>
    ''' RTBB_BOARDS = 0 makes the board count 0. Answering closes the message that Refresh opens,
    ''' and the form must fall back to No_Device.
    ''' </summary>
    <Fact>
    Public Sub Refresh_WithNoBoard_SaysSoAndGoesOn()
        Dim form As Main = StartMain("0")
        Answering(Sub(box) box.Close(), Sub() form.btn_refresh.PerformClick())
        Assert.Equal("No Bridge Board detected!!", form.status_error.Text)
        Assert.Equal({No_Device}, form.cbox_ID.Items.Cast(Of String))
        Assert.False(Device_OK)
        Assert.Equal(0, form.cbox_IC.SelectedIndex)
        Assert.False(form.GroupBox2.Enabled)
        Assert.Equal("", form.txt_status.Text)
        Assert.All(form.data_i2c.Rows.Cast(Of DataGridViewRow), Sub(row) Assert.Equal("", row.Cells(1).Value))
    End Sub

    ''' <summary>
    ''' StartMain clears RTBB_CONNECT, so it is set afterwards. The board is still counted, but
    ''' ConnectByIndex returns Nothing.
    ''' </summary>
    <Fact>
    Public Sub Refresh_WhenTheBoardWontConnect_SaysNoBoard()
        Dim form As Main = StartMain()
        Environment.SetEnvironmentVariable("RTBB_CONNECT", "0")
        form.btn_refresh.PerformClick()
        Assert.Equal("No board detected", form.status_bridge.Text)
        Assert.Equal("Connect Fail!", form.Label_connect.Text)
        Assert.False(Device_OK)
    End Sub

    ''' <summary>
    ''' Setting cbox_IC to 3 before picking 0x18 shows that reconnecting reads 0xD0 again: part code
    ''' 1 brings the index back to 0.
    ''' </summary>
    <Fact>
    Public Sub PickingASlaveAddress_ConnectsToTheChipThere()
        Dim form As Main = Connected(1)
        form.cbox_ID.Items.Add(No_Device)
        form.cbox_ID.SelectedItem = No_Device
        Assert.False(Device_OK)
        Assert.Equal(0, Device_ID)
        Assert.Equal("Connect Fail!", form.Label_connect.Text)
        Assert.Equal(Color.OrangeRed, form.pic_connect.BackColor)
        form.cbox_IC.SelectedIndex = 3
        form.cbox_ID.SelectedItem = "0x18"
        Assert.True(Device_OK)
        Assert.Equal(ChipID, Device_ID)
        Assert.Equal(0, form.cbox_IC.SelectedIndex)
    End Sub

    ''' <summary>
    ''' RTBB_I2CRead returns -3 for any slave other than 0x18, and the form reports that code by its
    ''' name.
    ''' </summary>
    <Fact>
    Public Sub PickingAnAddressWhereNoChipAnswers_ShowsTheReadErrorAndKeepsThePart()
        Dim form As Main = Connected(1)
        form.cbox_ID.Items.Add("0x19")
        form.cbox_ID.SelectedItem = "0x19"
        Assert.Equal("I2C Read Error:RT_BB_SLAVE_DEVICE_NOT_FOUND", form.status_error.Text)
        Assert.Equal(0, form.cbox_IC.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Each pair is (part code, cbox_IC index). OR-ing 0x8F sets every bit outside 4 to 6, so code
    ''' 2 is written as 0xAF and must still give index 1.
    ''' </summary>
    <Fact>
    Public Sub PartCode_InBits4To6OfD0_SelectsThePart()
        Dim form As Main = Connected(0)
        For Each pair As Integer() In {({0, 4}), ({1, 0}), ({2, 1}), ({3, 2}), ({4, 3}), ({7, 3})}
            reg_write(ChipID, &HD0, (pair(0) << 4) Or &H8F)
            form.btn_refresh.PerformClick()
            Assert.Equal(pair(1), form.cbox_IC.SelectedIndex)
        Next
    End Sub

    ''' <summary>
    ''' Connected(0) selects index 4, so index 3 is a real change. 0x48 = 0x21 appears as index 33
    ''' of the 8-bit box.
    ''' </summary>
    <Fact>
    Public Sub PickingAPart_ShowsItsPanelsAndRegisterList()
        Dim form As Main = Connected(0)
        reg_write(ChipID, &H48, &H21)
        form.cbox_IC.SelectedIndex = 3
        Assert.True(form.Panel_main_D.Visible)
        Assert.True(form.Panel_status_D.Visible)
        Assert.False(form.Panel_main_C_E.Visible)
        Assert.Equal(21, form.data_i2c.Rows.Count)
        Dim row As DataGridViewRow = form.data_i2c.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = "48")
        Assert.Equal({"48", "21", "BUCK1 DVS0 DVS"}, row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
        Assert.Equal("BUCK1 DVS0 DVS", register_name(&H48))
        Assert.Equal(&H21, form.cbox_48_b7_0_D.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Part code 0 leaves 0xD0 at 0, hence the logged 0x00. The test's own reg_write is logged too,
    ''' as the last entry.
    ''' </summary>
    <Fact>
    Public Sub History_ListsEveryReadAndWrite()
        Dim form As Main = Connected(0)
        reg_write(ChipID, &H3E, &H5A)
        Assert.Contains("  R" & vbTab & "0xD0" & vbTab & "0x00" & vbCrLf, form.txt_status.Text)
        Assert.Contains("  R" & vbTab & "0x48" & vbTab, form.txt_status.Text)
        Assert.EndsWith("  W" & vbTab & "0x3E" & vbTab & "0x5A" & vbCrLf, form.txt_status.Text)
    End Sub
End Class
