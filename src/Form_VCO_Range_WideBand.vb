''' <summary>
''' Finds the frequency span over which the synthesizer loop locks, by tuning the device in steps
''' and reading its lock-detect status. Button_Start_Click runs Scan_Freq on the UI thread.
''' Scan_Freq walks upward from the start frequency in fixed steps, narrows each lock edge by
''' repeated halving, and leaves the device tuned to the midpoint, which it keeps in freq_range_mid.
''' Every tuning attempt goes through Scan_lock_Freq, which first sets the VCO-to-output divider
''' through vco_to_output_div_calcAndWrite and then writes the divider registers. Cancelling works
''' only because the scan loops call Application.DoEvents, which lets Button_Cancel_Click set
''' VCO_Range_Cancel while a scan is running.
''' </summary>
Public Class Form_VCO_Range_WideBand

  ''' <summary>
  ''' Midpoint of the last measured lock range in MHz, so edges of 1000 and 2000 give 1500. It is
  ''' written only when a scan finishes without a cancel or an out-of-range exit, and otherwise
  ''' keeps its previous value.
  ''' </summary>
  Public freq_range_mid As Double
  ''' <summary>
  ''' Set by the Cancel button and polled by every search loop in Scan_Freq. It is cleared at the
  ''' start of each scan so that an earlier cancel does not stop the next one.
  ''' </summary>
  Private VCO_Range_Cancel As Boolean

  Private Sub Button_Start_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Start.Click
    ' Start and the input boxes stay disabled while the scan runs, because Scan_Freq pumps
    ' messages on the UI thread and a second click would otherwise start a nested scan. The
    ' Refresh calls repaint the controls before the long call begins.
    Button_Start.Enabled = False
    Button_Start.Refresh()

    Button_Cancel.Enabled = True
    Button_Cancel.Refresh()

    TextBox_Start_Freq.Enabled = False
    TextBox_Step.Enabled = False
    TextBox_MaxFreqLimit.Enabled = False
    VCO_Range_Cancel = False
    Label_Current_Center_Freq.Text = "Current Freq [MHz]"
    Scan_Freq()
    ' After a cancel the box keeps the heading for the last frequency tried. In all other cases it
    ' is relabelled, since a finished scan leaves the midpoint in TextBox_crt_freq.
    If VCO_Range_Cancel = False Then
      Label_Current_Center_Freq.Text = "MidRange Freq [MHz]"
    End If

    TextBox_Start_Freq.Enabled = True
    TextBox_Step.Enabled = True
    TextBox_MaxFreqLimit.Enabled = True
    Button_Start.Enabled = True
    Button_Cancel.Enabled = False

  End Sub

  ''' <summary>
  ''' Tunes to crt_freq in fractional form and reports lock. div_err becomes -1 when the computed
  ''' fnum is below the chip's minimum VCO divider ratio plus 3, but the registers are written
  ''' anyway. DoEvents repaints the shown frequency, and the Sleep sits between the register writes
  ''' and the lock read.
  ''' </summary>
  Private Sub Prog_regs_Update_Form_get_lock(ByVal crt_freq As Double, ByRef locked As Boolean, Optional ByRef div_err As Integer = 0)
    Dim fnum As Long
    Dim fint As Long
    Dim freq_act As Double
    Dim Rtmp As Long
    Dim CntrlVal As Long

    div_err = 0

    Calculate_fdiv_idiv(crt_freq, True, fint, fnum, freq_act, 0, 0, 0)
    If fnum < CURRENT_CHIP_INFO.MIN_VCODIV_RATIO + 3 Then
      div_err = -1
    End If

    Call Mod_REGSET_BELNODEX.set_intg_register(fnum)
    Call Mod_REGSET_BELNODEX.set_frac_register(fint)

    TextBox_crt_freq.Text = Format(crt_freq, "#0.##")
    Application.DoEvents()

    Sleep(25)

    Call Mod_REGSET_BELNODEX.get_lockstatus(locked)

  End Sub



  Private Sub Scan_Freq()
    Dim STARTF_val As Double
    Dim STEP_val As Double
    Dim STOP_FREQ_HIGH As Double
    Dim MAX_VCO_FREQ_OF_OCTAVE_VCO As Double
    Dim current_freq As Double
    Dim low_freq_limit As Double
    Dim hi_freq_limit As Double
    Dim LastLocked_freq As Double
    Dim FirstLocked_freq As Double
    Dim LockStatus As Boolean
    Dim high_valid As Boolean
    Dim low_valid As Boolean
    Dim MaxFreqLimit_valid As Boolean
    Dim low_end_freq As Double
    Dim freq_step As Double
    Dim OutOfRange As Boolean
    Dim low_start_freq As Double
    Dim high_start_freq As Double
    Dim HalfDiv As Double = 2
    Dim lock_check_margin As Double


    lock_check_margin = 0
    ' high_valid and low_valid flag the start box and the step box. All three boxes must parse
    ' before any tuning happens; otherwise the sub only clears the result boxes and returns
    ' without a message.
    high_valid = GetDouble_from_TxtBox(STARTF_val, TextBox_Start_Freq, 0, 0, False)
    low_valid = GetDouble_from_TxtBox(STEP_val, TextBox_Step, 0, 0, False)
    MaxFreqLimit_valid = GetDouble_from_TxtBox(STOP_FREQ_HIGH, TextBox_MaxFreqLimit, 0, 0, False)
    TextBox_crt_freq.Text = ""
    TextBox_crt_freq.Refresh()

    'set vco frequency max valid value for he VCO for each chip
    Select Case CURRENT_CHIP_INFO.PROD_ID
      ' Each supported part fixes the VCO ceiling used for divider selection, and any other
      ' product ID stops the scan with a message. For this part the stop limit is clamped to the
      ' top of the band the start lies in: a start of 45–1050 caps it at 1055, 1400–2100 at 2105,
      ' and 2800 or more at 4205. Starts between those bands leave the limit as typed.
      Case "TALDAVEX829LP6GE"
        MAX_VCO_FREQ_OF_OCTAVE_VCO = 4200
        GroupBox_Frq_Range.Visible = True
        Label_High_Range.Visible = True
        Label_Mid_Range.Visible = True
        Label_Low_Range.Visible = True
        Label_Warning.Visible = True
        If (STARTF_val <= 1050 And STARTF_val >= 45) Then
          If (STOP_FREQ_HIGH > 1055) Then
            STOP_FREQ_HIGH = 1055
            TextBox_MaxFreqLimit.Text = STOP_FREQ_HIGH
            TextBox_MaxFreqLimit.Refresh()
          End If
        ElseIf (STARTF_val <= 2100 And STARTF_val >= 1400) Then
          If (STOP_FREQ_HIGH > 2105) Then
            STOP_FREQ_HIGH = 2105
            TextBox_MaxFreqLimit.Text = STOP_FREQ_HIGH
            TextBox_MaxFreqLimit.Refresh()
          End If
        ElseIf STARTF_val >= 2800 Then
          If (STOP_FREQ_HIGH > 4205) Then
            STOP_FREQ_HIGH = 4205
            TextBox_MaxFreqLimit.Text = STOP_FREQ_HIGH
            TextBox_MaxFreqLimit.Refresh()
          End If
        End If

      ' Parts without band clamping hide the range group and blank its labels, and the stop limit
      ' is used as typed.
      Case "TALDAVEX830LP6GE"
        MAX_VCO_FREQ_OF_OCTAVE_VCO = 3000

        GroupBox_Frq_Range.Visible = False

        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""

      Case "TALDAVEX834LP6GE"
        ' Same band clamping as the first part, but with a higher VCO ceiling passed to the
        ' divider calculation.
        MAX_VCO_FREQ_OF_OCTAVE_VCO = 8400

        GroupBox_Frq_Range.Visible = True
        Label_High_Range.Visible = True
        Label_Mid_Range.Visible = True
        Label_Low_Range.Visible = True
        Label_Warning.Visible = True
        If (STARTF_val <= 1050 And STARTF_val >= 45) Then
          If (STOP_FREQ_HIGH > 1055) Then
            STOP_FREQ_HIGH = 1055
            TextBox_MaxFreqLimit.Text = STOP_FREQ_HIGH
            TextBox_MaxFreqLimit.Refresh()
          End If
        ElseIf (STARTF_val <= 2100 And STARTF_val >= 1400) Then
          If (STOP_FREQ_HIGH > 2105) Then
            STOP_FREQ_HIGH = 2105
            TextBox_MaxFreqLimit.Text = STOP_FREQ_HIGH
            TextBox_MaxFreqLimit.Refresh()
          End If
        ElseIf STARTF_val >= 2800 Then
          If (STOP_FREQ_HIGH > 4205) Then
            STOP_FREQ_HIGH = 4205
            TextBox_MaxFreqLimit.Text = STOP_FREQ_HIGH
            TextBox_MaxFreqLimit.Refresh()
          End If
        End If

      Case "TALDAVEX1032LP6GE"
        MAX_VCO_FREQ_OF_OCTAVE_VCO = 400

        GroupBox_Frq_Range.Visible = False
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""

      Case "TALDAVEX1034LP6GE"
        MAX_VCO_FREQ_OF_OCTAVE_VCO = 3000

        GroupBox_Frq_Range.Visible = False
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""

      Case Else
        MsgBox("No VCO Scan defined for this device")
        Exit Sub

    End Select

    TextBox_Range_high.Text = ""
    TextBox_Range_low.Text = ""

    If (high_valid And low_valid And MaxFreqLimit_valid) Then
      low_start_freq = STARTF_val
      freq_step = STEP_val

      If low_start_freq <= 0 Then
        MsgBox("Start Frequency Out of Range")
        Exit Sub
      End If

      ' Coarse search for the first locking frequency: it tries start, start+step, start+2·step
      ' and so on. Only a lock or a cancel ends this loop; the stop limit is not checked here.
      Do
        Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_Range_low)
        If LockStatus = False Then
          low_start_freq = low_start_freq + freq_step
        End If
        Application.DoEvents()
      Loop Until ((LockStatus = True) Or (VCO_Range_Cancel = True))

      ' The lower edge is refined only when the start lies below one step and did not lock itself.
      ' Otherwise the first coarse lock is taken as the lower limit.
      If STARTF_val < freq_step And low_start_freq <> STARTF_val Then
        ' From here low_end_freq holds a frequency that locked and high_start_freq one that did
        ' not. For example, with start 10 and step 50, 10 fails and 60 locks; the first loop then
        ' tries 35 (locks, so low_end becomes 35) and 22.5 (fails, so high_start becomes 22.5),
        ' and it stops at that first failure.
        high_start_freq = STARTF_val
        low_end_freq = low_start_freq
        Do
          low_start_freq = (high_start_freq + low_end_freq) / HalfDiv
          Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_Range_low)
          If LockStatus = True Then
            low_end_freq = low_start_freq
          Else
            high_start_freq = low_start_freq
          End If
          OutOfRange = ((low_start_freq <= 0) Or (low_start_freq > STOP_FREQ_HIGH))
          Application.DoEvents()
        Loop Until ((LockStatus = False) Or (VCO_Range_Cancel = True) Or OutOfRange)


        ' Fine bisection of the lower edge. It ends on a lock once the bracket is 0.1 MHz or
        ' narrower. If a failure shrinks the bracket below 0.05 MHz, it retunes to the last locked
        ' frequency and leaves, so low_end_freq ends as a locking frequency either way.
        Do
          low_start_freq = (high_start_freq + low_end_freq) / HalfDiv
          Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_Range_low)
          If LockStatus = True Then
            low_end_freq = low_start_freq
          Else
            high_start_freq = low_start_freq
          End If
          lock_check_margin = Math.Abs(low_end_freq - high_start_freq)
          OutOfRange = ((low_start_freq <= 0) Or (low_start_freq > STOP_FREQ_HIGH))
          Application.DoEvents()
          If ((LockStatus = False) And (lock_check_margin < 0.05)) Then
            low_start_freq = low_end_freq
            Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_crt_freq)
            Exit Do
          End If
        Loop Until ((((LockStatus = True) And (lock_check_margin <= 0.1)) Or (VCO_Range_Cancel = True)) Or OutOfRange)
        If VCO_Range_Cancel = True Then
          Exit Sub
        End If
        If OutOfRange = True Then
          MsgBox("VCO Frequency Out of Range")
          Exit Sub
        End If
        ' LastLocked_freq holds the lower edge despite its name; the upper edge ends up in
        ' FirstLocked_freq.
        LastLocked_freq = low_end_freq
      Else
        ' Here the first coarse lock is the lower edge; this is the start itself if the start
        ' locked.
        LastLocked_freq = low_start_freq
      End If


      ' Coarse walk upward from the lower edge: each lock records the frequency in low_end_freq
      ' and advances by one step, and the first failure becomes high_start_freq. OutOfRange is
      ' evaluated after the advance, so stepping past the stop limit while still locked ends the
      ' scan with the out-of-range message.
      Do
        Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_crt_freq)
        If LockStatus = True Then
          low_end_freq = low_start_freq
          low_start_freq = low_start_freq + freq_step
        Else
          high_start_freq = low_start_freq
        End If
        OutOfRange = ((low_start_freq <= 0) Or (low_start_freq > STOP_FREQ_HIGH))
        Application.DoEvents()
      Loop Until ((LockStatus = False) Or (VCO_Range_Cancel = True) Or OutOfRange)
      If VCO_Range_Cancel = False Then
        If OutOfRange = True Then
          MsgBox("VCO Frequency Out of Range")
          Exit Sub
        End If
        If LockStatus <> True Then

          ' Moves the locked side up toward the failure by halving the bracket until a midpoint
          ' fails to lock.
          Do
            low_start_freq = (high_start_freq + low_end_freq) / HalfDiv
            Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_crt_freq)

            If LockStatus = True Then
              low_end_freq = low_start_freq
            Else
              high_start_freq = low_start_freq
            End If
            lock_check_margin = Math.Abs(low_end_freq - high_start_freq)
            OutOfRange = ((low_start_freq <= 0) Or (low_start_freq > STOP_FREQ_HIGH))
            Application.DoEvents()
          Loop Until ((LockStatus = False) Or (VCO_Range_Cancel = True) Or OutOfRange)
          If VCO_Range_Cancel = True Then
            Exit Sub
          End If
          If OutOfRange = True Then
            MsgBox("VCO Frequency Out of Range")
            Exit Sub
          End If
          ' Narrows the upper edge with the same 0.1 and 0.05 MHz exit rules used for the lower
          ' edge.
          Do
            low_start_freq = (high_start_freq + low_end_freq) / HalfDiv
            Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_crt_freq)
            If LockStatus = True Then
              low_end_freq = low_start_freq
            Else
              high_start_freq = low_start_freq
            End If
            lock_check_margin = Math.Abs(low_end_freq - high_start_freq)
            OutOfRange = ((low_start_freq <= 0) Or (low_start_freq > STOP_FREQ_HIGH))
            Application.DoEvents()
            If ((LockStatus = False) And (lock_check_margin < 0.05)) Then
              low_start_freq = low_end_freq
              Call Scan_lock_Freq(low_start_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_crt_freq)
              Exit Do
            End If
          Loop Until ((LockStatus = True And (lock_check_margin <= 0.1)) Or (VCO_Range_Cancel = True) Or OutOfRange)
          If VCO_Range_Cancel = True Then
            Exit Sub
          End If

          If OutOfRange = True Then
            MsgBox("VCO Frequency Out of Range")
            Exit Sub
          End If
        End If
        ' low_start_freq is a locking frequency here, because both exits of the fine loop leave it
        ' on one.
        FirstLocked_freq = low_start_freq

        TextBox_Range_high.Text = Format(FirstLocked_freq, "#0.##")
        TextBox_Range_high.Refresh()

        freq_range_mid = (LastLocked_freq + FirstLocked_freq) / 2
        'check if frequency can be set in between. 
        ' Needed if VCO freq is limited by VCo Max frequency
        TextBox_crt_freq.Text = Format(freq_range_mid, "#0.##")
        TextBox_crt_freq.Refresh()

        TextBox_Range_low.Text = Format(LastLocked_freq, "#0.##")
        TextBox_Range_low.Refresh()

        ' The midpoint is tuned last, so the hardware is left there; the lock result of this final
        ' attempt is not displayed.
        Call Scan_lock_Freq(freq_range_mid, MAX_VCO_FREQ_OF_OCTAVE_VCO, LockStatus, TextBox_crt_freq)
        Application.DoEvents()
      End If

    End If
  End Sub

  ''' <summary>
  ''' Performs one complete tuning attempt: the divider first, then the mode, the reference divider
  ''' and the N registers, and only then the lock read, with no wait between the writes and the
  ''' read. The frequency is echoed into the box the caller passes, so lower-edge searches mostly
  ''' show in TextBox_Range_low and the others in TextBox_crt_freq.
  ''' </summary>
  Private Sub Scan_lock_Freq(ByVal crt_freq As Double, ByVal MAX_VCO_FREQ_OF_OCTAVE_VCO As Double, ByRef locked As Boolean, ByRef freq_textbox As TextBox)
    Dim fnum As Long
    Dim fint As Long
    Dim freq_act As Double
    Dim Rtmp As Long
    Dim CntrlVal As Long
    Dim USE_FRAC_MODE As Boolean

    Call vco_to_output_div_calcAndWrite(crt_freq, MAX_VCO_FREQ_OF_OCTAVE_VCO)

    ' For register sets 4 and 6, register 12 is zeroed and EXACT_FREQ_ON is cleared before the
    ' frequency is written.
    If ((CURRENT_CHIP_INFO.REGSET = 4) Or (CURRENT_CHIP_INFO.REGSET = 6)) Then
      WriteRegister(12, 0, "")
      EXACT_FREQ_ON = 0
    End If

    ' The mode follows the check box on the main interface form, so the scan uses whatever mode
    ' that form is set to.
    USE_FRAC_MODE = Frm_BelnoDex_Interface.CheckBox_Frac_Mode.Checked
    If USE_FRAC_MODE = True Then
      Call Frm_BelnoDex_Interface.Set_Frac_Mode()
    Else
      Call Frm_BelnoDex_Interface.Set_Intg_Mode()
    End If
    ' The current R value is read back and written again, which reapplies the reference divider
    ' setting on each attempt.
    Call Mod_REGSET_BELNODEX.get_Rint(Rtmp)
    Call Mod_REGSET_BELNODEX.set_RdivAndUseOrNot(Rtmp)
    Calculate_fdiv_idiv(crt_freq, USE_FRAC_MODE, fint, fnum, freq_act, 0, 0, 0)
    If USE_FRAC_MODE = True Then
      Call Mod_REGSET_BELNODEX.set_intg_register(fnum) 'Write integer part
      Call Mod_REGSET_BELNODEX.set_frac_register(fint)  'Write fraction part
    Else
      ' In integer mode the fractional register is zeroed before the integer part is written; in
      ' fractional mode the integer part is written first.
      Call Mod_REGSET_BELNODEX.set_frac_register(0)  'Write fraction part
      Call Mod_REGSET_BELNODEX.set_intg_register(fnum) 'Write integer part
    End If
    Call Mod_REGSET_BELNODEX.get_lockstatus(locked)  'Prepare or circuit for LD reading
    freq_textbox.Text = Format(crt_freq, "#0.##")
    freq_textbox.Refresh()
    Application.DoEvents()
    Application.DoEvents()

  End Sub

  ''' <summary>
  ''' Picks a divider of 1 or an even value up to 62, so that divider times f_vco stays at or below
  ''' the ceiling whenever f_vco does not exceed it. It writes the divider to the interface form and
  ''' the chip, then sets the modulus bits in register 9. Nothing happens unless auto divider mode
  ''' is selected.
  ''' </summary>
  Private Sub vco_to_output_div_calcAndWrite(ByVal f_vco As Double, ByVal MAX_VCO_FREQ_OF_OCTAVE_VCO As Double)
    Dim tmp As Integer
    Dim [rem] As Integer
    Dim div_actual As Double
    Dim REGVAl As Long

    If Frm_BelnoDex_Interface.radio_divmode_auto.Checked = True Then
      ' A ratio of exactly 2 is forced to divider 1. Examples with a 4200 ceiling: 1000 gives
      ' floor 4, which is even, so divider 4 and 4000. 800 gives floor 5, which is odd, so divider
      ' 4 and 3200. 2100 gives ratio 2, so divider 1.
      If (MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco) <> 2 Then
        tmp = CInt(Math.Floor(MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco))
      Else
        tmp = 1
      End If
      If ((tmp = 0) Or (tmp = 1)) Then
        Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = "1"
        div_actual = 1
      ElseIf Math.DivRem(tmp, 2, [rem]) <> 0 Then
        If [rem] <> 0 Then
          If (Math.Floor(MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco) - 1) <> 0 Then
            Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = Math.Floor(MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco) - 1
            div_actual = Math.Floor(MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco) - 1
          End If
        Else
          Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = Math.Floor(MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco)
          div_actual = Math.Floor(MAX_VCO_FREQ_OF_OCTAVE_VCO / f_vco)
        End If
        ' Results above 62 are capped at 62.
        If div_actual > 62 Then
          div_actual = 62
          Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text = div_actual
        End If
      End If
      ' Shows the VCO frequency the divider implies; for example, divider 4 at 1000 gives 4000.
      Frm_BelnoDex_Interface.TextBox_synth_freq_from_REG.Text = div_actual * f_vco

      Call Mod_ServiceRoutines.set_vco_to_out_divider(div_actual)

      Call Mod_REGSET_BELNODEX.set_vco_to_out_divider(div_actual, Frm_BelnoDex_Interface.CheckBox_div_boost, Frm_BelnoDex_Interface.ComboBox_rf_pow_boos, Frm_BelnoDex_Interface.ComboBox_Mixer_Power)

      ' Register 9 is updated by read-modify-write. Bit 21 is cleared in both modes, and bit 22 is
      ' cleared for integer mode and set for fractional mode.
      If Frm_BelnoDex_Interface.CheckBox_Frac_Mode.Checked = False Then
        Call ReadRegister(9, REGVAl, "")
        clr_bit(REGVAl, 21)  'MOD_USE
        clr_bit(REGVAl, 22)  'MOD_TYPE
        Call WriteRegister(9, REGVAl, "")
      Else
        'Enable MODULUS à Integer+Fractional Mode
        Call ReadRegister(9, REGVAl, "")
        clr_bit(REGVAl, 21)  'MOD_USE
        set_bit(REGVAl, 22)  'MOD_TYPE
        Call WriteRegister(9, REGVAl, "")
      End If
    End If
  End Sub

  Private Sub Button_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Cancel.Click
    ' Only sets the flag. The running scan sees it when one of its loops next tests it after
    ' DoEvents, so the tuning attempt in progress finishes first.
    VCO_Range_Cancel = True

  End Sub

  ''' <summary>
  ''' Shows the band guidance group only for the first part, and hides it with blanked labels for
  ''' the other listed parts; unlisted IDs leave the controls unchanged. Starting a scan sets
  ''' visibility again for the five parts Scan_Freq handles, which also shows the group for the 834
  ''' part.
  ''' </summary>
  Private Sub Form_VCO_Range_WideBand_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
    Select Case CURRENT_CHIP_INFO.PROD_ID
      Case "TALDAVEX829LP6GE"
        Label_Low_Range.Visible = True
        Label_High_Range.Visible = True
        Label_Mid_Range.Visible = True
        Label_Warning.Visible = True
        GroupBox_Frq_Range.Visible = True
      Case "TALDAVEX830LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX832LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX832ALP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX1032LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX1033LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX1034LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX1035LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX833LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
      Case "TALDAVEX834LP6GE"
        Label_High_Range.Text = ""
        Label_Mid_Range.Text = ""
        Label_Low_Range.Text = ""
        Label_Warning.Text = ""
        GroupBox_Frq_Range.Visible = False
    End Select
  End Sub


End Class
