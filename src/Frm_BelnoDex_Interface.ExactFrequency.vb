Option Strict Off
Option Explicit On

Partial Public Class Frm_BelnoDex_Interface
    Inherits System.Windows.Forms.Form

#Region "Exact_Frequency_Mode"

    ''' <summary>
    ''' Checking the box opens the exact-frequency menu, where the mode is chosen. Click rather than
    ''' CheckedChanged, so setting the box from the registers opens nothing.
    ''' </summary>
    Private Sub CheckBox_main_exact_freq_Click(sender As Object, e As EventArgs) Handles CheckBox_main_exact_freq.Click
        If CheckBox_main_exact_freq.Checked = True Then
            Form_Exact_Frequency_Menu.Show()
            Form_Exact_Frequency_Menu.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Manual mode: the channel count C is the one the user wrote into the register through
    ''' FormAuxReg0CHex.
    ''' </summary>
    Private Sub Calculate_exact_freq_manual_mode()
        Dim channels As Long = 0
        Call Mod_REGSET_BELNODEX.get_exact_freq_mode(channels)
        Call Set_Exact_Freq_and_Update_Form(channels)
    End Sub

    ''' <summary>
    ''' Channel-spacing mode: the spacing in txt_Freq_Step (at the output) is referred to the
    ''' comparison frequency through the two dividers, and C = COMP_freq / that step. Example: both
    ''' dividers 1, COMP_freq 50 and a 5 MHz spacing give C = 10.
    ''' </summary>
    Private Sub Calculate_Exact_Frequency()
        Dim ch_spacing As Double
        Dim ps_div, out_div As Double
        Dim channels As Long

        If GetDouble_from_TxtBox(ch_spacing, txt_Freq_Step) Then
            Call get_dividers_in_use(ps_div, out_div)
            channels = COMP_freq * ps_div / (ch_spacing * out_div)
            Call Set_Exact_Freq_and_Update_Form(channels)
        End If
    End Sub

    ''' <summary>
    ''' Absolute-frequency mode: the step is the greatest common divisor (in Hz) of the wanted synth
    ''' frequency and COMP_freq, so the wanted frequency is met exactly; C = COMP_freq / step.
    ''' Example: 3010 MHz with both dividers 1 and COMP_freq 50 gives a 10 MHz step and C = 5.
    ''' </summary>
    Private Sub Calculate_exact_freq_abs_freq_mode()
        Dim wanted_freq As Double
        Dim ps_div, out_div As Double
        Dim synth_hz, comp_hz, temp_hz As Long

        If GetDouble_from_TxtBox(wanted_freq, txt_VCO_Frequency) Then
            Call get_dividers_in_use(ps_div, out_div)
            synth_hz = wanted_freq * out_div / ps_div * 1000000.0#
            comp_hz = COMP_freq * 1000000.0#
            Do While synth_hz <> 0
                temp_hz = comp_hz Mod synth_hz
                comp_hz = synth_hz
                synth_hz = temp_hz
            Loop
            Call Set_Exact_Freq_and_Update_Form(CLng(COMP_freq * 1000000.0# / comp_hz))
        End If
    End Sub

    ''' <summary>
    ''' Writes C and then programs INTG/FRAC from the wanted frequency as the normal path does.
    ''' EXACT_FREQ_ON is set first so that the form refresh keeps the exact-frequency boxes.
    ''' </summary>
    Private Sub Set_Exact_Freq_and_Update_Form(ByVal channels As Long)
        Channels_per_bnd = channels
        Call Mod_REGSET_BELNODEX.set_exact_freq_mode(channels)
        EXACT_FREQ_ON = 1
        Call Set_VCO_Freq_and_Update_Form()
    End Sub

    ''' <summary>
    ''' Fills the exact-frequency boxes from the registers: C, COMP_freq and the step COMP_freq / C.
    ''' </summary>
    Private Sub correct_exact_Freq_display_boxes()
        Dim channels As Long = 0
        Call Mod_REGSET_BELNODEX.get_exact_freq_mode(channels)
        Channels_per_bnd = channels

        GroupBox_exact_freq.Visible = True
        TextBox_reg_12.Text = CStr(channels)
        TextBox_f_pd.Text = CStr(COMP_freq)
        If channels > 0 Then
            TextBox_f_gcd.Text = CStr(COMP_freq / channels)
        End If
    End Sub

#End Region

End Class
