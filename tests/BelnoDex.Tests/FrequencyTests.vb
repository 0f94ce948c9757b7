''' <summary>
''' Frequency arithmetic (Mod_ServiceRoutines) and the main window's set-frequency job, on the
''' board's stand-in with a TALDAVEX830LP6GE.
''' </summary>
Public Class FrequencyTests

    ''' <summary>
    ''' The main window as the user leaves it before pressing the change-frequency button: crystal
    ''' 50, R 1, FRAC mode, auto dividers, the wanted frequency typed in.
    ''' </summary>
    Private Function Main_Form(ByVal freq As String) As Frm_BelnoDex_Interface
        ' Register 2 is seeded with 1, matching the R of 1 typed below.
        Assert.True(Open_Board("97375", regs:="2=1"))
        RW_Regs_TALDAVEX_Mode_USB("")
        CHIP_INFO_STRUCTURE_INIT()
        Get_CHIP_INFO_by_PROD_ID("TALDAVEX830LP6GE")
        Dim f = BelnoDex.My.MyProject.Forms.Frm_BelnoDex_Interface
        XTAL_freq = 50
        f.txt_Xtal_Freq.Text = "50"
        f.txt_Reference_Divider.Text = "1"
        f.CheckBox_Frac_Mode.CheckState = CheckState.Checked
        f.radio_divmode_override.Checked = False
        f.radio_divmode_auto.Checked = True
        f.CheckBox_main_exact_freq.Checked = False
        f.txt_VCO_Frequency.Text = freq
        Mod_ServiceRoutines.set_vco_to_ps_divider(1)
        ' Starts with an empty history, so the asserts see only the test's own writes.
        History_INIT()
        Return f
    End Function

    Private Function History() As String
        Return Get_RW_Regs_History(0, True, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX)
    End Function

    <Fact>
    Public Sub Change_Frequency_Writes_INTG_FRAC_Shows_Error_And_Reads_Back()
        Dim f = Main_Form("3010")
        f.change_vco_freq()
        ' 3010 / 50 = 60.2: INTG 60 = &H3C, and FRAC 0.2 × 2^24 = 3355443.2 is written as
        ' &H333333; the trailing space stops &H3C from matching a longer value.
        Assert.Contains("W &H3 &H3C ", History())
        Assert.Contains("W &H4 &H333333 ", History())
        ' The dropped 0.2 of a FRAC step is 0.2 × 50 MHz / 2^24 ≈ 0.596 Hz.
        Assert.Equal("0.596", f.txt_vco_freq_err.Text)
        Assert.Equal("Hz", f.Label_Freq_Err.Text)
        Assert.Equal(3010, CDbl(f.TextBox_OUT_freq_from_REG.Text), 5)
        Assert.Equal("1", f.txt_vco_to_out_divider.Text)

        ' 1000 MHz: output divider 2, so the VCO runs at 2000 MHz, N = 40
        f.txt_VCO_Frequency.Text = "1000"
        f.change_vco_freq()
        Assert.Equal("2", f.txt_vco_to_out_divider.Text)
        Assert.Contains("W &H3 &H28 ", History())
        Assert.Equal(2000, CDbl(f.TextBox_VCO_freq_from_REG.Text), 5)
        Assert.Equal(1000, CDbl(f.TextBox_OUT_freq_from_REG.Text), 5)
    End Sub

    <Fact>
    Public Sub Fdiv_Idiv_Rounds_FRAC_With_Carry_And_Gives_INTG_Mode_Error()
        Dim frac, intg As Long
        Dim err As Double
        BelnoDex.My.MyProject.Forms.Frm_BelnoDex_Interface.radio_divmode_override.Checked = False
        ' The comparison frequency and both dividers are globals; they are fixed here so the
        ' arithmetic below is known.
        COMP_freq = 50
        Mod_ServiceRoutines.set_vco_to_ps_divider(1)
        Mod_ServiceRoutines.set_vco_to_out_divider(2)

        Calculate_fdiv_idiv(1506.25, True, frac, intg, err, 0, 0, 0)
        ' 1506.25 × 2 = 3012.5 at the VCO, so N = 60.25: INTG 60 and FRAC 0.25 × 2^24 = &H400000,
        ' with no error.
        Assert.Equal({60L, &H400000L}, {intg, frac})
        Assert.Equal(0, err, 9)
        Calculate_fdiv_idiv(1506.25, False, frac, intg, err, 0, 0, 0)
        Assert.Equal({60L, 0L}, {intg, frac})
        ' Integer mode drops the 0.25: 0.25 × 50 = 12.5 MHz at the VCO, which is 6.25 MHz after
        ' the divider of 2.
        Assert.Equal(6.25, err, 9)
        ' N a quarter step below 61 rounds up into INTG
        Calculate_fdiv_idiv((61 - 0.25 / 2 ^ 24) * 25, True, frac, intg, err, 0, 0, 0)
        ' FRAC would be 2^24 − 0.25, which rounds to 2^24 and carries one into INTG.
        Assert.Equal({61L, 0L}, {intg, frac})
        ' the 0.5 divider (doubler): the caller has already halved the frequency
        Mod_ServiceRoutines.set_vco_to_out_divider(0.5)
        Calculate_fdiv_idiv(2500, True, frac, intg, err, 0, 0, 0)
        ' At 0.5 the given 2500 is used as the VCO frequency: 2500 / 50 = 50.
        Assert.Equal({50L, 0L}, {intg, frac})
        ' The divider is global, so it is put back to 1.
        Mod_ServiceRoutines.set_vco_to_out_divider(1)
    End Sub

    <Fact>
    Public Sub Read_Back_Gives_Synth_VCO_And_Output()
        Dim vco, synth, out As Double
        Calculate_vco_synth_output_freq(&H400000, 60, True, vco, synth, out, 50, 2, 4)
        ' Synth = 50 × 60.25 = 3012.5, VCO = synth × 2 = 6025, output = 6025 / 4 = 1506.25.
        Assert.Equal({3012.5, 6025, 1506.25}, {synth, vco, out})
        Calculate_vco_synth_output_freq(&H400000, 60, False, vco, synth, out, 50, 1, 0.5)
        ' FRAC is ignored in integer mode: 50 × 60 = 3000, times 1 for the VCO, then divided by
        ' 0.5 for 6000.
        Assert.Equal({3000, 3000, 6000}, {synth, vco, out})
    End Sub

    <Fact>
    Public Sub Exact_Channel_Spacing_Mode_Writes_Channel_Count()
        Dim f = Main_Form("3010")
        f.change_vco_freq()
        ' All three mode flags are cleared, so only the menu's choice sets one.
        Exact_Freq_Manual_Mode = False
        Exact_Freq_Abs_Freq_Mode = False
        Exact_Freq_Ch_Spacing_Mode = False
        ' clicking the exact-frequency box opens the menu, where the mode is chosen
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.CheckBox_main_exact_freq, {EventArgs.Empty})
        Dim menu = BelnoDex.My.MyProject.Forms.Form_Exact_Frequency_Menu
        Assert.True(f.CheckBox_main_exact_freq.Checked)
        Assert.True(menu.Visible)
        menu.RadioButton_Ch_Spacing_Mode.Checked = True
        menu.Close()
        f.txt_Freq_Step.Text = "5"
        History_INIT()
        f.change_vco_freq()
        ' Register 12 gets &HA = 10, which is the comparison frequency of 50 over the spacing of 5
        ' shown in the gcd box.
        Assert.Contains("W &HC &HA ", History())
        Assert.Contains("W &H3 &H3C ", History())
        Assert.Equal("5", f.TextBox_f_gcd.Text)
        Assert.Equal("10", f.TextBox_reg_12.Text)
        Assert.True(f.CheckBox_main_exact_freq.Checked)
        ' The manual register 12 window reads back bits 13..0 of 20000
        Dim aux = BelnoDex.My.MyProject.Forms.FormAuxReg0CHex
        WriteRegister(12, 20000)
        aux.Show()
        aux.Button_Read_Reg0ch.PerformClick()
        ' 20000 is &H4E20; bits 13..0 keep 20000 − 16384 = 3616.
        Assert.Equal("3616", aux.TextBox_reg12.Text.Trim())
        aux.Close()
        ' The exact-frequency settings are globals and are turned off, so later tests start in the
        ' plain mode.
        Exact_Freq_Ch_Spacing_Mode = False
        f.CheckBox_main_exact_freq.Checked = False
        EXACT_FREQ_ON = 0
    End Sub

End Class
