' Event handlers for the main synthesizer window: they turn entries, buttons and check boxes into
' register writes through Mod_REGSET_BELNODEX and Mod_ServiceRoutines, and read registers back
' into the controls. CURRENT_CHIP_INFO.PROD_ID picks the per-part branch in most handlers, so it
' must be set before they run. Shared values such as XTAL_freq, REF_DIVRATIO, REF_PRESCALER and
' COMP_freq are kept in module state; the Validating handlers update them and then recompute what
' depends on them. A Validating handler whose input fails to parse sets e.Cancel, so focus stays
' in that box. The remaining handlers open other windows, check lock, and load, save or prompt for
' register files.
Imports BelnoDex.Generic_RW_Regs

Partial Public Class Frm_BelnoDex_Interface
    Inherits System.Windows.Forms.Form

    ' sets the non-register variable vco to out divider frequency
    ' the vco_to_out_divider is determined automatically once the VCO frequency is specified/determined.
    Private Sub vco_to_output_div_calcAndWrite()
        ' Per-part VCO frequency threshold in MHz for the output divider, chosen by product below.
        ' A part with no Case here keeps 0 in both thresholds.
        Dim DIV_2_min As Double
        Dim DIV_Prescaler_min As Double

        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX830LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX6183LP5HE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX1032LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX1034LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX1033LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX1035LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX833LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX832LP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX832ALP6GE"
                DIV_2_min = 3000 'MHz
            Case "TALDAVEX835LP6GE"
                DIV_2_min = 4000 'MHz
            Case "TALDAVEX1197LP7FE"
                DIV_2_min = 4000 'MHz
            Case "TALDAVEX6344ALP6GE"
                DIV_2_min = 4000 'MHz
            Case "TALDAVEX1190LP6GE"
                DIV_2_min = 4000 'MHz
            Case "TALDAVEX829LP6GE"
                DIV_2_min = 4200 'MHz
            Case "TALDAVEX834LP6GE"
                DIV_2_min = 4200 'MHz
            Case "TALDAVEX703LP4CE"
                ' Only the two prescaler parts set this threshold; the auto-divider branches below
                ' read DIV_2_min instead.
                DIV_Prescaler_min = 4000 'MHz
            Case "TALDAVEX704LP4E"
                DIV_Prescaler_min = 4000 'MHz
        End Select

        ' The auto output-divider path applies only to the parts listed and only while automatic
        ' divider mode is selected; in override mode nothing is computed here.
        If (CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX830LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX6183LP5HE" Or
            CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1032LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1034LP6GE" Or
            CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1033LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1035LP6GE" Or
            CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX833LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832LP6GE" Or
            CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX835LP6GE" Or
            CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1197LP7FE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX6344ALP6GE" Or
            CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1190LP6GE") And
           radio_divmode_auto.Checked Then
            Dim div1_VCO_freq As Double

            ' The VCO box is read first into div1_VCO_freq, and div2_VCO_freq starts as a copy of
            ' that value.
            Call GetDouble_from_TxtBox(div1_VCO_freq, txt_VCO_Frequency)

            Dim div2_VCO_freq As Double
            Dim div1AndDiv2_VCO_freq As Double

            div2_VCO_freq = div1_VCO_freq

            If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1032LP6GE" Then
                ' For this part the box is read again with a range of 0 to 400 passed in.
                Call GetDouble_from_TxtBox(div1_VCO_freq, txt_VCO_Frequency, 0, 400)
            End If
            If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1033LP6GE" Then
                Call GetDouble_from_TxtBox(div1_VCO_freq, txt_VCO_Frequency, 0, 600)
            End If

            ' For this part a VCO above the threshold is halved, and the full value is kept in
            ' div2_VCO_freq. Example: 5000 MHz gives div1 = 2500 and div2 = 5000.
            If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX833LP6GE" And div1_VCO_freq > DIV_2_min Then
                div2_VCO_freq = div1_VCO_freq
                div1_VCO_freq = div1_VCO_freq / 2
            End If

            Dim DIVIDER_2_Remainder As Integer
            Dim Int_DIVIDER_2 As Integer
            Dim DIVIDER_2 As Double
            ' An exact ratio of 2 is forced to 1. Example: threshold 3000 and VCO 1500 give 3000 /
            ' 1500 = 2, so Int_DIVIDER_2 becomes 1 and the divider becomes 1. Any other ratio is
            ' floored: VCO 700 gives 4.28, which floors to 4.
            If DIV_2_min / div1_VCO_freq <> 2 Then
                Int_DIVIDER_2 = Math.Floor(DIV_2_min / div1_VCO_freq)
            Else
                Int_DIVIDER_2 = 1
            End If

            ' On the halving part with a VCO above the threshold, the service routines get 0.5.
            ' DIVIDER_2 stays 1, so the register layer and the shown frequency use 1.
            If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX833LP6GE" And div2_VCO_freq > DIV_2_min Then
                txt_vco_to_out_divider.Text = "0.5"
                DIVIDER_2 = 1
                Call Mod_ServiceRoutines.set_vco_to_out_divider(0.5)
            Else
                ' A floored ratio of 0 or 1 means the VCO is already at or above half the
                ' threshold. Example: 3000 / 4000 = 0.75, which floors to 0, so the divider is 1.
                If Int_DIVIDER_2 = 1 Or Int_DIVIDER_2 = 0 Then
                    txt_vco_to_out_divider.Text = "1"
                    DIVIDER_2 = 1
                    Call Mod_ServiceRoutines.set_vco_to_out_divider(DIVIDER_2)
                Else
                    ' A nonzero remainder converts to True, so odd ratios take floor minus one and
                    ' even ratios keep the floor. Example: VCO 900 gives 3.33, floor 3 (odd),
                    ' divider 2. VCO 700 gives floor 4 (even), divider 4.
                    If Int_DIVIDER_2 Mod 2 Then
                        'ODD number
                        If Math.Floor(DIV_2_min / div1_VCO_freq) - 1 <> 0 Then
                            txt_vco_to_out_divider.Text = Math.Floor(DIV_2_min / div1_VCO_freq) - 1
                            DIVIDER_2 = Math.Floor(DIV_2_min / div1_VCO_freq) - 1
                            Call Mod_ServiceRoutines.set_vco_to_out_divider(DIVIDER_2)
                        Else
                            'do nothing and use what the user put in the text box
                        End If
                    Else
                        'EVEN number
                        txt_vco_to_out_divider.Text = Math.Floor(DIV_2_min / div1_VCO_freq)
                        DIVIDER_2 = Math.Floor(DIV_2_min / div1_VCO_freq)
                        Call Mod_ServiceRoutines.set_vco_to_out_divider(DIVIDER_2)
                    End If

                End If
                ' The divider is capped at 62 after the odd/even choice. Example: VCO 40 MHz gives
                ' 3000 / 40 = 75, which is odd, so 74, capped to 62.
                If DIVIDER_2 > 62 Then
                    DIVIDER_2 = 62
                    txt_vco_to_out_divider.Text = "62"
                    Call Mod_ServiceRoutines.set_vco_to_out_divider(DIVIDER_2)
                End If
            End If

            ' The shown synthesizer frequency is divider times div1_VCO_freq. Example: 4 × 700 =
            ' 2800.
            TextBox_synth_freq_from_REG.Text = DIVIDER_2 * div1_VCO_freq
            ' The register layer also takes the boost check box and both power combo boxes, so
            ' their current selections are written along with the divider.
            Call Mod_REGSET_BELNODEX.set_vco_to_out_divider(DIVIDER_2, CheckBox_div_boost, ComboBox_rf_pow_boos, ComboBox_Mixer_Power)

            ' The divider is copied into the VCO SPI window's ratio control only for these parts,
            ' and only while that window is open.
            Select Case CURRENT_CHIP_INFO.PROD_ID
                Case "TALDAVEX832LP6GE"
                    If McmVcoSpiGui.Visible Then
                        McmVcoSpiGui.NumericUpDownDivRatio.Value = DIVIDER_2
                    End If
                Case "TALDAVEX832ALP6GE"
                    If McmVcoSpiGui.Visible Then
                        McmVcoSpiGui.NumericUpDownDivRatio.Value = DIVIDER_2
                    End If
                Case "TALDAVEX1033LP6GE"
                    If McmVcoSpiGui.Visible Then
                        McmVcoSpiGui.NumericUpDownDivRatio.Value = DIVIDER_2
                    End If
                Case "TALDAVEX1035LP6GE"
                    If McmVcoSpiGui.Visible Then
                        McmVcoSpiGui.NumericUpDownDivRatio.Value = DIVIDER_2
                    End If
            End Select

            ' Read-modify-write of register 9 keeps the other bits. Integer mode clears bits 21
            ' and 22; fractional mode clears 21 and sets 22.
            If Me.CheckBox_Frac_Mode.Checked = False Then
                Dim reg_data As Long
                Call ReadRegister(9, reg_data, "")
                Call clr_bit(reg_data, 21)
                Call clr_bit(reg_data, 22)
                Call WriteRegister(9, reg_data, "")
            Else
                Dim reg_data As Long
                Call ReadRegister(9, reg_data, "")
                Call clr_bit(reg_data, 21)
                Call set_bit(reg_data, 22)
                Call WriteRegister(9, reg_data, "")
            End If
        End If
        'the distribution DIVIDER_2
        If (CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX834LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX829LP6GE") And
                radio_divmode_auto.Checked Then
            ' Second auto path, for the two 4200 MHz parts. Here the raw VCO entry goes into
            ' div2_VCO_freq.
            Dim div1_VCO_freq As Double
            Dim div2_VCO_freq As Double
            Dim div1AndDiv2_VCO_freq As Double
            Dim Int_DIVIDER_2 As Integer
            Dim DIVIDER_2 As Double
            Call GetDouble_from_TxtBox(div2_VCO_freq, txt_VCO_Frequency)

            ' On this part a VCO above 4200 is halved and the ratio forced to 0, which selects 0.5
            ' below. Example: 5000 gives div1 = 2500. On the other part, 5000 gives 4200 / 5000 =
            ' 0.84, which also floors to 0.
            If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX834LP6GE" And div2_VCO_freq > DIV_2_min Then
                div1_VCO_freq = div2_VCO_freq / 2
                Int_DIVIDER_2 = 0
            Else
                div1_VCO_freq = div2_VCO_freq
                Int_DIVIDER_2 = Math.Floor(DIV_2_min / div1_VCO_freq)
            End If

            If Int_DIVIDER_2 = 1 Then
                txt_vco_to_out_divider.Text = "1"
                DIVIDER_2 = 1
            Else
                ' A ratio of 0 selects the 0.5 setting. In this path the service routines and the
                ' register layer both receive 0.5.
                If Int_DIVIDER_2 = 0 Then
                    txt_vco_to_out_divider.Text = "0.5"
                    DIVIDER_2 = 0.5
                Else
                    If Int_DIVIDER_2 Mod 2 Then
                        'ODD number
                        If Math.Floor(DIV_2_min / div1_VCO_freq) - 1 <> 0 Then
                            txt_vco_to_out_divider.Text = Math.Floor(DIV_2_min / div1_VCO_freq) - 1
                            DIVIDER_2 = Math.Floor(DIV_2_min / div1_VCO_freq) - 1
                        Else
                            'do nothing and use what the user put in the text box
                        End If
                    Else
                        'EVEN number
                        txt_vco_to_out_divider.Text = Math.Floor(DIV_2_min / div1_VCO_freq)
                        DIVIDER_2 = Math.Floor(DIV_2_min / div1_VCO_freq)
                    End If
                    ' The 62 cap is applied only on the odd/even path, so the 1 and 0.5 settings
                    ' skip it.
                    If DIVIDER_2 > 62 Then
                        DIVIDER_2 = 62
                        txt_vco_to_out_divider.Text = "62"
                    End If
                End If
            End If
            ' A divider of 1 or more multiplies the possibly halved div1 frequency; 0.5 multiplies
            ' the full entry. Example: 1000 MHz gives divider 4 and shows 4000. 5000 MHz gives 0.5
            ' × 5000 = 2500.
            If DIVIDER_2 >= 1 Then
                TextBox_synth_freq_from_REG.Text = DIVIDER_2 * div1_VCO_freq
                TextBox_synth_freq_from_REG.Refresh()
                Call Mod_ServiceRoutines.set_vco_to_out_divider(DIVIDER_2)
                Call Mod_REGSET_BELNODEX.set_vco_to_out_divider(DIVIDER_2, CheckBox_div_boost, ComboBox_rf_pow_boos, ComboBox_Mixer_Power)
            Else
                TextBox_synth_freq_from_REG.Text = DIVIDER_2 * div2_VCO_freq
                TextBox_synth_freq_from_REG.Refresh()
                Call Mod_ServiceRoutines.set_vco_to_out_divider(DIVIDER_2)
                Call Mod_REGSET_BELNODEX.set_vco_to_out_divider(DIVIDER_2, CheckBox_div_boost, ComboBox_rf_pow_boos, ComboBox_Mixer_Power)
            End If

        End If
        ' The prescaler parts take the same path in both divider modes. Auto picks 2 above the
        ' 4000 MHz threshold and 1 otherwise; override writes the typed prescaler value.
        If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX703LP4CE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX704LP4E" Then
            Dim DIVIDER_2 As Double
            Dim Dblholder_VCO_Frequency As Double
            If radio_divmode_auto.Checked = True Then
                Call GetDouble_from_TxtBox(Dblholder_VCO_Frequency, txt_VCO_Frequency)
                If Dblholder_VCO_Frequency > DIV_Prescaler_min Then
                    txt_vco_to_ps_divider.Text = "2"
                    DIVIDER_2 = 2
                    Call Mod_ServiceRoutines.set_vco_to_ps_divider(DIVIDER_2)
                    Call Mod_REGSET_BELNODEX.set_vco_to_ps_divider(DIVIDER_2)
                Else
                    txt_vco_to_ps_divider.Text = "1"
                    DIVIDER_2 = 1
                    Call Mod_ServiceRoutines.set_vco_to_ps_divider(DIVIDER_2)
                    Call Mod_REGSET_BELNODEX.set_vco_to_ps_divider(DIVIDER_2)
                End If
            Else
                ' The box text is converted implicitly to Double and written unchanged to both
                ' layers.
                DIVIDER_2 = txt_vco_to_ps_divider.Text
                Call Mod_ServiceRoutines.set_vco_to_ps_divider(DIVIDER_2)
                Call Mod_REGSET_BELNODEX.set_vco_to_ps_divider(DIVIDER_2)
            End If
        End If
    End Sub

    ' This method opens a form to initiate a VCO scan
    Public Sub cmd_VCO_Freq_Scan_Click(sender As Object, e As EventArgs) Handles cmd_VCO_Freq_Scan.Click
        ' Show followed by BringToFront raises the window if it is already open.
        Form_VCO_Range.Show()
        Form_VCO_Range.BringToFront()
    End Sub
    ' this method opens a form to see what happens to all the registers based on calls from the GUI.
    Private Sub Button_LoadHistoryForm_Click(sender As Object, e As EventArgs) Handles Button_LoadHistoryForm.Click
        History_RW_Regs_Form.Show()
        History_RW_Regs_Form.BringToFront()
    End Sub

    ''' <summary>
    ''' The history-disable flag is saved first and restored after both GUI_FORM_Action calls, so
    ''' the option suppresses history only while the detailed window is being switched to.
    ''' </summary>
    Private Sub Open_Detailed_GUI_Button_Click(sender As Object, e As EventArgs) Handles Open_Detailed_GUI_Button.Click
        Dim StoreTempStateOfDisable As Boolean
        StoreTempStateOfDisable = DISABLE_RW_REGS_HISTORY
        If Disable_Hist_When_Switch_Windows = True Then
            DISABLE_RW_REGS_HISTORY = True
        End If
        ' Action 1 is passed the USB serial label and action 2 an empty string; they run in that
        ' order.
        Call GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, 1, lbl_USB_SN.Text)
        Call GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, 2, "")
        DISABLE_RW_REGS_HISTORY = StoreTempStateOfDisable
    End Sub
    ' selects the current chip type
    Private Sub Select_PROD_ID_Button_Click(sender As Object, e As EventArgs) Handles Select_PROD_ID_Button.Click
        Call PROD_ID_Initializations()
    End Sub

    ''' <summary>
    ''' Reads the divider box and writes it, recomputes the comparison frequency from it, then reads
    ''' Rint back from the register to refresh the form.
    ''' </summary>
    Private Sub set_Rdiv_and_Update_Form()
        Call GetLong_from_TxtBox(REF_DIVRATIO, False, txt_Reference_Divider, 0, 0, False)
        Call Mod_REGSET_BELNODEX.set_RdivAndUseOrNot(REF_DIVRATIO)
        Call Calculate_COMP_freq_and_Update_Form()

        Dim Long_Rint As Long
        Call Get_Rint_from_Reg_and_Update_Form(Long_Rint)
    End Sub

    Private Sub txt_Reference_Divider_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt_Reference_Divider.Validating
        Dim TextBoxValidatingAction As Boolean
        ' The divider must be 1 to 16383. An out-of-range or unparsable entry cancels validation
        ' and leaves the registers untouched.
        TextBoxValidatingAction = GetLong_from_TxtBox(REF_DIVRATIO, False, txt_Reference_Divider, 1, 16383, False)
        e.Cancel = Not TextBoxValidatingAction
        If TextBoxValidatingAction Then
            set_Rdiv_and_Update_Form()
            ' After the divider is written, the block diagram window is refreshed so it shows the
            ' new value.
            Form_TALDAVEX702_no_ext_prescaler_block_diagram.Update_Form()
        End If
    End Sub

    Private Sub txt_Xtal_Freq_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt_Xtal_Freq.Validating
        Dim TextBoxValidatingAction As Boolean
        ' A valid crystal entry only recomputes the comparison frequency; nothing is written to
        ' the chip here.
        TextBoxValidatingAction = GetDouble_from_TxtBox(XTAL_freq, txt_Xtal_Freq)
        e.Cancel = Not TextBoxValidatingAction
        If TextBoxValidatingAction Then
            Calculate_COMP_freq_and_Update_Form()
            Form_TALDAVEX702_no_ext_prescaler_block_diagram.Update_Form()
        End If
    End Sub


    ''' <summary>
    ''' Comparison frequency = crystal / R divider, further divided by the reference prescaler on
    ''' the part that has one. Example: 100 MHz / 2 / 2 = 25 MHz.
    ''' </summary>
    Private Sub Calculate_COMP_freq_and_Update_Form()
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE" ' specific chip as of 3/12/2019
                ' A stored prescaler of 0 is treated as 1 so the division stays finite.
                If REF_PRESCALER = 0 Then
                    REF_PRESCALER = 1
                End If
                COMP_freq = XTAL_freq / REF_DIVRATIO / REF_PRESCALER
            Case Else
                COMP_freq = XTAL_freq / REF_DIVRATIO
        End Select

        txt_Comparison_Freq.Text = COMP_freq
    End Sub

    Private Sub Button_Copy_to_Reg_Click(sender As Object, e As EventArgs) Handles Button_Copy_to_Reg.Click
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE" ' specific chip as of 3/12/2019
                ' On the prescaler part the typed value is written to the chip as entered,
                ' including 0, but is kept in memory as 1 when it is 0.
                REF_PRESCALER = TextBox_ref_prescaler.Text
                Call set_ref_prescaler(REF_PRESCALER)
                If REF_PRESCALER = 0 Then
                    REF_PRESCALER = 1
                End If
            Case Else
                ' Other parts write the R divider box instead. Both cases end by recomputing the
                ' comparison frequency.
                REF_DIVRATIO = txt_Reference_Divider.Text
                Call Mod_REGSET_BELNODEX.set_RdivAndUseOrNot(REF_DIVRATIO)
        End Select
        Call Calculate_COMP_freq_and_Update_Form()
    End Sub

    Private Sub Button_SPI_Direct_1_Click(sender As Object, e As EventArgs) Handles Button_SPI_Direct_1.Click
        SPI_Form.Show()
        SPI_Form.BringToFront()
    End Sub

    Private Sub Button_SPI_Direct_2_Click(sender As Object, e As EventArgs) Handles Button_SPI_Direct_2.Click
        SPI_Form2.Show()
        SPI_Form2.BringToFront()
    End Sub

    ''' <summary>
    ''' The BEGIN and END comments bracket the register writes in the history log. Bypass is cleared
    ''' before the DSM is turned on, and the reverse order is used for integer mode.
    ''' </summary>
    Public Sub Set_Frac_Mode()
        Call ReadWriteRegister_Comment("Set FRAC Mode - BEGIN ------------------------")
        Call Mod_REGSET_BELNODEX.set_dsm_byp(False)
        Call Mod_REGSET_BELNODEX.set_dsm_on(True)
        Call ReadWriteRegister_Comment("Set FRAC Mode - END --------------------------")
    End Sub
    Public Sub Set_Intg_Mode()
        Call ReadWriteRegister_Comment("Set INTG Mode - BEGIN ------------------------")
        Call Mod_REGSET_BELNODEX.set_dsm_byp(True)
        Call Mod_REGSET_BELNODEX.set_dsm_on(False)
        Call ReadWriteRegister_Comment("Set INTG Mode - END --------------------------")
    End Sub

    Private Sub Get_Frac_Mode_from_Regs_and_update_form()
        Dim dsm_on_state As Boolean
        Dim dsm_byp_state As Boolean

        Call Mod_REGSET_BELNODEX.get_dsm_on(dsm_on_state)   ' checks if the DSM is ON
        Call Mod_REGSET_BELNODEX.get_dsm_byp(dsm_byp_state) ' checks if the DSM is bypass

        ' On with no bypass means fractional, and off with bypass means integer. On register set
        ' 5, bypass alone also means integer. Example: on and bypassed on register set 5 shows
        ' Unchecked. Any other mix shows Indeterminate.
        If dsm_on_state = True And dsm_byp_state = False Then
            Me.CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Checked
            Exit Sub
        End If
        If dsm_on_state = False And dsm_byp_state = True Then
            Me.CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Unchecked
            Exit Sub
        End If
        If dsm_byp_state = True And CURRENT_CHIP_INFO.REGSET = 5 Then
            Me.CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Unchecked
            Exit Sub
        End If
        Me.CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Indeterminate
    End Sub

    Private Sub Get_Exact_Mode_from_Regs_and_update_form()
        Dim get_exact_freq_mode_state As Boolean
        Dim LongHolder_get_exact_freq_mode_state As Long
        ' The getter takes a Long, so the mode is read through a Long holder, and any nonzero
        ' value converts back to True.
        LongHolder_get_exact_freq_mode_state = get_exact_freq_mode_state
        Call Mod_REGSET_BELNODEX.get_exact_freq_mode(LongHolder_get_exact_freq_mode_state)
        get_exact_freq_mode_state = LongHolder_get_exact_freq_mode_state

        If get_exact_freq_mode_state Then
            Me.CheckBox_main_exact_freq.CheckState = CheckState.Checked
            ' EXACT_FREQ_INITIATED is only ever set here, never cleared.
            EXACT_FREQ_INITIATED = True
        Else
            Me.CheckBox_main_exact_freq.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Handling Click rather than CheckedChanged means the programmatic CheckState updates from the
    ''' register readback do not write the mode back to the chip. By the time Click fires the box
    ''' has already toggled, so Checked holds the new state.
    ''' </summary>
    Private Sub CheckBox_Frac_Mode_Click(sender As Object, e As EventArgs) Handles CheckBox_Frac_Mode.Click
        If CheckBox_Frac_Mode.Checked = True Then
            Call Set_Frac_Mode()
        Else
            Call Set_Intg_Mode()
        End If
    End Sub

    ''' <summary>
    ''' The step updates the VCO text box first, and change_vco_freq runs after it.
    ''' </summary>
    Private Sub Button_VCO_Freq_UP_Click(sender As Object, e As EventArgs) Handles Button_VCO_Freq_UP.Click
        Call VCO_Freq_UP()
        change_vco_freq()
    End Sub

    Private Sub Button_VCO_Freq_Dn_Click(sender As Object, e As EventArgs) Handles Button_VCO_Freq_Dn.Click
        Call VCO_Freq_DOWN()
        change_vco_freq()
    End Sub

    Private Sub VCO_Freq_UP()
        Dim VCO_freq As Double
        Dim Freq_Step As Double
        Dim GetDouble_VCO_freq_Successful As Boolean
        Dim GetDouble_Freq_step_Successful As Boolean

        Call ReadWriteRegister_Comment("VCO freq UP button pressed - BEGIN --------------")

        GetDouble_VCO_freq_Successful = GetDouble_from_TxtBox(VCO_freq, txt_VCO_Frequency)
        GetDouble_Freq_step_Successful = GetDouble_from_TxtBox(Freq_Step, txt_Freq_Step)

        ' The frequency changes only when both the VCO box and the step box parse; otherwise the
        ' box is left as it is.
        If GetDouble_VCO_freq_Successful = True And GetDouble_Freq_step_Successful = True Then
            VCO_freq = VCO_freq + Freq_Step
            txt_VCO_Frequency.Text = VCO_freq
        End If

        Call ReadWriteRegister_Comment("VCO freq UP button pressed - END ----------------")
    End Sub

    Private Sub VCO_Freq_DOWN()
        Dim VCO_freq As Double
        Dim Freq_Step As Double
        Dim GetDouble_VCO_freq_Successful As Boolean
        Dim GetDouble_Freq_step_Successful As Boolean

        Call ReadWriteRegister_Comment("VCO freq DOWN button pressed - BEGIN --------------")

        GetDouble_VCO_freq_Successful = GetDouble_from_TxtBox(VCO_freq, txt_VCO_Frequency)
        GetDouble_Freq_step_Successful = GetDouble_from_TxtBox(Freq_Step, txt_Freq_Step)

        If GetDouble_VCO_freq_Successful = True And GetDouble_Freq_step_Successful = True Then
            VCO_freq = VCO_freq - Freq_Step
            ' The result is clamped to 1 MHz. Example: 5 - 10 = -5, so the box shows 1.
            If VCO_freq <= 0 Then
                VCO_freq = 1 'minimum freq
            End If
            txt_VCO_Frequency.Text = VCO_freq
        End If

        Call ReadWriteRegister_Comment("VCO freq DOWN button pressed - END ----------------")
    End Sub

    Private Sub txt_Freq_Step_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt_Freq_Step.Validating
        Dim Freq_Step As Double
        ' The step must parse and lie within 0 to 100000, or focus stays in the box.
        e.Cancel = Not GetDouble_from_TxtBox(Freq_Step, txt_Freq_Step, 0, 100000)
    End Sub

    ''' <summary>
    ''' A double-click copies the read-back frequency into the entry box. The prescaler part copies
    ''' the VCO readback; every other part copies the output readback.
    ''' </summary>
    Private Sub txt_VCO_Frequency_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles txt_VCO_Frequency.MouseDoubleClick
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE" ' specific chip as of 3/12/2019
                txt_VCO_Frequency.Text = TextBox_VCO_freq_from_REG.Text
            Case Else
                txt_VCO_Frequency.Text = TextBox_OUT_freq_from_REG.Text
        End Select
    End Sub

    Private Sub txt_VCO_Frequency_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt_VCO_Frequency.Validating
        Dim VCO_freq As Double
        Dim TextBoxValidatingAction As Boolean
        ' Validating only checks the 0 to 100000 range; the parsed value is not stored or written.
        TextBoxValidatingAction = GetDouble_from_TxtBox(VCO_freq, txt_VCO_Frequency, 0, 100000)
        e.Cancel = Not TextBoxValidatingAction
    End Sub

    ' routine must follow the lock process writeup
    Public Sub Check_Lock_and_Update_Form()
        'get lock status, then update form accordingly.
        Call get_lock_status()
    End Sub

    Public Function get_lock_status() As Boolean
        Dim lockstatus As Boolean
        Dim lockdet_en As Boolean

        Dim PROD_ID_from_regs As String = ""
        ' A chip ID of "FFFFF" or "0" is taken as lost communication. The label turns red and the
        ' function returns the default, False.
        Call Read_CHIP_ID(PROD_ID_from_regs)
        If PROD_ID_from_regs = "FFFFF" Or PROD_ID_from_regs = "0" Then
            Label_Check_Lock.BackColor = Color.Red
            Label_Check_Lock.Text = "Lost communication"
            Exit Function
        End If

        ' For the DetailedSettingsC1201 form, lock detect is treated as enabled without reading
        ' it.
        If CURRENT_CHIP_INFO.GUI_FORM <> "DetailedSettingsC1201" Then
            Call Mod_REGSET_BELNODEX.get_lockdet_en(lockdet_en)
        Else
            lockdet_en = True
        End If
        ' With lock detect disabled the lock status is never read, so the function returns False.
        If lockdet_en = False Then
            Label_Check_Lock.Text = " DISABLED "
            Label_Check_Lock.BackColor = Color.DarkGray
        Else
            Call Mod_REGSET_BELNODEX.get_lockstatus(lockstatus)
            If lockstatus = True Then
                Label_Check_Lock.Text = "  LOCKED   "
                Label_Check_Lock.BackColor = Color.LightGreen
            Else
                Label_Check_Lock.Text = "UNLOCKED"
                Label_Check_Lock.BackColor = Color.Red
            End If
        End If
        ' Check_Lock_and_Update_Form ignores this value and relies only on the label.
        get_lock_status = lockstatus
    End Function
    ' Function for when user presses "check lock" button.
    Private Sub Button_Check_Lock_Click(sender As Object, e As EventArgs) Handles Button_Check_Lock.Click
        Call Check_Lock_and_Update_Form()

    End Sub

    Private Sub RadioButton_ChipEn_RstB_Pin_1_Click(sender As Object, e As EventArgs) Handles RadioButton_ChipEn_RstB_Pin_1.Click
        Call Set_ChipEn_RstB_Pin()
    End Sub

    Private Sub RadioButton_ChipEn_RstB_Pin_0_Click(sender As Object, e As EventArgs) Handles RadioButton_ChipEn_RstB_Pin_0.Click
        Call Rst_ChipEn_RstB_Pin()
    End Sub

    ''' <summary>
    ''' Get_synth_freq_from_reg_and_update_form enables the divider boxes and takes their values in
    ''' override mode, and computes and shows them in auto mode.
    ''' </summary>
    Private Sub radio_divmode_Click(sender As Object, e As EventArgs) Handles radio_divmode_override.Click, radio_divmode_auto.Click
        ' Each radio button is set from the sender's identity, so exactly one ends up checked
        ' before the readback runs.
        radio_divmode_auto.Checked = (sender Is radio_divmode_auto)
        radio_divmode_override.Checked = (sender Is radio_divmode_override)
        Call Get_synth_freq_from_reg_and_update_form()
    End Sub

    Private Sub CheckBox_DisableHistWhenSwitchWindow_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_DisableHistWhenSwitchWindow.CheckedChanged
        Disable_Hist_When_Switch_Windows = CheckBox_DisableHistWhenSwitchWindow.Checked
    End Sub

    ''' <summary>
    ''' LO_SEL and LO_2_EN drive the GPIO pins AD5 and AD6, which set_ad4_ad7_checkbox reads back.
    ''' </summary>
    Private Sub CheckBox_LO_SEL_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_LO_SEL.CheckedChanged
        Call USB_AD5()
        ' CInt of True is -1 and of False is 0, and that value is passed as the pin level.
        Call Write_AD5_AD6_on_USB_READ(CInt(CheckBox_LO_SEL.Checked))
    End Sub

    Private Sub CheckBox_LO_2_EN_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_LO_2_EN.CheckedChanged
        Call USB_AD6()
        Call Write_AD5_AD6_on_USB_READ(CInt(CheckBox_LO_2_EN.Checked))
    End Sub

    ''' <summary>
    ''' Several products share one chip ID, so the product dialog offers those whose CHIP_ID list
    ''' holds the ID read from the chip, and the user chooses. The full lists are restored after.
    ''' </summary>
    Private Sub Select_CHIP_ID_Button_Click(sender As Object, e As EventArgs) Handles Select_CHIP_ID_Button.Click
        Call Read_CHIP_ID(CHIP_ID_FROM_HW)
        POPULATE_PROD_ID_COMBO_BOX_BY_CHIP_ID(Select_PROD_ID_Form.Select_PROD_ID_ComboBox)
        ' The three category lists are emptied so that, during selection, the dialog offers only
        ' the list filtered by chip ID.
        Select_PROD_ID_Form.ComboBox_SELECT_PLL_VCO.Items.Clear()
        Select_PROD_ID_Form.ComboBox_SELECT_STAND_ALONE_PLL.Items.Clear()
        Select_PROD_ID_Form.ComboBox_SELECT_RF.Items.Clear()
        Call PROD_ID_Initializations()
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.Select_PROD_ID_ComboBox, PROD_CLASS_ENG)
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.ComboBox_SELECT_PLL_VCO, PROD_CLASS_PLLVCO)
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.ComboBox_SELECT_STAND_ALONE_PLL, PROD_CLASS_PLL)
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.ComboBox_SELECT_RF, PROD_CLASS_RF)
    End Sub

#Region "TALDAVEX6856 RF output"
    ''' <summary>
    ''' The RF output divider of the TALDAVEX6856LP4LE is the low six bits of register 22, below
    ''' the booster bits. Other parts have none.
    ''' </summary>
    Private Sub get_rf_divider_ratio_from_reg_and_populate_TextBox_rf_output_divider()
        Dim reg22 As Long
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE"
                Call ReadRegister(22, reg22, "get RF output divider")
                ' The bit slice gives 0 to 63. Other parts leave the box unchanged.
                TextBox_rf_output_divider.Text = CStr(Get_Bit_Slice(reg22, 5, 0))
        End Select
    End Sub

    Private Sub get_rf_prescaler_ratio_from_reg_and_populate_TextBox_vco_prescaler_e9301()
        Dim ps_divider As Double
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE"
                Call Mod_REGSET_BELNODEX.get_vco_to_ps_divider(ps_divider)
                TextBox_vco_prescaler_e9301.Text = CStr(ps_divider)
        End Select
    End Sub

    Private Sub get_rf_output_power_control_from_Reg_and_Populate_ComboBox_Mixer_Power()
        Dim gain_bits As Long
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE"
                Call Mod_REGSET_E9301.get_mixer_buffer_gain(gain_bits)
                ' The gain bits are used directly as the combo index, so the item order must match
                ' the bit codes.
                ComboBox_Mixer_Power.SelectedIndex = gain_bits
        End Select
    End Sub

    ''' <summary>
    ''' Writes the typed RF output divider with the power and boost settings shown, then refreshes
    ''' the output frequency, which is divided by it.
    ''' </summary>
    Private Sub Button_set_rf_output_divider_Click(sender As Object, e As EventArgs) Handles Button_set_rf_output_divider.Click
        Dim rf_divider As Long
        ' The 1 to 63 range fits the six-bit field. An invalid entry writes nothing and skips the
        ' refresh.
        If GetLong_from_TxtBox(rf_divider, False, TextBox_rf_output_divider, 1, 63, False) Then
            Call Mod_REGSET_BELNODEX.set_vco_to_out_divider(rf_divider, CheckBox_div_boost, ComboBox_rf_pow_boos, ComboBox_Mixer_Power)
            Call Get_synth_freq_from_reg_and_update_form()
        End If
    End Sub
#End Region

#Region "Windows opened from the main window"
    Private Sub Button_TALDAVEX70x_Synth_Diagram_Click(sender As Object, e As EventArgs) Handles Button_TALDAVEX70x_Synth_Diagram.Click
        Call Open_Block_Diagram()
    End Sub

    Private Sub Button_Frequency_Hop_Click(sender As Object, e As EventArgs) Handles Button_Frequency_Hop.Click
        Form_Frequency_Hop.Show()
        Form_Frequency_Hop.BringToFront()
    End Sub

    Private Sub Button_Ramp_GUI_Click(sender As Object, e As EventArgs) Handles Button_Ramp_GUI.Click
        Form_Ramp_Main.Show()
        Form_Ramp_Main.BringToFront()
    End Sub

    Private Sub Button_vco_gui_Click(sender As Object, e As EventArgs) Handles Button_vco_gui.Click
        McmVcoSpiGui.Show()
        McmVcoSpiGui.BringToFront()
        ' The register box in the VCO SPI window is set to 5 each time the window is opened from
        ' here.
        McmVcoSpiGui.txtSynthReg.Text = 5
    End Sub

    Private Sub Button_Revision_History_Click(sender As Object, e As EventArgs) Handles Button_Revision_History.Click, AboutBelnoDexesizerInterfaceToolStripMenuItem.Click
        Frm_TALDAVEX_Syth_Ver.Show()
        Frm_TALDAVEX_Syth_Ver.BringToFront()
    End Sub
#End Region

#Region "Register files"
    Private Sub Button_LoadRegFile_Click(sender As Object, e As EventArgs) Handles Button_LoadRegFile.Click
        Call ReadRegsFromFile()
    End Sub

    Private Sub Button_SaveRegFile_Click(sender As Object, e As EventArgs) Handles Button_SaveRegFile.Click
        Dim Select_File As New SaveFileDialog

        Select_File.Filter = "txt|*.txt"
        Select_File.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so nothing is written.
        If Select_File.FileName = "" Then Exit Sub
        ' The history is written in register-file format as ASCII, and any existing file is
        ' overwritten.
        My.Computer.FileSystem.WriteAllText(Select_File.FileName, _
         Generic_RW_Regs.Get_RW_Regs_History_RegFileFormat, False, System.Text.Encoding.ASCII)
    End Sub

    ''' <summary>
    ''' The Load button blinks until a register file is loaded.
    ''' </summary>
    Private Sub Timer_BLink_LoadRegFile_Tick(sender As Object, e As EventArgs) Handles Timer_BLink_LoadRegFile.Tick
        ' Each tick alternates black and red until a file is loaded. After that the text is forced
        ' to black and the timer stops on the same tick.
        If GLB_REG_FILE_LOADED Or Button_LoadRegFile.ForeColor = Color.Red Then
            Button_LoadRegFile.ForeColor = Color.Black
        Else
            Button_LoadRegFile.ForeColor = Color.Red
        End If
        Timer_BLink_LoadRegFile.Enabled = Not GLB_REG_FILE_LOADED
    End Sub
#End Region
End Class
