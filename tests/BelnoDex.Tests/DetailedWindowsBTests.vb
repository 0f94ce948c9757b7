''' <summary>
''' The register windows of the TALDAVEX6183LP5HE (DetailedSettingsC1201), the TALDAVEX703LP4CE
''' (DetailedSettings703) and the TALDAVEX701LP6CE (DetailedSettings815Bertha), opened as "Open
''' Detailed GUI" opens them, on the board's stand-in.
''' </summary>
Public Class DetailedWindowsBTests

    ''' <summary>
    ''' The latest write in the history, as "W &amp;Haddr &amp;Hdata".
    ''' </summary>
    Private Function Last_Write() As String
        Dim last = Get_RW_Regs_History(0, True, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Last()
        Return last.Substring(last.IndexOf("--> ") + 4).Trim()
    End Function

    Private Sub Open_Window(ByVal chip_id As String, ByVal prod_id As String, Optional ByVal regs As String = "")
        Assert.True(Open_Board(chip_id, regs:=regs))
        RW_Regs_TALDAVEX_Mode_USB("")
        CHIP_INFO_STRUCTURE_INIT()
        Assert.True(Get_CHIP_INFO_by_PROD_ID(prod_id))
        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, GUI_FORM_SHOW)
        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, GUI_FORM_UPDATE)
    End Sub

    <Fact>
    Public Sub Window_C1201_Writes_Registers_25_And_26_Reads_Them_Back_And_Clears_The_History()
        Open_Window("C1201", "TALDAVEX6183LP5HE")
        Dim w = BelnoDex.My.MyProject.Forms.DetailedSettingsC1201
        ' A button answers PerformClick only on the tab page in view, as a user sees it.
        w.TabControlAllReg.SelectedTab = w.TabPageReg1Ah
        w.reg26_23_to_0.Text = "ABCDEF"
        w.cmd_reg_26_write.PerformClick()
        Assert.Equal("W &H1A &HABCDEF", Last_Write())
        w.TabControlAllReg.SelectedTab = w.TabPageReg19h
        w.reg25_0.Checked = True
        w.reg25_15.Checked = True
        w.cmd_reg_25_write.PerformClick()
        Assert.Equal("W &H19 &H8001", Last_Write())

        w.reg26_23_to_0.Text = ""
        w.reg25_0.Checked = False
        w.reg25_15.Checked = False
        w.cmd_read_all.PerformClick()
        Assert.Equal("ABCDEF", w.reg26_23_to_0.Text)
        Assert.True(w.reg25_0.Checked And w.reg25_15.Checked And Not w.reg25_1.Checked)
        Assert.Equal("8001", w.TextBoxReg19h.Text)
        ' The 6-bit field of register 22 takes its largest value, 63
        w.TabControlAllReg.SelectedTab = w.TabPageReg16h
        w.reg22_5_to_0.Text = "63"
        Assert.Empty(Closing_MsgBoxes(Sub() w.cmd_reg_22_write.PerformClick()))
        Assert.Equal("W &H16 &H3F", Last_Write())

        w.Button_Clear_Reg_History.PerformClick()
        Assert.Equal("", Get_RW_Regs_History(0, False))
        w.Close()
    End Sub

    <Fact>
    Public Sub Window_703_Writes_Register_3_And_Reads_It_Back()
        Open_Window("97370", "TALDAVEX703LP4CE", "19=13039")
        Dim w = BelnoDex.My.MyProject.Forms.DetailedSettings703
        w.reg03_15_to_0.Text = "100"
        w.cmd_reg_03_write.PerformClick()
        Assert.Equal("W &H3 &H64", Last_Write())
        ' A value over bits 15..0 is refused and not written
        w.reg03_15_to_0.Text = "70000"
        Assert.Equal({"Not in range." & vbNewLine & "MIN: 0  MAX: 65535"}, Closing_MsgBoxes(Sub() w.cmd_reg_03_write.PerformClick()))
        Assert.Equal("W &H3 &H64", Last_Write())
        w.reg03_15_to_0.Text = ""
        w.cmd_read_all.PerformClick()
        Assert.Equal("100", w.reg03_15_to_0.Text.Trim())
        ' Bit 16 of register 19 is 13H's Bist Busy; 12H's GPO State shows register 18 alone
        Assert.True(w.reg19_16.Checked)
        Assert.False(w.reg18_0.Checked)
        w.Close()
    End Sub

    <Fact>
    Public Sub Window_815Bertha_Lists_The_Registers_Read_And_Writes_A_Changed_Value()
        Open_Window("81502", "TALDAVEX701LP6CE", "16=ABC")
        Dim w = BelnoDex.My.MyProject.Forms.DetailedSettings815Bertha
        Assert.Equal("TALDAVEX701LP6CE", w.Text)
        Assert.Equal(64, w.lst_regs.Items.Count)
        Assert.Equal("00: 81502", w.lst_regs.Items(0))
        Assert.Equal("16: ABC", w.lst_regs.Items(16))

        w.lst_regs.SelectedIndex = 15
        Assert.Equal("15", w.txt_reg_address.Text)
        Assert.Equal("0", w.txt_reg_value.Text)
        w.txt_reg_value.Text = "3C"
        w.cmd_reg_write.PerformClick()
        Assert.Equal("W &HF &H3C", Last_Write())
        w.cmd_read_all.PerformClick()
        Assert.Equal("15: 3C", w.lst_regs.Items(15))
        w.Close()
    End Sub

End Class
