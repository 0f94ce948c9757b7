''' <summary>
''' A Windows form that scans the VCO frequency range and finds the band over which the synthesizer
''' reports lock. Start disables the inputs and runs Scan_Freq. Scan_Freq first steps upward from
''' the start frequency until a probe locks. It then searches down and up from that point, halving
''' the step after each failed probe, to find the lowest and highest locking frequencies. Every
''' probe goes through Prog_regs_Update_Form_get_lock, which writes the divider registers and reads
''' back lock status. The Cancel button only sets a shared flag, which each loop checks between
''' probes while Application.DoEvents keeps the form responsive.
''' </summary>
Public Class Form_VCO_Range
    Public freq_range_mid As Double
    ''' <summary>
    ''' Set by Button_Cancel_Click and polled at the end of every scan loop; Button_Start_Click
    ''' resets it to False before each scan.
    ''' </summary>
    Private VCO_Range_Cancel As Boolean

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click
        ' Start stays disabled while the scan runs, so the DoEvents calls inside Scan_Freq cannot
        ' start a second, nested scan.
        Button_Start.Enabled = False
        Button_Start.Refresh()
        Button_Cancel.Enabled = True
        Button_Cancel.Refresh()

        TextBox_Start_Freq.Enabled = False
        TextBox_Step.Enabled = False
        TextBox_MaxFreqLimit.Enabled = False

        VCO_Range_Cancel = False
        Label_Current_Center_Freq.Text = "Current Freq [MHz]"
        Label_NDivOutOfRange.Text = ""

        Scan_Freq()

        ' The label switches to "MidRange" only after a scan ends without cancel. An input or
        ' out-of-range failure also reaches this line, so the label changes then too.
        If Not VCO_Range_Cancel Then
            'Exit without canceling
            Label_Current_Center_Freq.Text = "MidRange Freq [MHz]"
        End If

        TextBox_Start_Freq.Enabled = True
        TextBox_Step.Enabled = True
        TextBox_MaxFreqLimit.Enabled = True

        Button_Start.Enabled = True
        Button_Cancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Programs one probe frequency and reports whether it locked. div_err is -1 when the integer
    ''' divider falls below MIN_VCODIV_RATIO + 3; otherwise it is 0. The registers are still written
    ''' even when div_err is set.
    ''' </summary>
    Private Sub Prog_regs_Update_Form_get_lock(ByVal crt_freq As Double, ByRef locked As Boolean, Optional ByRef div_err As Integer = 0)
        Dim frac_value As Long
        Dim intg_value As Long
        Dim freq_REF As Double

        ' Cleared first so a caller that reuses div_err never sees a flag left over from an
        ' earlier probe.
        div_err = 0

        'frac_value and intg_value are returned by Calculate_fdiv_idiv
        Call Calculate_fdiv_idiv(crt_freq, True, frac_value, intg_value, freq_REF, 0, 0, 0)

        ' A strict "less than" test: an integer value equal to MIN_VCODIV_RATIO + 3 is accepted.
        If intg_value < (CURRENT_CHIP_INFO.MIN_VCODIV_RATIO + 3) Then
            div_err = -1
        End If

        ' The integer register is written before the fractional one, and both are written before
        ' lock is read.
        Mod_REGSET_BELNODEX.set_intg_register(intg_value)
        Mod_REGSET_BELNODEX.set_frac_register(frac_value)
        TextBox_crt_freq.Text = Format(crt_freq, "#0.##")

        ' Repaints the frequency box and waits between programming the registers and calling
        ' get_lockstatus.
        Application.DoEvents()
        Sleep(25)
        Mod_REGSET_BELNODEX.get_lockstatus(locked)

    End Sub


    ''' <summary>
    ''' Finds the lock range in three phases: a coarse upward search for a first lock, then a search
    ''' below and a search above that point, and finally programming the geometric middle. Each
    ''' phase stops on lock, on cancel, or when the probe leaves the range (0, maxfreq].
    ''' </summary>
    Private Sub Scan_Freq()
        Dim read_ok_StartFreq, read_ok_stepsize, read_ok_maxfreq As Boolean
        Dim StartFreq, step_size, maxfreq As Double
        Dim current_lock_status As Boolean, div_err As Integer
        Dim current_freq, last_good_crt_freq As Double
        Dim crt_step As Double
        Dim end_reached As Boolean
        Dim freq_range_low, locked_start_freq, Freq_range_high As Double

        ' All three boxes must parse, or the scan does nothing and leaves the previous results on
        ' screen.
        read_ok_StartFreq = GetDouble_from_TxtBox(StartFreq, TextBox_Start_Freq, 0, 0, False)
        read_ok_stepsize = GetDouble_from_TxtBox(step_size, TextBox_Step, 0, 0, False)
        read_ok_maxfreq = GetDouble_from_TxtBox(maxfreq, TextBox_MaxFreqLimit, 0, 0, False)

        If read_ok_StartFreq And read_ok_stepsize And read_ok_maxfreq Then
            TextBox_Range_high.Text = ""
            TextBox_Range_low.Text = ""
            Label_NDivErr_LowRange.Text = ""
            Label_NDivErr_CrtRange.Text = ""
            Label_NDivErr_HighRange.Text = ""

            ' Fractional mode is set once, before any probe is programmed.
            Frm_BelnoDex_Interface.Set_Frac_Mode()

            'Find Valid Range Mid
            current_freq = StartFreq
            ' Moves upward by step_size until a probe locks. The frequency changes only after a
            ' failed probe. With a step of 0, the same frequency is retried until it locks or the
            ' user cancels.
            Do
                Call Prog_regs_Update_Form_get_lock(current_freq, current_lock_status, div_err)
                If div_err <> 0 Then
                    Label_NDivOutOfRange.Text = "NDIV ERROR: less than " & (CURRENT_CHIP_INFO.MIN_VCODIV_RATIO + 3)
                    Label_NDivErr_CrtRange.Text = "NDiv OutOfRange"
                Else
                    Label_NDivOutOfRange.Text = ""
                    Label_NDivErr_CrtRange.Text = ""
                End If
                Label_NDivOutOfRange.Refresh()

                If current_lock_status = False Then
                    current_freq = current_freq + step_size
                End If

                ' Tested after the step, so a frequency just past maxfreq ends the search without
                ' ever being probed.
                end_reached = ((current_freq <= 0) Or (current_freq > maxfreq))

                Application.DoEvents()
            Loop Until (end_reached Or current_lock_status Or VCO_Range_Cancel)

            If VCO_Range_Cancel = False Then
                If end_reached Then
                    MsgBox("VCO Freq Out of Range")
                Else
                    ' Both edge searches begin from this first locking frequency.
                    locked_start_freq = current_freq
                    last_good_crt_freq = locked_start_freq
                    'Iterative search of Range

                    'Find Freq_idiv_low
                    crt_step = -step_size
                    ' Searches below the lock: a probe that locks becomes the new edge, and a
                    ' probe that fails halves the step. For example, with step 10 and lock at 100:
                    ' 90 locks, 80 fails, 85 fails, 87.5 locks, and so on until the step drops
                    ' under 0.1.
                    Do
                        ' The next probe is always measured from the last locking frequency, never
                        ' from a failed one.
                        current_freq = last_good_crt_freq + crt_step
                        end_reached = ((current_freq <= 0) Or (current_freq > maxfreq))

                        If end_reached = False Then
                            Call Prog_regs_Update_Form_get_lock(current_freq, current_lock_status, div_err)
                            If div_err <> 0 Then
                                Label_NDivOutOfRange.Text = "NDIV ERROR: less than 36"
                                Label_NDivErr_CrtRange.Text = "NDiv OutOfRange"
                            Else
                                Label_NDivOutOfRange.Text = ""
                                Label_NDivErr_CrtRange.Text = ""
                            End If
                            Label_NDivOutOfRange.Refresh()
                            Label_NDivErr_CrtRange.Refresh()
                        End If

                        If current_lock_status = True Then
                            'Update last_good_crt_freq
                            last_good_crt_freq = current_freq
                        Else
                            ' After an unlocked probe the step is halved but keeps its sign, so
                            ' the search closes in on the edge from the locking side.
                            crt_step = crt_step / 2
                        End If
                        Application.DoEvents()
                    Loop Until ((Math.Abs(crt_step) < (0.1)) Or end_reached Or VCO_Range_Cancel)
                    If VCO_Range_Cancel = False Then
                        If end_reached Then
                            MsgBox("VCO Freq Out of Range")
                        Else
                            ' The lowest frequency that locked, accurate to within the final step
                            ' size.
                            freq_range_low = last_good_crt_freq
                            TextBox_Range_low.Text = Format(freq_range_low, "#0.##")
                            If div_err Then
                                Label_NDivErr_LowRange.Text = "NDiv OutOfRange"
                            End If
                            TextBox_Range_low.Refresh()
                            Application.DoEvents()
                            'Find Freq_idiv_high
                            last_good_crt_freq = locked_start_freq
                            ' The upward search restarts from the first lock with a positive full
                            ' step, not from the lower edge.
                            crt_step = step_size

                            Do
                                current_freq = last_good_crt_freq + crt_step
                                end_reached = ((current_freq <= 0) Or (current_freq > maxfreq))

                                If end_reached = False Then
                                    Call Prog_regs_Update_Form_get_lock(current_freq, current_lock_status, div_err)
                                    If div_err <> 0 Then
                                        Label_NDivOutOfRange.Text = "NDIV ERROR: less than 36"
                                        Label_NDivErr_CrtRange.Text = "NDiv OutOfRange"
                                    Else
                                        Label_NDivOutOfRange.Text = ""
                                        Label_NDivErr_CrtRange.Text = ""
                                    End If
                                    Label_NDivOutOfRange.Refresh()
                                    Label_NDivErr_CrtRange.Refresh()
                                End If

                                If current_lock_status = True Then
                                    'Update last_good_crt_freq
                                    last_good_crt_freq = current_freq
                                Else
                                    crt_step = crt_step / 2
                                End If
                                Application.DoEvents()
                            Loop Until ((Math.Abs(crt_step) < (0.1)) Or end_reached Or VCO_Range_Cancel)
                            If VCO_Range_Cancel = False Then
                                If end_reached Then
                                    MsgBox("VCO Freq Out of Range")
                                Else
                                    Freq_range_high = last_good_crt_freq
                                    TextBox_Range_high.Text = Format(Freq_range_high, "#0.##")
                                    If div_err Then
                                        Label_NDivErr_HighRange.Text = "NDiv OutOfRange"
                                    End If

                                    ' Takes the geometric mean, not the arithmetic one. For
                                    ' example, low 400 and high 900 give sqrt(360000) = 600.
                                    ' freq_range_mid is updated only when both edges are found.
                                    freq_range_mid = Math.Sqrt(freq_range_low * Freq_range_high)
                                    TextBox_crt_freq.Text = Format(freq_range_mid, "#0.##")

                                    ' Leaves the hardware programmed at the midpoint, and the
                                    ' final div_err and lock state refer to that frequency.
                                    Call Prog_regs_Update_Form_get_lock(freq_range_mid, current_lock_status, div_err)
                                    If div_err <> 0 Then
                                        Label_NDivOutOfRange.Text = "NDIV ERROR: less than 36"
                                        Label_NDivErr_CrtRange.Text = "NDiv OutOfRange"
                                    Else
                                        Label_NDivOutOfRange.Text = ""
                                        Label_NDivErr_CrtRange.Text = ""
                                    End If

                                    Label_NDivErr_CrtRange.Refresh()
                                    Label_NDivOutOfRange.Refresh()

                                    Application.DoEvents()
                                End If ' end_reached Then
                            End If 'If VCO_Range_Cancel = False Then of Find Freq_idiv_high
                        End If 'If end_reached Then
                    End If ' If VCO_Range_Cancel = False Then of Find Freq_idiv_low
                End If 'If end_reached Then
            End If 'If VCO_Range_Cancel = False Then
        End If ' If read_ok_StartFreq And read_ok_stepsize And read_ok_maxfreq Then

    End Sub


    ''' <summary>
    ''' Only raises the flag. A running loop sees it after its current probe finishes, then the scan
    ''' unwinds without showing any message.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        VCO_Range_Cancel = True
    End Sub


    ''' <summary>
    ''' Clears the divider-error labels each time the form is activated. The range and frequency
    ''' boxes are left unchanged.
    ''' </summary>
    Private Sub Form_VCO_Range_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Label_NDivOutOfRange.Text = ""
        Label_NDivErr_LowRange.Text = ""
        Label_NDivErr_CrtRange.Text = ""
        Label_NDivErr_HighRange.Text = ""

    End Sub
End Class
