Public Class ConnectTests

    <Fact>
    Public Sub Start_HidesTheHiddenPageAndShowsLock()
        Dim form As Main = StartMain()
        Assert.DoesNotContain(form.page_hidden, form.TabControl_Main.TabPages.Cast(Of TabPage))
        Assert.True(form.btn_lock.Visible)
        Assert.False(form.btn_unlock.Visible)
        Assert.False(form.GroupBox2.Enabled)
    End Sub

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

    <Fact>
    Public Sub Refresh_WithNoBoard_SaysSoAndGoesOn()
        Dim form As Main = StartMain("0")
        Answering(Sub(box) box.Close(), Sub() form.btn_refresh.PerformClick())
        Assert.Equal("No Bridge Board detected!!", form.status_error.Text)
        Assert.Equal({No_Device}, form.cbox_ID.Items.Cast(Of String))
        Assert.False(Device_OK)
        Assert.Equal(0, form.cbox_IC.SelectedIndex)
        Assert.False(form.GroupBox2.Enabled)
    End Sub
End Class
