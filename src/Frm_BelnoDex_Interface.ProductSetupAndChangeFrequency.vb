' Provides the main evaluation form's logic for product start-up, loading register files, and
' retuning the synthesizer. Initialize_Product_info sets the chip info, fills the product combo
' boxes, reads the crystal and reference-divider text boxes, and leaves FRAC/INTG mode undecided.
' ReadRegsFromFile refreshes the form from the loaded registers. A frequency change runs
' cmd_change_freq_Click, then change_vco_freq, which either runs the exact-frequency calculations
' or calls Set_VCO_Freq_and_Update_Form. It then rewrites register 9 for the chosen mode and,
' optionally, for VCO bin selection. All methods share CURRENT_CHIP_INFO, globals such as
' REF_DIVRATIO, COMP_freq and EXACT_FREQ_ON, and the form's controls.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.File



Partial Public Class Frm_BelnoDex_Interface
    Inherits System.Windows.Forms.Form

#Region "********** Windows Form Designer generated code **********"

#End Region

#Region " TALDAVEX833"

    ''' <summary>
    ''' Copies the values Get_Bit returns for bits 5 and 6 of port_a into the LO_SEL and LO_2_EN
    ''' check boxes; result is never changed, so the function returns False whatever the input.
    ''' </summary>
    Private Function set_ad4_ad7_checkbox(ByVal port_a As Byte) As Boolean
        'set the property
        Dim result As Boolean
        result = False

        CheckBox_LO_SEL.Checked = Get_Bit(port_a, 5)
        CheckBox_LO_2_EN.Checked = Get_Bit(port_a, 6)
        Return result
    End Function
#End Region

#Region "TALDAVEX833 GUI CONTROLS Setup"
    ''' <summary>
    ''' Each control's Visible property is set from its matching parameter; the four optional
    ''' controls default to False, so a caller that omits them hides them.
    ''' </summary>
    Private Sub main_gui_controls_setup( _
        ByVal ChkBox_auto_BW_state As Boolean, _
        ByVal ChkBox_div_boost_state As Boolean, _
        ByVal CombBox_rf_pow_boos_state As Boolean, _
        ByVal Lbl_rf_pow_boosr_state As Boolean, _
        ByVal CombBox_Mixer_Power_state As Boolean, _
        ByVal Lbl_Mixer_Power_state As Boolean, _
        ByVal Btn_vco_gui_state As Boolean, _
        ByVal ChkBox_main_exact_freq_state As Boolean, _
          Optional ByVal Label_vco_prescaler_E9301_state As Boolean = False, _
          Optional ByVal GroupBox_LPF_LUT_state As Boolean = False, _
          Optional ByVal GroupBox_Ext_Enable_Pins_state As Boolean = False, _
          Optional ByVal TextBox_vco_prescaler_e9301_state As Boolean = False)

        'vco formcheckbox
        CheckBox_auto_BW.Visible = ChkBox_auto_BW_state
        CheckBox_div_boost.Visible = ChkBox_div_boost_state

        ComboBox_rf_pow_boos.Visible = CombBox_rf_pow_boos_state
        Label_rf_pow_boosr.Visible = Lbl_rf_pow_boosr_state

        ComboBox_Mixer_Power.Visible = CombBox_Mixer_Power_state
        Label_Mixer_Power.Visible = Lbl_Mixer_Power_state

        Button_vco_gui.Visible = Btn_vco_gui_state
        CheckBox_main_exact_freq.Visible = ChkBox_main_exact_freq_state

        Label_vco_prescaler_E9301.Visible = Label_vco_prescaler_E9301_state
        GroupBox_LPF_LUT.Visible = GroupBox_LPF_LUT_state
        GroupBox_Ext_Enable_Pins.Visible = GroupBox_Ext_Enable_Pins_state
        TextBox_vco_prescaler_e9301.Visible = TextBox_vco_prescaler_e9301_state
    End Sub
#End Region

