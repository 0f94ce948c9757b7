''' <summary>
''' Windows the main window opens: block diagrams, frequency hop and ramp, on the board's stand-in.
''' </summary>
Public Class ToolWindowsTests

    Private Function Reg(ByVal address As Byte) As Long
        ReadRegister(address, Reg)
    End Function

    ''' <summary>
    ''' Sets a frequency as the user does: crystal 50, R 1, FRAC mode, the frequency typed, change.
    ''' </summary>
    Private Sub Set_Frequency(ByVal f As Frm_BelnoDex_Interface, ByVal freq As String)
        f.txt_Xtal_Freq.Text = "50"
        f.txt_Reference_Divider.Text = "1"
        f.ValidateChildren()
        f.CheckBox_Frac_Mode.CheckState = CheckState.Checked
        f.txt_VCO_Frequency.Text = freq
        Mod_ServiceRoutines.set_vco_to_ps_divider(1)
        Mod_ServiceRoutines.set_vco_to_out_divider(1)
        Assert.Empty(Closing_MsgBoxes(Sub() f.cmd_change_freq.PerformClick()))
    End Sub

    ''' <summary>
    ''' Xvfb has no window manager, so nothing activates a shown window: the test does as one would.
    ''' </summary>
    Private Sub Activate(ByVal w As Form)
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Block_Diagram_Shows_N_And_Output_From_The_Registers_For_The_Dividers()
        Dim f = Start("97370", "TALDAVEX703LP4CE")
        Dim plain = BelnoDex.My.MyProject.Forms.Form_TALDAVEX702_no_ext_prescaler_block_diagram
        f.radio_divmode_override.Checked = False
        f.radio_divmode_auto.Checked = True
        ' 3010 MHz / 50 MHz: N = 60.2, FRAC = 0.2 * 2^24 rounded = 3355443
        Set_Frequency(f, "3010")
        Assert.Equal("1 1", f.txt_vco_to_out_divider.Text & " " & f.txt_vco_to_ps_divider.Text)
        Assert.Equal({60L, 3355443L}, {Reg(3), Reg(4)})
        f.Button_TALDAVEX70x_Synth_Diagram.PerformClick()
        Assert.True(plain.Visible)
        ' its Activated opens the diagram again (Show, BringToFront) and fills it
        Activate(plain)
        Assert.True(plain.Visible)
        Assert.Equal("60", plain.TextBox_N_Int.Text)
        Assert.Equal(3355443 / 2 ^ 24, CDbl(plain.TextBox_N_Frac.Text), 9)
        Assert.Equal(3010, CDbl(plain.TextBox_diagram_OUT_freq_from_REG.Text), 4)
        Assert.Equal("/1", plain.txt_diagram_R_Divider.Text)

        ' prescaler 2 in override mode: 6020 MHz / 2 / 50 MHz is again N = 60.2
        f.radio_divmode_override.Checked = True
        f.txt_vco_to_ps_divider.Text = "2"
        Set_Frequency(f, "6020")
        Assert.Equal(&H20000L, Reg(8) And &H20000)
        f.Button_TALDAVEX70x_Synth_Diagram.PerformClick()
        Dim other = BelnoDex.My.MyProject.Forms.Form_TALDAVEX7xx_Module_Block_Diagram
        Assert.True(other.Visible)
        Assert.False(plain.Visible)
        Activate(other)
        Assert.Equal("60", other.TextBox_N_Int.Text)
        Assert.Equal(3355443 / 2 ^ 24, CDbl(other.TextBox_N_Frac.Text), 9)
        Assert.Equal(6020, CDbl(other.TextBox_Output_Freq.Text), 4)
        other.Close()
        f.radio_divmode_override.Checked = False
        f.radio_divmode_auto.Checked = True
        f.Hide()
    End Sub

    Private Function History() As String
        Return Get_RW_Regs_History(0, True, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX)
    End Function

    <Fact>
    Public Sub Hop_Tick_Writes_INTG_FRAC_Of_Both_Frequencies_And_Stop_Ends_It()
        Dim f = Start("97370", "TALDAVEX703LP4CE")
        Set_Frequency(f, "3010")
        ' hidden since a wideband product was chosen earlier in the run, so raise its Click
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Button_Frequency_Hop, {EventArgs.Empty})
        Dim hop = BelnoDex.My.MyProject.Forms.Form_Frequency_Hop
        hop.Freq1.Text = "2005"
        hop.Freq2.Text = "3010"
        ' 2005 / 50 = 40.1: INTG &H28, FRAC 0.1 * 2^24 rounded = &H19999A; 3010: &H3C, &H333333
        Dim writes = "(?s)W &H3 &H28 .*W &H4 &H19999A .*W &H3 &H3C .*W &H4 &H333333 "
        History_INIT()
        hop.StartButton.PerformClick()
        Dim until = Now.AddSeconds(5)
        Do Until Text.RegularExpressions.Regex.IsMatch(History(), writes) Or Now > until
            Application.DoEvents()
        Loop
        hop.StartButton.PerformClick()
        Assert.Matches(writes, History())
        Assert.Equal("Start", hop.StartButton.Text)
        History_INIT()
        For i = 1 To 30
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Assert.DoesNotContain(" W ", History())
        hop.Close()
        f.Hide()
    End Sub

    <Fact>
    Public Sub Ramp_Writes_Start_Step_Steps_And_Dwell_Registers()
        Dim f = Start("81502", "TALDAVEX701LP6CE")
        Set_Frequency(f, "3010")
        f.Button_Ramp_GUI.PerformClick()
        Dim ramp = BelnoDex.My.MyProject.Forms.Form_Ramp_Main
        ramp.CheckBox_AutoRepeat.Checked = True
        ramp.TextBox_Param_Start_Freq.Text = "3001"
        ramp.TextBox_Param_Stop_Freq.Text = "3000"
        ramp.TextBox_Param_Duration.Text = "2"
        ramp.TextBox_Param_Dwell_Time.Text = "0.01"
        Assert.Empty(Closing_MsgBoxes(Sub() ramp.Button_Update.PerformClick()))
        ' start 3001 / 50 = 60.02: INTG 60, FRAC 0.02 * 2^24 = 335544.32 -> 335544
        ' slope (3000 - 3001) / 2 = -0.5 MHz/ms; step 0.5 / (50^2 * 1000) * 2^24 = 3.36 -> 3
        ' steps 2 ms * 50 MHz * 1000 = 100000; dwell 0.01 * 50 * 1000 = 500 cycles - 2 = 498
        Assert.Equal({60L, 335544L, 3L, 100000L, 498L}, {Reg(15), Reg(16), Reg(21), Reg(22), Reg(23)})
        ' register 20: dwell on (8), direction down (&H10), ramp enabled (2)
        Assert.Equal(&H1AL, Reg(20))
        ' An empty duration stops the update before anything but the stop is written
        ramp.TextBox_Param_Duration.Text = ""
        Closing_MsgBoxes(Sub() ramp.Button_Update.PerformClick())
        Assert.Equal({60L, 335544L}, {Reg(15), Reg(16)})
        ramp.Close()
        f.Hide()
    End Sub

End Class
