''' <summary>
''' Checks that each page of Main shows what the chip holds and that its Apply button writes back
''' only the fields changed on it. A test sets registers with reg_write and loads the form by Read
''' All, Read Status or a tab change. It then edits controls and compares the chip's bytes through
''' Bench.Chip, so each expected value is the old byte with just the edited bits changed.
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' Read All loads 0x48 = 0 first. Read Status must then pick up the new 0x17 and 0x13, while
    ''' the 0x48 box keeps index 0 even though the chip now holds 3.
    ''' </summary>
    <Fact>
    Public Sub ReadStatus_RefreshesOnlyTheStatusArea()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H48, &H0)
        form.btn_read_All.PerformClick()
        reg_write(ChipID, &H17, &H80)
        reg_write(ChipID, &H13, &H2)
        reg_write(ChipID, &H48, &H3)
        form.btn_single_read.PerformClick()
        Assert.Equal(Color.LawnGreen, form.pic_17_b7_B.BackColor)
        Assert.Equal(Color.Gray, form.pic_17_b6_B.BackColor)
        Assert.True(form.check_13_b1.Checked)
        Assert.False(form.check_13_b2.Checked)
        Assert.Equal(0, form.cbox_48_b7_0_B.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The grid shows 0x09 as the two hex digits 09, while status_product shows register 0x01 with
    ''' a 0x prefix.
    ''' </summary>
    <Fact>
    Public Sub ReadAll_ShowsTheChipsValuesOnThePagesAndTheGrid()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H48, &H9)
        reg_write(ChipID, &H1, &H56)
        form.btn_read_All.PerformClick()
        Assert.Equal(9, form.cbox_48_b7_0_B.SelectedIndex)
        Assert.Equal("09", form.data_i2c.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = "48").Cells(1).Value)
        Assert.Equal("0x56", form.status_product.Text)
    End Sub

    ''' <summary>
    ''' The boxes are ordered by part code 1 to 4. Each step from 4 to 7 in bits 2 to 0 of 0x25
    ''' doubles the delay, from 12.500ms up to 100.000ms.
    ''' </summary>
    <Fact>
    Public Sub ResetDelay_ShowsTheDelayTheChipHolds_OnEachPart()
        For part As Integer = 1 To 4
            Dim form As Main = Connected(part)
            Dim box As ComboBox = {form.cbox_25_b2_0_A, form.cbox_25_b2_0_B, form.cbox_25_b2_0_C_E, form.cbox_25_b2_0_D}(part - 1)
            Dim shown As New List(Of String)
            For value As Integer = 4 To 7
                reg_write(ChipID, &H25, value)
                form.btn_read_All.PerformClick()
                shown.Add(box.Text)
            Next
            Assert.Equal({"12.500ms", "25.000ms", "50.000ms", "100.000ms"}, shown)
        Next
    End Sub

    ''' <summary>
    ''' 0x5C = 0101 1100 has bits 5 and 0 clear. Setting both gives 0x5C Or 0x20 Or 0x01 = 0x7D,
    ''' with every other bit kept.
    ''' </summary>
    <Fact>
    Public Sub ApplyMain_WritesTheChangedFieldsOnly()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H49, &H5C)
        form.btn_read_All.PerformClick()
        form.TabControl_Main.SelectedTab = form.page_main
        form.cbox_49_b5_B.SelectedIndex = 1
        form.check_49_b0_B.Checked = True
        form.btn_apply_Main.PerformClick()
        Assert.Equal(&H7D, Chip(&H49))
        Assert.Equal(1, form.cbox_49_b5_B.SelectedIndex)
    End Sub

    ''' <summary>
    ''' For 0x33, 0 with bit 4 set gives 0x10. For 0x37, 0x01 with bit 3 set gives 0x09, leaving bit
    ''' 0 unchanged.
    ''' </summary>
    <Fact>
    Public Sub ApplyMask_WritesTheChangedFieldsOnly()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H33, &H0)
        reg_write(ChipID, &H37, &H1)
        form.btn_read_All.PerformClick()
        form.TabControl_Main.SelectedTab = form.page_mask
        form.check_33_b4_B.Checked = True
        form.cbox_37_b3_B.SelectedIndex = 1
        form.btn_apply_Mask.PerformClick()
        Assert.Equal(&H10, Chip(&H33))
        Assert.Equal(&H9, Chip(&H37))
    End Sub

    ''' <summary>
    ''' 0x40 with bits 2 to 0 set to 5 and bit 7 set gives 0x40 Or 0x80 Or 0x05 = 0xC5.
    ''' </summary>
    <Fact>
    Public Sub ApplyOther_WritesTheChangedFieldsOnly()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H25, &H40)
        form.btn_read_All.PerformClick()
        form.TabControl_Main.SelectedTab = form.page_Other
        form.cbox_25_b2_0_B.SelectedIndex = 5
        form.check_25_b7_B.Checked = True
        form.btn_apply_Other.PerformClick()
        Assert.Equal(&HC5, Chip(&H25))
    End Sub

    ''' <summary>
    ''' Bits 1 to 0 of 0xAA take the box index, so index 2 writes 0x02.
    ''' </summary>
    <Fact>
    Public Sub ApplyHidden_WritesTheHiddenPagesFields()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &HAA, &H0)
        TypePassword(form, "16657967")
        form.TabControl_Main.SelectedTab = form.page_hidden
        form.cbox_AA_b1_0.SelectedIndex = 2
        form.btn_apply_hidden.PerformClick()
        Assert.Equal(&H2, Chip(&HAA))
        form.btn_unlock.PerformClick()
    End Sub

    ''' <summary>
    ''' 0x23 starts at 0x18, and the hidden page sets bit 0, giving 0x19. Switching to Other reads
    ''' the page again, so clearing its bit 3 writes 0x19 And Not 0x08 = 0x11, keeping the hidden
    ''' page's bit 0.
    ''' </summary>
    <Fact>
    Public Sub SharedRegister23_KeepsTheBitsOfTheOtherPage()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H23, &H18)
        TypePassword(form, "16657967")
        form.TabControl_Main.SelectedTab = form.page_hidden
        form.cbox_23_b0.SelectedIndex = 1
        form.btn_apply_hidden.PerformClick()
        Assert.Equal(&H19, Chip(&H23))
        form.TabControl_Main.SelectedTab = form.page_Other
        form.cbox_23_b3_B.SelectedIndex = 0
        form.btn_apply_Other.PerformClick()
        Assert.Equal(&H11, Chip(&H23))
        form.btn_unlock.PerformClick()
    End Sub

    ''' <summary>
    ''' Bits 1 to 0 of 0x52 hold 3, which has no item in the box, so it shows -1. Apply then sets
    ''' bit 2 and leaves those bits at 3: 0x03 Or 0x04 = 0x07.
    ''' </summary>
    <Fact>
    Public Sub FieldWithNoItem_ShowsNoSelectionAndApplyKeepsIt()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H52, &H3)
        form.btn_read_All.PerformClick()
        form.TabControl_Main.SelectedTab = form.page_main
        Assert.Equal(-1, form.cbox_52_b1_0_B.SelectedIndex)
        form.cbox_52_b2_B.SelectedIndex = 1
        form.btn_apply_Main.PerformClick()
        Assert.Equal(&H7, Chip(&H52))
    End Sub

    ''' <summary>
    ''' 0x37 changes while another page is selected. Switching to the mask page must show its bit 3
    ''' without any Read All.
    ''' </summary>
    <Fact>
    Public Sub TabChange_ReadsThePageAgain()
        Dim form As Main = Connected(2)
        form.TabControl_Main.SelectedTab = form.page_register
        reg_write(ChipID, &H37, &H8)
        form.TabControl_Main.SelectedTab = form.page_mask
        Assert.Equal(1, form.cbox_37_b3_B.SelectedIndex)
    End Sub

    ''' <summary>
    ''' After a Refresh with no board, Clear empties the history. The later Apply, Read All and Read
    ''' Status must log nothing and leave 0x49 at 0, even though bit 0 was ticked. RTBB_BOARDS stays
    ''' 0 until the next StartMain.
    ''' </summary>
    <Fact>
    Public Sub WithNoDevice_NothingTouchesTheBus()
        Dim form As Main = Connected(2)
        reg_write(ChipID, &H49, &H0)
        Answering(Sub(box) box.Close(), Sub()
                                            Environment.SetEnvironmentVariable("RTBB_BOARDS", "0")
                                            form.btn_refresh.PerformClick()
                                        End Sub)
        form.btn_Clear.PerformClick()
        form.cbox_IC.SelectedIndex = 1
        form.TabControl_Main.SelectedTab = form.page_main
        form.check_49_b0_B.Checked = True
        form.btn_apply_Main.PerformClick()
        form.btn_read_All.PerformClick()
        form.btn_single_read.PerformClick()
        Assert.Equal("", form.txt_status.Text)
        Assert.Equal(0, Chip(&H49))
    End Sub
End Class