#Region "PROD_ID_AND_REGSET"

    Public Sub Initialize_Product_info()

        ' Chip info is set up and the four combo boxes are filled by product class before the
        ' product-specific initialization runs.
        CHIP_INFO_STRUCTURE_INIT()
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.Select_PROD_ID_ComboBox, PROD_CLASS_ENG)
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.ComboBox_SELECT_PLL_VCO, PROD_CLASS_PLLVCO)
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.ComboBox_SELECT_STAND_ALONE_PLL, PROD_CLASS_PLL)
        POPULATE_PROD_ID_COMBO_BOX(Select_PROD_ID_Form.ComboBox_SELECT_RF, PROD_CLASS_RF)

        PROD_ID_Initializations()

        radio_divmode_auto.Checked = True
        radio_divmode_override.Checked = False


        ' The crystal frequency and reference divider are read from their text boxes into globals
        ' before the comparison frequency is calculated and shown.
        GetDouble_from_TxtBox(XTAL_freq, txt_Xtal_Freq, 0, 0, False)
        GetLong_from_TxtBox(REF_DIVRATIO, False, txt_Reference_Divider, 0, 0, False)

        Calculate_COMP_freq_and_Update_Form()

        Get_Rint_from_Reg_and_Update_Form()

        ' Indeterminate means neither mode is chosen; Set_VCO_Freq_and_Update_Form refuses to
        ' program a frequency until the user picks FRAC or INTG.
        CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Indeterminate

        Mod_REGSET_BELNODEX.set_lockdet_en(True)
    End Sub
#End Region


#Region "Read_Register_File"
    Public Sub ReadRegsFromFile()

        ' After the file is loaded, the form fields below are refreshed from the new register
        ' contents in order: frac mode, synthesizer frequency, lock state, then the comparison
        ' frequency.
        Read_Register_File(TextBox1, REG_FILE_REVISION)

        Select Case CURRENT_CHIP_INFO.REGSET
            Case 6
                set_AD_Port()
        End Select

        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, 2, "")

        Get_Frac_Mode_from_Regs_and_update_form()
        Get_synth_freq_from_reg_and_update_form()

        Check_Lock_and_Update_Form()

        ' Relies on the implicit text-to-number conversion allowed by Option Strict Off;
        ' non-numeric text in the box raises a conversion exception here.
        REF_DIVRATIO = txt_Reference_Divider.Text

        Calculate_COMP_freq_and_Update_Form()

        'update the main gui form from the register file
        If CheckBox_auto_update.Checked Then
            frm_BelnoDex_Activate()
        End If

        ' Only the four listed products refresh the VCO SPI window, and 6856 hides its VCO mode
        ' box; any other product does nothing here.
        Select Case CURRENT_CHIP_INFO.PROD_ID

            Case "TALDAVEX832LP6GE"
                McmVcoSpiGui.update_vco_gui()

            Case "TALDAVEX832ALP6GE"
                McmVcoSpiGui.update_vco_gui()

            Case "TALDAVEX1033LP6GE"
                McmVcoSpiGui.update_vco_gui()

            Case "TALDAVEX1035LP6GE"
                McmVcoSpiGui.update_vco_gui()

            Case "TALDAVEX6856LP4LE"
                TextBox_VCO_Mode.Visible = False

        End Select
    End Sub
#End Region

