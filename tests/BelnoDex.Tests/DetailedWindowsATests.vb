''' <summary>
''' The register windows of the TALDAVEX704RLP4E (DetailSettings97318) and the TALDAVEX832ALP6GE
''' (DetailedSettings832A), opened as "Open Detailed GUI" opens them, on the board's stand-in.
''' </summary>
Public Class DetailedWindowsATests

    ''' <summary>
    ''' The latest write in the history, as "W &amp;Haddr &amp;Hdata".
    ''' </summary>
    Private Function Last_Write() As String
        ' Splits on CrLf and drops empty entries, so the final element is the newest record; an
        ' empty history makes Last throw.
        Dim lines = Get_RW_Regs_History(0, True, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Keeps what follows the "--> " marker (4 characters); words after the data, such as "
        ' set_leak Write", stay, since Trim clears only the ends.
        Return lines.Last().Substring(lines.Last().IndexOf("--> ") + 4).Trim()
    End Function

    Private Sub Open_Window(ByVal prod_id As String)
        ' Resets the chip table before the lookup, so the product's record becomes current rather
        ' than one left by another test.
        CHIP_INFO_STRUCTURE_INIT()
        Assert.True(Get_CHIP_INFO_by_PROD_ID(prod_id))
        ' Show comes before update, so the window fills its controls from the registers before the
        ' test touches them.
        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, GUI_FORM_SHOW)
        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, GUI_FORM_UPDATE)
    End Sub

    <Fact>
    Public Sub Window_97318_Writes_Registers_12_And_14_Reads_Them_Back_Clears_The_History_And_Opens_The_VCO_Window()
        Assert.True(Open_Board("97318"))
        ' OPEN_MODE is module state shared by every test, which run one at a time; this restores
        ' the TALDAVEX frame format that the 704 uses.
        RW_Regs_TALDAVEX_Mode_USB("")
        Open_Window("TALDAVEX704RLP4E")
        Dim w = BelnoDex.My.MyProject.Forms.DetailSettings97318
        w.reg12_13_to_0.Text = "100"
        w.cmd_reg_12_write.PerformClick()
        ' 100 decimal is &H64.
        Assert.Equal("W &HC &H64", Last_Write())
        w.reg14_0.Checked = True
        w.reg14_7.Checked = True
        w.reg14_3_to_2.SelectedIndex = 2
        w.cmd_reg_14_write.PerformClick()
        ' Bit 0 and bit 7 are set, and index 2 goes into bits 3..2 (2 << 2 = 8): 1 + &H80 + 8 =
        ' &H89.
        Assert.Equal("W &HE &H89", Last_Write())

        ' The fields are blanked, so the read-back below can only pass if the values come from the
        ' registers.
        w.reg12_13_to_0.Text = ""
        w.reg14_0.Checked = False
        w.reg14_7.Checked = False
        w.reg14_3_to_2.SelectedIndex = 0
        w.cmd_read_all.PerformClick()
        Assert.Equal("100", w.reg12_13_to_0.Text.Trim())
        Assert.True(w.reg14_0.Checked And w.reg14_7.Checked And Not w.reg14_1.Checked)
        Assert.Equal(2, w.reg14_3_to_2.SelectedIndex)
        ' Bits 9..8 of &H89 are 0, so the index is 0.
        Assert.Equal(0, w.reg14_9_to_8.SelectedIndex)

        w.Button_Clear_Reg_History.PerformClick()
        Assert.Equal("", Get_RW_Regs_History(0, False))
        w.cmdVcoSpiGui.PerformClick()
        Dim vco = BelnoDex.My.MyProject.Forms.McmVcoSpiGui
        Assert.True(vco.Visible)
        Assert.Equal("5", vco.txtSynthReg.Text)
        vco.Close()
        w.Close()
    End Sub

    <Fact>
    Public Sub Window_832A_Writes_Register_10_Reads_It_Back_And_Auto_Leakage_Writes_Register_9()
        Assert.True(Open_Board("94075", regs:="9=604080"))
        ' The 832A is reached in Open mode; the end of the test switches back to TALDAVEX mode for
        ' the tests that follow.
        RW_Regs_Open_Mode_USB("")
        Open_Window("TALDAVEX832ALP6GE")
        Dim w = BelnoDex.My.MyProject.Forms.DetailedSettings832A
        w.reg10_2_to_0.SelectedIndex = 4
        w.reg10_5_to_3.SelectedIndex = 3
        w.reg10_16.Checked = True
        w.cmd_reg_10_write.PerformClick()
        ' 4 + (3 << 3) + (1 << 16) = 4 + &H18 + &H10000 = &H1001C.
        Assert.Equal("W &HA &H1001C", Last_Write())
        w.reg10_2_to_0.SelectedIndex = 0
        w.reg10_5_to_3.SelectedIndex = 0
        w.reg10_16.Checked = False
        w.cmd_read_all.PerformClick()
        Assert.Equal(4, w.reg10_2_to_0.SelectedIndex)
        Assert.Equal(3, w.reg10_5_to_3.SelectedIndex)
        Assert.True(w.reg10_16.Checked And Not w.reg10_15.Checked)

        ' With the modulator off the automatic leakage is 0: magnitude and direction are cleared,
        ' the up current (bits 13 to 7) stays, and the window shows the result.
        Assert.True(w.reg09_22.Checked And w.reg09_21.Checked)
        w.chkAutoLeakAdj.Checked = True
        ' Checking the box writes at once: bits 13..7 keep 1 (&H80), and bits 22 and 21 of the
        ' seeded value are cleared.
        Assert.Equal("W &H9 &H80 set_leak Write", Last_Write())
        Assert.False(w.reg09_22.Checked Or w.reg09_21.Checked)
        Assert.Equal(1, w.reg09_13_to_7.SelectedIndex)
        ' Forms are default instances that outlive the test, so the box is unchecked before
        ' closing.
        w.chkAutoLeakAdj.Checked = False
        w.Close()
        RW_Regs_TALDAVEX_Mode_USB("")
    End Sub

End Class
