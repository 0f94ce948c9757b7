Option Strict Off
Option Explicit On

''' <summary>
''' Frequency arithmetic of the program. The frequency plan is: synth = N * COMP_freq, VCO =
''' synth * prescaler divider, output = VCO / output divider, with N = INTG + FRAC / 2^24 in
''' FRAC mode and N = INTG in INTG mode. Frequencies are in MHz.
''' </summary>
Module Mod_ServiceRoutines

    ' The program's own copy of the two dividers (not read from the chip). Products outside the
    ' automatic divider list never set them, so both start at 1.
    Private vco_to_out_divider As Double = 1
    Private vco_to_ps_divider As Double = 1

    ' sets the non-register variable vco to out divider; the caller writes the chip afterwards
    Public Sub set_vco_to_out_divider(ByVal div As Double)
        vco_to_out_divider = div
    End Sub

    ' sets the non-register variable vco to prescaler divider; the caller writes the chip afterwards
    Public Sub set_vco_to_ps_divider(ByVal div As Double)
        vco_to_ps_divider = div
    End Sub

    Public Function get_vco_to_out_divider() As Double
        Return vco_to_out_divider
    End Function

    Public Function get_vco_to_ps_divider() As Double
        Return vco_to_ps_divider
    End Function

    ''' <summary>
    ''' The dividers in use, taken as the main window's read-back takes them: typed in the two
    ''' boxes in override mode, the values kept above in auto mode.
    ''' </summary>
    Public Sub get_dividers_in_use(ByRef ps_div As Double, ByRef out_div As Double)
        If Frm_BelnoDex_Interface.radio_divmode_override.Checked = True Then
            out_div = CDbl(Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text)
            ps_div = CDbl(Frm_BelnoDex_Interface.txt_vco_to_ps_divider.Text)
        Else
            out_div = vco_to_out_divider
            ps_div = vco_to_ps_divider
        End If
    End Sub

    ''' <summary>
    ''' From the wanted output frequency (MHz) gives back the FRAC word, the INTG word and the
    ''' error, wanted minus reached output frequency in MHz. FRAC mode rounds the fraction to 24
    ''' bits as set_Nfrac does; a fraction that rounds up to 2^24 carries into INTG. INTG mode takes
    ''' the nearest integer N and gives FRAC 0. The three trailing arguments are unused (always 0).
    ''' Example: COMP_freq 50, prescaler 1, output divider 2, 1506.25 MHz gives N = 60.25, so INTG
    ''' 60 and FRAC &amp;H400000 with error 0; in INTG mode INTG 60 and an error of 6.25 MHz.
    ''' </summary>
    Public Sub Calculate_fdiv_idiv(ByVal out_freq As Double, ByVal frac_mode As Boolean, ByRef frac As Long, ByRef intg As Long, ByRef freq_err As Double, ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim ps_div As Double
        Dim out_div As Double
        Dim n_div As Double
        Dim vco_freq As Double
        Dim synth_freq As Double
        Dim reached_freq As Double

        get_dividers_in_use(ps_div, out_div)
        ' An output divider of 0.5 (the doubler) is reached by the caller halving the wanted
        ' frequency before the call, so it is not applied a second time here.
        If out_div < 1 Then
            out_div = 1
        End If

        vco_freq = out_freq * out_div
        n_div = vco_freq / ps_div / COMP_freq

        If frac_mode Then
            intg = Math.Floor(n_div)
            ' Assigning a Double to a Long rounds to nearest, as in set_Nfrac.
            frac = (n_div - intg) * 2 ^ 24
            If frac >= 2 ^ 24 Then
                frac = frac - 2 ^ 24
                intg = intg + 1
            End If
        Else
            intg = n_div
            frac = 0
        End If

        Calculate_vco_synth_output_freq(frac, intg, frac_mode, vco_freq, synth_freq, reached_freq, COMP_freq, ps_div, out_div)
        freq_err = out_freq - reached_freq
    End Sub

    ''' <summary>
    ''' The inverse of Calculate_fdiv_idiv: from FRAC, INTG, the mode, the reference (comparison)
    ''' frequency and the two dividers gives back the VCO, synth and output frequencies in MHz.
    ''' Example: FRAC &amp;H400000, INTG 60, FRAC mode, 50 MHz, prescaler 1, output divider 2 gives
    ''' synth 3012.5, VCO 3012.5 and output 1506.25.
    ''' </summary>
    Public Sub Calculate_vco_synth_output_freq(ByVal frac As Long, ByVal intg As Long, ByVal frac_mode As Boolean, ByRef vco_freq As Double, ByRef synth_freq As Double, ByRef out_freq As Double, ByVal ref_freq As Double, ByVal ps_div As Double, ByVal out_div As Double)
        If frac_mode Then
            synth_freq = (intg + frac / 2 ^ 24) * ref_freq
        Else
            synth_freq = intg * ref_freq
        End If
        vco_freq = synth_freq * ps_div
        out_freq = vco_freq / out_div
    End Sub

End Module