#Region "TALDAVEX833_TEST_PT_CLASS_SELECT"

    Private Sub set_AD_Port()
        Dim io_reg As ULong
        Dim ad4 As Long = 0
        Dim ad7 As Long = 0

        ' Only this one product is handled; for every other product the check boxes keep their
        ' current state.
        If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1190LP6GE" Then
            '                      AD7      AD6    AD5    AD4    AD3     AD2     AD1(LSB)  AD0
            'LSB Port A:          PD_PORT   TX_EN  MCS8  MCS4  MCS2   MCS1    LO_SEL    LO_2_EN
            ReadRegister(20, io_reg)
            ' Bit 1 of register 20 drives the LO_SEL box and bit 2 drives the LO_2_EN box.
            ad4 = Get_Bit(io_reg, 1)
            ad7 = Get_Bit(io_reg, 2)

            ' Both bits clear means both boxes checked and both set means both unchecked. Mixed
            ' states follow the same rule per bit (a clear bit checks its box).
            If (ad4 = 0 And ad7 = 0) Then                   ' Lo Sel : Int   : Lo Sel Ext : LO_2_EN : LO_2
                CheckBox_LO_SEL.Checked = True             '    LO       : VCO_OUT2: LO_SEL    : 1       : VCO_OUT1(Int)
                CheckBox_LO_2_EN.Checked = True            '    0        : VCO_OUT2: RF2       : 0       : 0
                Exit Sub                                   '    0        : 0       : VCO_OUT1  : 0       : 0
            ElseIf ad4 <> 0 And ad7 <> 0 Then
                CheckBox_LO_SEL.Checked = False
                CheckBox_LO_2_EN.Checked = False
                Exit Sub
            Else
                ' Example: ad4 = 1 and ad7 = 0 leaves LO_SEL unchecked and checks LO_2_EN.
                CheckBox_LO_SEL.Checked = (ad4 = 0)
                CheckBox_LO_2_EN.Checked = (ad7 = 0)
            End If
        End If

    End Sub
#End Region

