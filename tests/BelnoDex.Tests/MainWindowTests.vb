''' <summary>
''' The main window's start, pins and chip-ID select on the board's stand-in.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub Start_Opens_The_Board_Sets_The_Chosen_Product_Reads_The_Chip_ID_And_Drives_CE_RSTB()
        ' Start fills this with the products the chooser offered, joined by spaces.
        Dim offered As String = ""
        Dim f = Start("94075", "TALDAVEX832ALP6GE", offered)
        Assert.Equal(48, offered.Split(" "c).Length)
        Assert.Equal("TALDAVEX832ALP6GE", CURRENT_CHIP_INFO.PROD_ID)
        ' the 832A's Open mode is what reads the ID back right
        Assert.Equal("94075", CHIP_ID_FROM_HW)
        Assert.Equal("USB S/N: FT55TESTA", f.lbl_USB_SN.Text)
        Assert.Contains("Product : TALDAVEX832ALP6GE", f.Main_ChipInfo_TextBox.Text)
        ' Opening the board drives CE/RSTB high, and the history records it.
        Assert.Contains("Set ChipEn/RstB hardware pin", Get_RW_Regs_History(0, True))
        ' With history off on window switch, the reads of an activation are not recorded
        f.CheckBox_DisableHistWhenSwitchWindow.Checked = True
        History_INIT()
        f.frm_BelnoDex_Activate()
        f.CheckBox_DisableHistWhenSwitchWindow.Checked = False
        Assert.Equal("", Get_RW_Regs_History(0, False))
        ' The 832A left Open mode on, a module-level setting; TALDAVEX mode is restored for the
        ' tests that follow.
        RW_Regs_TALDAVEX_Mode_USB("")
        f.Hide()
    End Sub

    <Fact>
    Public Sub Pins_Follow_The_Reset_Radios_And_The_LO_Check_Boxes()
        Dim hi, port As Byte
        Dim f = Start("97375", "TALDAVEX830LP6GE")
        f.RadioButton_ChipEn_RstB_Pin_0.PerformClick()
        ' Bit 0 of the high byte is ACBUS0, the CE/RSTB pin.
        MPSSE_GetBitHi(Handle_USB_SynthBoard, hi, "")
        Assert.Equal(0, hi And 1)
        f.RadioButton_ChipEn_RstB_Pin_1.PerformClick()
        MPSSE_GetBitHi(Handle_USB_SynthBoard, hi, "")
        Assert.Equal(1, hi And 1)
        ' Driving the pin low is also recorded in the history.
        Assert.Contains("Reset ChipEn/RstB hardware pin", Get_RW_Regs_History(0, True))

        f.CheckBox_LO_SEL.Checked = True
        f.CheckBox_LO_2_EN.Checked = True
        RW_Regs_Read_PortA_USB(port, "")
        ' &H60 is AD5 (&H20, LO_SEL) together with AD6 (&H40, LO_2_EN).
        Assert.Equal(&H60, port And &H60)
        f.CheckBox_LO_SEL.Checked = False
        RW_Regs_Read_PortA_USB(port, "")
        ' The latched GPIO levels keep AD6 high while AD5 is cleared.
        Assert.Equal(&H40, port And &H60)
        ' Left low for the tests that follow.
        f.CheckBox_LO_2_EN.Checked = False
        f.Hide()
    End Sub

    <Fact>
    Public Sub Select_Chip_ID_Offers_The_Products_Of_The_ID_Read()
        Dim offered As String = ""
        Dim f = Start("94075", "TALDAVEX704LP4E")
        ' The chooser opens modally and blocks the click below; the timer ticks inside its message
        ' loop to read the list and pick a product.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = BelnoDex.My.MyProject.Forms.Select_PROD_ID_Form
                               If d.Visible Then
                                   t.Stop()
                                   offered = String.Join(" ", d.Select_PROD_ID_ComboBox.Items.Cast(Of String)())
                                   ' Selecting raises SelectedIndexChanged, which records the
                                   ' product; the button then makes it current and closes the
                                   ' dialog.
                                   d.Select_PROD_ID_ComboBox.SelectedItem = "TALDAVEX832LP6GE"
                                   d.Btn_Select_PROD_ID.PerformClick()
                               End If
                           End Sub
        t.Start()
        f.Select_CHIP_ID_Button.PerformClick()
        t.Dispose()
        ' Chip ID 94075 is offered as these three products, in this order.
        Assert.Equal("TALDAVEX832LP6GE TALDAVEX832ALP6GE TALDAVEX704LP4E", offered)
        Assert.Equal("TALDAVEX832LP6GE", CURRENT_CHIP_INFO.PROD_ID)
        Assert.Equal(48, BelnoDex.My.MyProject.Forms.Select_PROD_ID_Form.Select_PROD_ID_ComboBox.Items.Count)
        f.Hide()
    End Sub

    ''' <summary>
    ''' Raises a control's Click as a user's click does (a check box toggles first).
    ''' </summary>
    Private Sub Click(ByVal c As Control)
        ' OnClick is protected, so it is reached through reflection; a check box toggles in its
        ' OnClick before Click fires.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Function Reg(ByVal address As Byte) As Long
        ' ReadRegister fills the function's own return value.
        ReadRegister(address, Reg)
    End Function

    <Fact>
    Public Sub Reference_Writes_R_And_Shows_The_Comparison_Frequency_And_Refuses_R_0()
        Dim f = Start("97375", "TALDAVEX830LP6GE")
        f.txt_Xtal_Freq.Text = "100"
        f.txt_Reference_Divider.Text = "4"
        ' Validation runs the handlers that write R and show the comparison frequency.
        f.ValidateChildren()
        Assert.Equal(4L, Reg(2) And &H3FFF)
        ' 100 / 4 = 25.
        Assert.Equal("25", f.txt_Comparison_Freq.Text)
        History_INIT()
        f.txt_Reference_Divider.Text = "0"
        ' R = 0 is refused with one message box, which the helper closes and returns.
        Dim texts = Closing_MsgBoxes(Sub() f.ValidateChildren())
        Assert.Contains("Not in range", texts.Single())
        ' The refused value leaves no write in the history.
        Assert.DoesNotContain(" W ", Get_RW_Regs_History(0, True))
        f.Hide()
    End Sub

    <Fact>
    Public Sub Frac_Mode_Check_Box_Writes_The_DSM_Bits_Of_Register_6()
        Dim f = Start("97375", "TALDAVEX830LP6GE")
        f.CheckBox_Frac_Mode.CheckState = CheckState.Unchecked
        Click(f.CheckBox_Frac_Mode)
        ' The first click checks the box, setting bit 11 and clearing bit 7; the second click
        ' reverses them. &H880 masks only bits 11 and 7.
        Assert.Equal(&H800L, Reg(6) And &H880)
        Click(f.CheckBox_Frac_Mode)
        Assert.Equal(&H80L, Reg(6) And &H880)
        f.Hide()
    End Sub

    <Fact>
    Public Sub Check_Lock_Shows_Disabled_Locked_Unlocked_And_Lost_Communication()
        Dim f = Start("97375", "TALDAVEX830LP6GE")
        WriteRegister(7, 0)
        f.Button_Check_Lock.PerformClick()
        Assert.Equal(" DISABLED ", f.Label_Check_Lock.Text)
        WriteRegister(7, 8)
        WriteRegister(18, 2)
        ' Bit 3 of register 7 with bit 1 of register 18 reads as locked; once register 18 is
        ' cleared, it reads as unlocked.
        f.Button_Check_Lock.PerformClick()
        Assert.Equal("  LOCKED   ", f.Label_Check_Lock.Text)
        WriteRegister(18, 0)
        f.Button_Check_Lock.PerformClick()
        Assert.Equal("UNLOCKED", f.Label_Check_Lock.Text)
        For Each chip_id In {"0", "FFFFF"}
            Open_Board(chip_id)
            f.Button_Check_Lock.PerformClick()
            Assert.Equal("Lost communication", f.Label_Check_Lock.Text)
        Next
        f.Hide()
    End Sub

    ''' <summary>
    ''' The stand-in has no VCO: the test plays one that locks (register 18 bit 1) while the
    ''' programmed INTG (register 3) is 60 to 70, i.e. 3000 to 3550 MHz at 50 MHz.
    ''' </summary>
    <Fact>
    Public Sub VCO_Range_Scan_Programs_The_Range_Centre_Or_Says_Out_Of_Range()
        Dim f = Start("97375", "TALDAVEX830LP6GE")
        Dim scan = BelnoDex.My.MyProject.Forms.Form_VCO_Range
        Dim vco_on, busy As Boolean
        ' every register access refreshes the history window, so the VCO follows each write
        AddHandler BelnoDex.My.MyProject.Forms.History_RW_Regs_Form.TextBox_History_RW_Regs.TextChanged,
            Sub()
                ' busy stops recursion, because the register access inside the handler changes the
                ' history text again.
                If vco_on And Not busy Then
                    busy = True
                    ' Lock holds only while INTG is 60 to 70.
                    WriteRegister(18, If(Reg(3) >= 60 And Reg(3) <= 70, 2, 0))
                    busy = False
                End If
            End Sub
        COMP_freq = 50
        Mod_ServiceRoutines.set_vco_to_ps_divider(1)
        Mod_ServiceRoutines.set_vco_to_out_divider(1)
        f.radio_divmode_override.Checked = False
        ' Opens the scan window through the button's handler.
        f.cmd_VCO_Freq_Scan_Click(Nothing, EventArgs.Empty)
        scan.TextBox_Start_Freq.Text = "2000"
        scan.TextBox_Step.Text = "400"
        scan.TextBox_MaxFreqLimit.Text = "5000"
        ' The simulated VCO answers only during the scan.
        vco_on = True
        Assert.Empty(Closing_MsgBoxes(Sub() scan.Button_Start.PerformClick()))
        vco_on = False
        ' The first lock is at INTG 60: 60 × 50 = 3000.
        Assert.Equal("3000", scan.TextBox_Range_low.Text)
        Assert.NotEqual(scan.TextBox_Range_low.BackColor, scan.TextBox_Range_low.ForeColor)
        ' Lock holds while INTG is 70, that is for N below 71, so the top edge falls just under 71
        ' × 50 = 3550.
        Assert.InRange(CDbl(scan.TextBox_Range_high.Text), 3549.5, 3550)
        ' The programmed centre is geometric: √(3000 × 3550) ≈ 3263.4, and / 50 = 65.27 gives INTG
        ' 65.
        Assert.Equal(Math.Floor(Math.Sqrt(3000 * 3550) / 50), CDbl(Reg(3)), 0)
        ' No lock anywhere
        WriteRegister(18, 0)
        ' Register 18 is cleared and vco_on is false, so no step locks.
        Dim texts = Closing_MsgBoxes(Sub() scan.Button_Start.PerformClick())
        Assert.Equal({"VCO Freq Out of Range"}, texts)
        scan.Close()
        f.Hide()
    End Sub

End Class