#Region "Change_vco_freq_button"

    Private Sub Set_VCO_Freq_and_Update_Form()
        Dim intg, frac As Long
        Dim vco_freq, freq_err As Double
        Dim use_text_box_failure As Boolean
        Dim frac_mode As Boolean
        Dim dblmax As Double
        Dim temp_raw As Long
        'set the maximum VCO frequency
        Select Case CURRENT_CHIP_INFO.PROD_ID
            ' dblmax only matters for the 833/834 halving check below; a product not listed leaves
            ' it at 0.
            Case "TALDAVEX830LP6GE"
                dblmax = 3000#
            Case "TALDAVEX832LP6GE"
                dblmax = 3000#
            Case "TALDAVEX832ALP6GE"
                dblmax = 3000#
            Case "TALDAVEX1033LP6GE"
                dblmax = 3000#
            Case "TALDAVEX1035LP6GE"
                dblmax = 3000#
            Case "TALDAVEX1032LP6GE"
                dblmax = 3000#
            Case "TALDAVEX1034LP6GE"
                dblmax = 3000#
            Case "TALDAVEX833LP6GE"
                dblmax = 3000#
            Case "TALDAVEX6183LP5HE"
                dblmax = 3000#
            Case "TALDAVEX835LP6GE"
                dblmax = 4000#
            Case "TALDAVEX6344ALP6GE"
                dblmax = 4000#
            Case "TALDAVEX1190LP6GE"
                dblmax = 4000#
            Case "TALDAVEX1197LP7FE"
                dblmax = 4000#
            Case "TALDAVEX829LP6GE"
                dblmax = 4200#
            Case "TALDAVEX834LP6GE"
                dblmax = 4200#
        End Select


        'get fdiv minumial ratio from REF in MHz and Freq in GHz
        If CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
            ' With no mode chosen, no divider registers are written, but the main form and diagram
            ' are still refreshed at the end.
            Call MsgBox("Please select FRAC or INTG mode.", MsgBoxStyle.OkOnly, "Contoso Evaluation Software")
            Call ReadWriteRegister_Comment("Ambiguous FRAC/INTG setting")
        Else
            frac_mode = CheckBox_Frac_Mode.Checked
            If frac_mode Then
                Set_Frac_Mode()
            Else
                Set_Intg_Mode()
            End If

            ' The R divider value that Get_Rint_from_Reg_and_Update_Form leaves in temp_raw is
            ' written back through set_RdivAndUseOrNot before the dividers are calculated.
            Get_Rint_from_Reg_and_Update_Form(temp_raw)
            Mod_REGSET_BELNODEX.set_RdivAndUseOrNot(temp_raw)

            use_text_box_failure = GetDouble_from_TxtBox(vco_freq, txt_VCO_Frequency)
            ' The divider registers are only programmed when GetDouble_from_TxtBox returns True.
            If use_text_box_failure Then

                ' For 833 and 834, a request above dblmax is halved and set_vco_to_SE(False) is
                ' called, otherwise set_vco_to_SE(True); e.g. 6000 MHz on an 834 (limit 4200)
                ' programs 3000 MHz.
                If (CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX833LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX834LP6GE") And vco_freq > dblmax Then
                    vco_freq = vco_freq / 2.0#
                    set_vco_to_SE(False)
                ElseIf CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX833LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX834LP6GE" Then
                    set_vco_to_SE(True)
                End If

                ' Fills intg, frac and freq_err from the requested frequency and the chosen mode.
                Calculate_fdiv_idiv(vco_freq, frac_mode, frac, intg, freq_err, 0, 0, 0)

                If frac_mode Then
                    Mod_REGSET_BELNODEX.set_intg_register(intg)
                    Mod_REGSET_BELNODEX.set_frac_register(frac)

                    'check value of idiv in frac mode ratio for loss of signal
                    If intg < CURRENT_CHIP_INFO.MIN_VCODIV_RATIO + 4 Then
                        MsgBox("Minimum N limit = " & CStr(CURRENT_CHIP_INFO.MIN_VCODIV_RATIO + 4))
                    End If
                Else
                    ' Integer mode clears the fractional register so no leftover fraction stays in
                    ' effect.
                    Mod_REGSET_BELNODEX.set_frac_register(0)
                    Mod_REGSET_BELNODEX.set_intg_register(intg)
                    If intg < CURRENT_CHIP_INFO.MIN_VCODIV_RATIO Then
                        MsgBox("Minimum N limit = " & CStr(CURRENT_CHIP_INFO.MIN_VCODIV_RATIO))
                    End If
                End If

                ' freq_err is in MHz and is scaled to the largest unit that keeps it at 1 or
                ' above; e.g. 0.0025 shows as 2.500 kHz and 0.0000004 as 0.400 Hz.
                If System.Math.Abs(freq_err) >= 1.0# Then
                    txt_vco_freq_err.Text = Format(freq_err, "0.000")
                    Label_Freq_Err.Text = "MHz"
                ElseIf System.Math.Abs(freq_err) >= 0.001 Then
                    txt_vco_freq_err.Text = Format(freq_err * 1000.0#, "0.000")
                    Label_Freq_Err.Text = "kHz"
                Else
                    txt_vco_freq_err.Text = Format(freq_err * 1000000.0#, "0.000")
                    Label_Freq_Err.Text = "Hz"
                End If
            End If
        End If

        'update the synthesizer freq and the VCO control voltage
        Update_Main_Form_from_Regs()

        'update the diagram
        Form_TALDAVEX702_no_ext_prescaler_block_diagram.Update_Form()
    End Sub

    Private Sub cmd_change_freq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_change_freq.Click
        Dim vco_freq As Double
        Dim use_text_box_failure As Boolean

        ' The returned flag is ignored; only a positive frequency lets the change go ahead.
        use_text_box_failure = GetDouble_from_TxtBox(vco_freq, txt_VCO_Frequency)

        If vco_freq > 0 Then
            Select Case CURRENT_CHIP_INFO.PROD_ID
                Case "TALDAVEX1033LP6GE"
                    radio_divmode_override.Checked = False
                    radio_divmode_auto.Checked = True
                Case "TALDAVEX1035LP6GE"
                    radio_divmode_override.Checked = False
                    radio_divmode_auto.Checked = True
            End Select
            change_vco_freq()
        End If

    End Sub


    ''' <summary>
    ''' Logs begin and end markers around the change, computes the output divider first, then sets
    ''' the frequency, then rewrites register 9 bits 21-22 for the mode and, if auto BW is checked,
    ''' the VCO bin fields.
    ''' </summary>
    Public Sub change_vco_freq()
        Dim vco_freq, temp As Double
        Dim int As Double
        Dim int_reg As Long
        Dim int_reg_change As Long
        Dim vco_bin_sel_low As Long
        Dim vco_bin_sel_high As Long
        Dim vco_bin_sel_reg As Long
        Dim temp_long As Long
        Dim use_text_box_failure As Boolean

        temp_long = 0
        int_reg = 0
        int_reg_change = 0

        '-------------------------------------------------
        ReadWriteRegister_Comment("VCO freq button pressed - BEGIN --------------")
        vco_bin_sel_low = 0
        vco_bin_sel_high = 0

        vco_to_output_div_calcAndWrite()

        ' The three exact-frequency flags are checked independently, so more than one calculation
        ' can run; this branch never calls Set_VCO_Freq_and_Update_Form.
        If CheckBox_main_exact_freq.Checked = True Then
            If Exact_Freq_Manual_Mode = True Then
                Calculate_exact_freq_manual_mode()
            End If
            If Exact_Freq_Ch_Spacing_Mode = True Then
                Calculate_Exact_Frequency()
            End If
            If Exact_Freq_Abs_Freq_Mode = True Then
                Calculate_exact_freq_abs_freq_mode()
            End If
            EXACT_FREQ_ON = 1
            'set form
            Check_Lock_and_Update_Form()
        Else
            EXACT_FREQ_ON = 0
            CheckBox_main_exact_freq.Checked = False
            GroupBox_exact_freq.Visible = False

            'also need to exit exact frequency dialog box
            If (CURRENT_CHIP_INFO.REGSET = 4 Or CURRENT_CHIP_INFO.REGSET = 6) Then
                ' Register sets 4 and 6 clear register 12 when leaving exact-frequency mode.
                WriteRegister(12, 0) ' clear fdiv_ioffp
            End If

            Select Case CURRENT_CHIP_INFO.PROD_ID
                Case "TALDAVEX6856LP4LE"
                    ' CLng raises an exception on non-numeric text; a 0 is written to the chip
                    ' as-is, and only the global is then changed to 1 for later calculations.
                    REF_PRESCALER = CLng(TextBox_ref_prescaler.Text)
                    set_ref_prescaler(REF_PRESCALER)
                    If REF_PRESCALER = 0 Then REF_PRESCALER = 1 '0 and 1 both result in divide by 1!

                Case Else
                    REF_DIVRATIO = txt_Reference_Divider.Text
                    Mod_REGSET_BELNODEX.set_RdivAndUseOrNot(REF_DIVRATIO)
            End Select

            'add ref divider and update comparison freq
            Calculate_COMP_freq_and_Update_Form()

            Set_VCO_Freq_and_Update_Form()
        End If

        If CheckBox_Frac_Mode.Checked Then
            ' For these five products in frac mode, bits 21 and 22 are first cleared and written,
            ' then after Sleep(1) bit 21 alone is set and written again, giving a toggle of bit
            ' 21.
            If (CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX6183LP5HE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Or _
                CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1033LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1035LP6GE") Then
                ReadRegister(9, int_reg)
                int_reg_change = int_reg
                clr_bit(int_reg, 21)
                clr_bit(int_reg, 22)
                WriteRegister(9, int_reg)
                Sleep(1)
                set_bit(int_reg_change, 21)
                clr_bit(int_reg_change, 22)
                WriteRegister(9, int_reg_change)
            End If
        Else
            ' In integer mode, bits 21 and 22 are cleared for every product with a single write;
            ' int_reg_change is not used here.
            ReadRegister(9, int_reg) 'in intg mode set in TALDAVEX833 to 0x011
            int_reg_change = int_reg
            clr_bit(int_reg, 21)
            clr_bit(int_reg, 22)
            WriteRegister(9, int_reg)
        End If

        'automatically set the VCO bin selection
        If CheckBox_auto_BW.Checked = True Then
            vco_bin_sel_reg = 0
            ' Bin selection uses the frequency shown from the registers, not the requested one.
            use_text_box_failure = GetDouble_from_TxtBox(vco_freq, TextBox_VCO_freq_from_REG)
            ' A zero frequency stops here, before the END marker is logged.
            If vco_freq = 0 Then
                Call MsgBox("Error in specifying the VCO frequency parameters.  Please check input parameters and try again.", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX830LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX833LP6GE" Or _
               CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1032LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1034LP6GE" Then
                ' Linear tune-voltage estimate per product family; e.g. 3000 MHz gives 0.74 + 1.8
                ' = 2.54 here, and a product matching no branch leaves temp at 0.
                temp = 0.0004933333333333334 * (vco_freq - 1500.0#) + 1.8
            ElseIf CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX829LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX834LP6GE" Then
                temp = 0.0002642857142857143 * (vco_freq - 2800.0#) + 1.8
            ElseIf CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1033LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX1035LP6GE" _
                Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832LP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Then
                ' Example: 3000 MHz gives 1.2 + 1.1 = 2.3; from 3300 MHz upward the clamp below
                ' holds temp at 2.54.
                temp = 0.0007999999999999998 * (vco_freq - 1500) + 1.1
                If (temp > 2.54) Then
                    temp = 2.54 'difference of 40mV at min voltage
                End If
            End If

            ' Example: temp 1.81 gives 90.5, floored to 90; the 7-bit value is capped at 127 and
            ' placed in both bits 0-6 and bits 7-13.
            vco_bin_sel_low = System.Math.Floor(temp / 0.02) ' divided by loq pass bin control voltage steps
            If vco_bin_sel_low > 127 Then
                vco_bin_sel_low = 127
            End If
            vco_bin_sel_reg = vco_bin_sel_reg Or (vco_bin_sel_low << 0)
            vco_bin_sel_reg = vco_bin_sel_reg Or (vco_bin_sel_low << 7)

            use_text_box_failure = GetDouble_from_TxtBox(int, TextBox_synth_freq_from_REG)
            ' The value in TextBox_synth_freq_from_REG feeds this formula; e.g. int = 2000,
            ' COMP_freq = 10 and temp = 2 give (2e-9 + 2e-9) * 1e7 * 2 / 0.005, about 16. The
            ' result is capped at 127 and placed in bits 14-20.
            vco_bin_sel_high = System.Math.Floor(((2.0# * 10 ^ -9) + (1.0# / (int * 10 ^ 6)) * 4) * COMP_freq * (10 ^ 6) * temp / (0.005))
            If vco_bin_sel_high > 127 Then
                vco_bin_sel_high = 127
            End If
            vco_bin_sel_reg = vco_bin_sel_reg Or (vco_bin_sel_high << 14)

            'preserve bits 21 to 23 of pfd_cp_lpf_vco_bin
            ReadRegister(9, temp_long)
            ' Bits 21-23 are copied from the current register 9, so the mode bits written above
            ' survive the bin-selection write.
            If (Get_Bit_Slice(temp_long, 21, 21)) Then
                vco_bin_sel_reg = vco_bin_sel_reg Or (1 << 21)
            End If
            If (Get_Bit_Slice(temp_long, 22, 22)) Then
                vco_bin_sel_reg = vco_bin_sel_reg Or (1 << 22)
            End If
            If (Get_Bit_Slice(temp_long, 23, 23)) Then
                vco_bin_sel_reg = vco_bin_sel_reg Or (1 << 23)
            End If

            WriteRegister(9, vco_bin_sel_reg)
        End If

        ReadWriteRegister_Comment("VCO freq button pressed - END ----------------")

    End Sub


#End Region


End Class
