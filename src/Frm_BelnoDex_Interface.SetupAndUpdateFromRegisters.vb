Option Strict Off
Option Explicit On
Partial Public Class Frm_BelnoDex_Interface
	Inherits System.Windows.Forms.Form

	Private Sub Get_synth_freq_from_reg_and_update_form()
		'read the integer register and fractional registers from registers and calculate the
		' frequency of synthesizer

		'get integer and fractional and output divider register from register file and determine
		'output frequency

		Dim RINT As Long
		Dim INTG As Long
		Dim FRAC As Long
		Dim vco_freq_calc As Double
		Dim synth_freq_calc As Double
		Dim RF_FREQ_CHANNELS As Double
		Dim ps_bypass_div_value As Double
		Dim vco_to_out_divider As Double
		Dim vco_to_ps_divider As Double
		Dim ref_freq As Double
		'get integer , frac and rint value
		Get_Rint_from_Reg_and_Update_Form(RINT)
		Mod_REGSET_BELNODEX.get_frac_register(FRAC)
		Mod_REGSET_BELNODEX.get_intg_register(INTG)

		' A RINT of zero or less would make the reference division meaningless, so all three
		' frequency boxes show 0 instead.
		If (RINT > 0) Then

			' The reference frequency is XTAL_freq / RINT. TALDAVEX6856LP4LE also divides by
			' REF_PRESCALER, read just before use. Example: 50 / 2 = 25, then / 2 = 12.5.
			Select Case CURRENT_CHIP_INFO.PROD_ID

				Case "TALDAVEX6856LP4LE"
					Mod_REGSET_BELNODEX.get_Ref_Prescaler(REF_PRESCALER)
					ref_freq = XTAL_freq / RINT / REF_PRESCALER

				Case Else
					ref_freq = XTAL_freq / RINT
			End Select


			' In override mode the dividers come from what the user typed. A box that does not
			' hold a number gives a divider of 0.
			If radio_divmode_override.Checked = True Then

				radio_divmode_auto.Checked = False
				txt_vco_to_ps_divider.Enabled = True
				txt_vco_to_out_divider.Enabled = True

				Double.TryParse(txt_vco_to_out_divider.Text, vco_to_out_divider)
				Double.TryParse(txt_vco_to_ps_divider.Text, vco_to_ps_divider)
			Else
				' In auto mode the dividers are computed and written back, so the disabled boxes
				' show the values in use.
				radio_divmode_auto.Checked = True
				txt_vco_to_ps_divider.Enabled = False
				txt_vco_to_out_divider.Enabled = False
				vco_to_out_divider = get_vco_to_out_divider()
				vco_to_ps_divider = Mod_ServiceRoutines.get_vco_to_ps_divider()

				'load back the calculated values 
				txt_vco_to_ps_divider.Text = CStr(vco_to_ps_divider)
				txt_vco_to_out_divider.Text = CStr(vco_to_out_divider)

			End If

			Calculate_vco_synth_output_freq(FRAC, INTG, CheckBox_Frac_Mode.Checked, vco_freq_calc, synth_freq_calc, RF_FREQ_CHANNELS, ref_freq, vco_to_ps_divider, vco_to_out_divider)

			TextBox_synth_freq_from_REG.Text = CStr(synth_freq_calc)

			TextBox_VCO_freq_from_REG.Text = CStr(vco_freq_calc)



			'calculate the out synthesizer frequency
			Select Case CURRENT_CHIP_INFO.PROD_ID
				Case "TALDAVEX834LP6GE"

					If Not SINGLE_ENDED_WIDE_BAND Then
						RF_FREQ_CHANNELS = RF_FREQ_CHANNELS
					End If

				' For this part the output is the result divided by the value in
				' TextBox_rf_output_divider, e.g. 4000 / 2 = 2000.
				Case "TALDAVEX6856LP4LE"
					ps_bypass_div_value = 0
					Call GetDouble_from_TxtBox(ps_bypass_div_value, TextBox_rf_output_divider, 0, 0, False)
					RF_FREQ_CHANNELS = RF_FREQ_CHANNELS / ps_bypass_div_value

			End Select
			TextBox_OUT_freq_from_REG.Text = CStr(RF_FREQ_CHANNELS)
		Else

			TextBox_synth_freq_from_REG.Text = CStr(0)
			TextBox_VCO_freq_from_REG.Text = CStr(0)
			TextBox_OUT_freq_from_REG.Text = CStr(0)
		End If

		'check exact freq mode
		'channels_per_band stores the values of the registered value indicating it's on

		If (Channels_per_bnd > 0 And EXACT_FREQ_ON = 1) Then

			GroupBox_exact_freq.Visible = True
			TextBox_f_gcd.Visible = True
			TextBox_reg_12.Visible = True

			TextBox_reg_12.Text = CStr(Channels_per_bnd)
			TextBox_f_pd.Text = CStr(COMP_freq)
			' The exact-frequency step is COMP_freq / Channels_per_bnd, e.g. 50 / 5 = 10.
			TextBox_f_gcd.Text = CStr(COMP_freq / Channels_per_bnd)
			' The step is scaled by the two dividers, e.g. 10 * 2 / 4 = 5.
			txt_Freq_Step.Text = CStr(CDbl((TextBox_f_gcd.Text)) * vco_to_ps_divider / vco_to_out_divider)
		Else
			' Otherwise the group's visibility follows the mode read from the chip. A zero mode
			' also clears the main exact-frequency check box.
			Dim exact_mode As Long = 0
			Mod_REGSET_BELNODEX.get_exact_freq_mode(exact_mode)

			If exact_mode <> 0 Then
				GroupBox_exact_freq.Visible = True
			Else
				CheckBox_main_exact_freq.Checked = False
				GroupBox_exact_freq.Visible = False
			End If
		End If
	End Sub

	''' <summary>
	''' LOAD_REG_FILE is True only while the message box is open. The coral highlight is also
	''' removed once it is dismissed. The form is then returned to automatic divider mode.
	''' </summary>
	Private Sub Error_message_for_VCO_prescaler_freq_outofrange(ByVal lowlimit As Double, ByVal highlimit As Double)
		LOAD_REG_FILE = True
		TextBox_synth_freq_from_REG.BackColor = System.Drawing.Color.Coral
		TextBox_VCO_freq_from_REG.BackColor = System.Drawing.Color.Coral
		MsgBox("Desired Output frequency must be within VCO frequency of " & lowlimit & " MHz to " & highlimit & " MHz")
		LOAD_REG_FILE = False
		TextBox_synth_freq_from_REG.BackColor = System.Drawing.Color.White
		TextBox_VCO_freq_from_REG.BackColor = System.Drawing.Color.White

		radio_divmode_auto.Checked = True
	End Sub

	''' <summary>
	''' Frac mode is read first because the frequency calculation below takes
	''' CheckBox_Frac_Mode.Checked as an input.
	''' </summary>
	Public Sub Update_Main_Form_from_Regs()
		Dim e9301_ch_cntl_reg As Long = 0

		Call Get_Frac_Mode_from_Regs_and_update_form()

		Call Get_synth_freq_from_reg_and_update_form()

		If CheckBox_main_exact_freq.Checked = True And EXACT_FREQ_ON = 1 Then
			correct_exact_Freq_display_boxes()
		Else

			CheckBox_main_exact_freq.Checked = False
			GroupBox_exact_freq.Visible = False

			' With exact frequency off, the channel control register is read and written back with
			' the same value. That is register 13 for REGSET 5 and register 12 for every other
			' set.
			Select Case CURRENT_CHIP_INFO.REGSET

				Case 5
					Call ReadRegister(13, e9301_ch_cntl_reg, "")
					Call WriteRegister(13, e9301_ch_cntl_reg, "")

				Case Else

					Call ReadRegister(12, e9301_ch_cntl_reg, "")
					Call WriteRegister(12, e9301_ch_cntl_reg, "")

			End Select

		End If

		' Lock status is checked last, after the form reflects the registers.
		Call Check_Lock_and_Update_Form()

	End Sub

	Public Sub Frm_BelnoDex_Interface_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		'this subroutine will block writes while after activate and read from registers when going the active
		'option is added here to keep writes blocked
		frm_BelnoDex_Activate()
	End Sub

	Public Sub frm_BelnoDex_Activate()

		Dim store_last As Boolean = DISABLE_RW_REGS_HISTORY

		If Disable_Hist_When_Switch_Windows = True Then
			DISABLE_RW_REGS_HISTORY = True
		End If

		' The form is refreshed from the registers only while EXACT_FREQ_INITIATED is False.
		If EXACT_FREQ_INITIATED = False Then
			EXACT_FREQ_INITIATED = False
			Call Update_Main_Form_from_Regs()
		End If
		' These three refreshes run on every activation, whatever the flag above.
		Call update_ComboBox_Mixer_Power()
		Call get_rf_divider_ratio_from_reg_and_populate_TextBox_rf_output_divider()
		Call get_rf_prescaler_ratio_from_reg_and_populate_TextBox_vco_prescaler_e9301()

		DISABLE_RW_REGS_HISTORY = store_last

	End Sub

	Private Sub update_ComboBox_Mixer_Power()


		Select Case CURRENT_CHIP_INFO.PROD_ID

			Case "TALDAVEX6856LP4LE"
				Call get_rf_output_power_control_from_Reg_and_Populate_ComboBox_Mixer_Power()
		End Select
	End Sub

	Private Sub update_exact_frequency()
		Call Get_Exact_Mode_from_Regs_and_update_form()
	End Sub

	Private Sub Configure_Rst_Button()
		' A CHIP_EN_RSTB_PIN of 2 means the pin acts as a reset. Any other value labels it as chip
		' enable.
		If CURRENT_CHIP_INFO.CHIP_EN_RSTB_PIN = 2 Then
			GroupBox_HW_ChipEn_RstB_PIN.Text = "Reset Pin"
			RadioButton_ChipEn_RstB_Pin_1.Text = "HIGH - RUN"
			RadioButton_ChipEn_RstB_Pin_0.Text = "LOW - Reset"
		Else
			GroupBox_HW_ChipEn_RstB_PIN.Text = "ChipEN PIN"
			RadioButton_ChipEn_RstB_Pin_1.Text = "High - ENABLE"
			RadioButton_ChipEn_RstB_Pin_0.Text = "Low - DISABLE"
		End If

		' After relabelling, the pin is driven and the High button is selected.
		Call Set_ChipEn_RstB_Pin()
		RadioButton_ChipEn_RstB_Pin_1.Checked = True
		RadioButton_ChipEn_RstB_Pin_0.Checked = False
	End Sub


	Public Sub PROD_ID_Initializations()
		'this subroutines makes everything initialized and
		'configured based on PROD_ID
		Call My.Forms.Select_PROD_ID_Form.ShowDialog()

		Call GET_USER_CHIP_INFO(CURRENT_CHIP_INFO.PROD_ID, Main_ChipInfo_TextBox.Text)

		If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Then
			' TALDAVEX832ALP6GE uses the open USB mode. Every other part uses the TALDAVEX mode.
			RW_Regs_USB_V1p2.RW_Regs_Open_Mode_USB("")
		Else
			RW_Regs_USB_V1p2.RW_Regs_TALDAVEX_Mode_USB("")
		End If

		Call Read_CHIP_ID(CHIP_ID_FROM_HW)

		Configure_Rst_Button()


	End Sub

	Public Sub Initialize_Setup()
		Dim exact_mode_contents_set As Long = 0
		Dim putcontents As Byte = 0

		'initializes the main form with labes and makes the display controls available
		' based on an individual part number 

		CheckBox_auto_BW.Visible = True
		' These controls start visible. The per-part Select below hides them for parts that lack
		' them.
		CheckBox_div_boost.Visible = True
		ComboBox_rf_pow_boos.Visible = True
		Label_rf_pow_boosr.Visible = True
		CheckBox_auto_BW.Visible = True

		'vco_gui boost button must be enabled only after VCO_GUIwhen the part is 
		' called up

		Button_vco_gui.Visible = True
		TextBox_rf_output_divider.Visible = False
		Label_rf_output_divider.Visible = False

		Me.Text = "TALDAVEX PLL Evaluation Main GUI "


		Label_main_version.Text = "Version:  " + My.Application.Info.Version.ToString


		' If the board cannot be opened, the user either quits or continues with INTERFACE_NONE
		' set. In that case the serial number is cleared.
		If Generic_RW_Regs_Init() = False Then
			If MsgBox("Use software without evaluation board or USB connection?", MsgBoxStyle.YesNo, "Quaderex Evaluation Software") = MsgBoxResult.No Then
				End
			Else
				INTERFACE_NONE = True
			End If

		End If

		If INTERFACE_NONE = True Then
			SerNo_USB_SynthBoard = ""
			lbl_USB_SN.Text = "NO HW INTERFACE"
		Else
			lbl_USB_SN.Text = "USB S/N: " + SerNo_USB_SynthBoard
		End If

		Initialize_Product_info()


		' Each part passes its own pattern of twelve flags to main_gui_controls_setup. Parts
		' sharing a pattern get the same layout.
		Select Case CURRENT_CHIP_INFO.PROD_ID
			Case "TALDAVEX830LP6GE"
				main_gui_controls_setup(True, True, True, True, False, False, True, True, False, False, False, False)
				Exit Select

			Case "TALDAVEX829LP6GE"

				main_gui_controls_setup(True, True, True, True, False, False, True, True, False, False, False, False)
				Exit Select
			Case "TALDAVEX832LP6GE"
				main_gui_controls_setup(True, False, False, False, False, False, True, True, False, False, False, False)
				Exit Select
			Case "TALDAVEX832ALP6GE"
				main_gui_controls_setup(True, False, False, False, False, False, True, True, False, False, False, False)

				Exit Select
			Case "TALDAVEX833LP6GE"
				main_gui_controls_setup(True, True, True, True, False, False, True, True, False, False, False, False)


				Exit Select

			Case "TALDAVEX834LP6GE"
				main_gui_controls_setup(True, True, True, True, False, False, True, True, False, False, False, False)
				Exit Select


			Case "TALDAVEX1032LP6GE"

				main_gui_controls_setup(True, True, True, True, False, False, False, True, False, False, False, False)
				Exit Select

			Case "TALDAVEX1034LP6GE"

				main_gui_controls_setup(True, True, True, True, False, False, False, True, False, False, False, False)
				Exit Select

			Case "TALDAVEX835LP6GE"

				main_gui_controls_setup(True, True, True, True, False, False, False, True, False, False, False, False)
				Exit Select


			Case "TALDAVEX6344ALP6GE"

				main_gui_controls_setup(True, True, True, True, False, False, False, True, False, False, False, False)
				GroupBox_LPF_LUT.Visible = True
				Exit Select

			Case "TALDAVEX1190LP6GE"


				main_gui_controls_setup(True, True, True, True, False, False, False, True, False, False, False, False)
				GroupBox_Ext_Enable_Pins.Visible = True
				CheckBox_LO_2_EN.Visible = True
				CheckBox_LO_SEL.Visible = True

				CheckBox_LO_2_EN.Text = "IF1 Enable"
				CheckBox_LO_SEL.Text = "IF2 Enable"

				' Both AD5 and AD6 are selected in turn, and set_gpio_1190 is applied to each.
				Call USB_AD5() 'force ad5 set as default
				Call set_gpio_1190()

				Call USB_AD6() 'force ad6 set as default
				Call set_gpio_1190()

				Exit Select


			Case "TALDAVEX1197LP7FE"
				main_gui_controls_setup(True, False, False, False, False, False, True, True, False, False, False, False)
				GroupBox_Ext_Enable_Pins.Visible = True
				CheckBox_LO_2_EN.Visible = False
				CheckBox_LO_SEL.Visible = True
				CheckBox_LO_SEL.Text = "Mod Enable"

				GroupBox_LPF_LUT.Visible = True

			Case "TALDAVEX1033LP6GE"

				main_gui_controls_setup(True, False, False, False, False, False, True, True, False, False, False, False)
				Exit Select

			Case "TALDAVEX1035LP6GE"

				main_gui_controls_setup(True, False, False, False, False, False, True, True, False, False, False, False)
				Exit Select


			Case "TALDAVEX700LP4E", "TALDAVEX701LP6CE", "TALDAVEX702LP6CE"
				main_gui_controls_setup(False, False, False, False, False, False, False, False, False, False, False, False)

			Case "TALDAVEX703LP4CE", "TALDAVEX704LP4E", "TALDAVEX704RLP4E"

				main_gui_controls_setup(False, False, False, False, False, False, False, True, False, False, False, False)
				Exit Select

			Case "TALDAVEX764LP6C", "TALDAVEX765LP6C", "TALDAVEX767LP6CE", "TALDAVEX778LP6CE", "TALDAVEX783LP6C", "TALDAVEX807LP6C", "TALDAVEX820LP6CE", "TALDAVEX821LP6CE", "TALDAVEX822LP6CE", "TALDAVEX824LP6CE", "TALDAVEX826LP6CE", "TALDAVEX828LP6CE", "TALDAVEX831LP6CE", "TALDAVEX836LP6CE", "TALDAVEX837LP6CE", "TALDAVEX838LP6CE", "TALDAVEX839LP6CE", "TALDAVEX840LP6CE"

				main_gui_controls_setup(False, False, False, False, False, False, True, True, False, False, False, False)

			Case "TALDAVEX6183LP5HE"
				main_gui_controls_setup(True, True, True, True, False, False, False, True, False, False, False, False)
				GroupBox_Ext_Enable_Pins.Visible = True
				CheckBox_auto_BW.Visible = True

				' The pins are set only with USB plugged in. Write_AD5_AD6_on_USB_READ runs in
				' either case.
				If USB_INERFACE_UNPLUGED = False Then
					Call USB_AD5()
					Call LO_2_EN()
				End If


				Call Write_AD5_AD6_on_USB_READ(0)

				ComboBox_Mixer_Power.Visible = True
				Label_Mixer_Power.Visible = True

				Label_rf_pow_boosr.Text = "LO1 Power ctrl"
				Label_Mixer_Power.Text = "LO2 Power ctrl"
				CheckBox_div_boost.Text = "Divider Stage HiGain"

				'populate the combo boxes and checkboxes required 
				Call ReadRegister(22, exact_mode_contents_set, "")

				' Register 22 holds three settings: bit slices (7,6) for LO1 power, (9,8) for LO2
				' power and (10,10) for the divider high-gain flag.
				ComboBox_rf_pow_boos.SelectedIndex = CInt(Get_Bit_Slice(exact_mode_contents_set, 7, 6))
				ComboBox_Mixer_Power.SelectedIndex = CInt(Get_Bit_Slice(exact_mode_contents_set, 9, 8))
				CheckBox_div_boost.Checked = Get_Bit_Slice(exact_mode_contents_set, 10, 10)


				Exit Select


			' Parts not listed lose the boost, bandwidth, VCO GUI and enable-pin controls made
			' visible above.
			Case Else ' everything else

				CheckBox_auto_BW.Visible = False
				CheckBox_div_boost.Visible = False
				ComboBox_rf_pow_boos.Visible = False
				Label_rf_pow_boosr.Visible = False
				Button_vco_gui.Visible = False
				GroupBox_Ext_Enable_Pins.Visible = False
				GroupBox_LPF_LUT.Visible = True


		End Select

		Call update_exact_frequency()


		' blocks everything off for the TALDAVEX-aPLL -xxx


		Select Case CURRENT_CHIP_INFO.REGSET
			' REGSET 7 is handled after the per-part setup, so its visibility changes win.
			Case 7

				Select Case CURRENT_CHIP_INFO.PROD_ID
					Case "TALDAVEX6856LP4LE"

						GroupBox_Ext_Enable_Pins.Visible = True

						'make power mixer output
						ComboBox_Mixer_Power.Items.Clear()

						' The list is cleared first so repeated setup does not duplicate entries.
						' Index 0 to 7 maps to MAX down to -7dB in 1dB steps.
						ComboBox_Mixer_Power.Items.Add("MAX")
						ComboBox_Mixer_Power.Items.Add("-1dB")
						ComboBox_Mixer_Power.Items.Add("-2dB")
						ComboBox_Mixer_Power.Items.Add("-3dB")
						ComboBox_Mixer_Power.Items.Add("-4dB")
						ComboBox_Mixer_Power.Items.Add("-5dB")
						ComboBox_Mixer_Power.Items.Add("-6dB")
						ComboBox_Mixer_Power.Items.Add("-7dB")
						CheckBox_LO_SEL.Visible = True
						CheckBox_LO_SEL.Text = "LO enable"

						'make the LPF table disappear
						GroupBox_LPF_LUT.Visible = False

						'need to change outputput power mixer
						Label_Mixer_Power.Text = "RF Output Pow Cntl"
						ComboBox_Mixer_Power.Visible = True

						' change vco box label to SET Freq 
						Me.lbl_VCO_Freq.Text = "VCO Set Freq [MHz]"

						'change step label to Freq step at vco
						Me.lbl_VCO_Freq_Step.Text = "Freq Step at VCO [MHz]"

						'change VCO freq to out freq
						Me.Label25.Text = "RF Buffer OUT Freq (Actual)"

						' change freq error to "freq error at vco"
						Me.Label16.Text = "Freq Error at VCO"


						' change chip enable group label to the board regulator
						Me.GroupBox_HW_ChipEn_RstB_PIN.Text = "Eval Board Regulator"

						'make LO2 disappear
						Me.CheckBox_LO_2_EN.Visible = False

						'if PLL part's check box must be enable/disable name changed
						Me.GroupBox_Ext_Enable_Pins.Text = "Enable Pin"

						'reset bypass divider to make it disappear with rest of the 3
						' boxes VCO IN, VCO IN/PRESCALER, VCO IN / PRESCALER / DIV

						Me.txt_vco_to_out_divider.Visible = False
						Me.radio_divmode_auto.Visible = False
						Me.radio_divmode_override.Visible = False
						Me.Label17.Visible = False
						Me.TextBox_rf_output_divider.Visible = True
						Me.Label_rf_output_divider.Visible = True

						' diagram button dissapears
						Button_TALDAVEX70x_Synth_Diagram.Visible = False
						Label18.Visible = False
						txt_vco_to_ps_divider.Visible = False

						Me.TextBox_ref_prescaler.Visible = True
						Me.Label_ref_prescaler.Visible = True
						Me.Button_set_rf_output_divider.Visible = True

						' Port A is read so the AD4 to AD7 check boxes match the current pin
						' state.
						Call RW_Regs_Read_PortA_USB(putcontents, "set check boxes according to AD4 to AD7")
						Call set_ad4_ad7_checkbox(putcontents)

						'make VCO related stuff disappear
						Me.TextBox_synth_freq_from_REG.Visible = False
						Me.Label20.Visible = False
						Me.Label22.Visible = False
						Me.Label_vco_prescaler_E9301.Visible = False
						Me.TextBox_vco_prescaler_e9301.Visible = False
						Me.Label21.Visible = False
						Me.TextBox_VCO_freq_from_REG.Visible = False
						Me.Label23.Visible = False

				End Select

			Case 6
				Me.Label_vco_prescaler_E9301.Visible = False
				Me.TextBox_vco_prescaler_e9301.Visible = False

		End Select

		If DEVELOPERMODE = True Then

			' Scan, hop and ramp buttons are changed only for parts described as "Wideband
			' Synthesizer". They are shown in developer mode and hidden otherwise.
			If CURRENT_CHIP_INFO.COMMENT = "Wideband Synthesizer" Then

				cmd_VCO_Freq_Scan.Visible = True
				cmd_VCO_Freq_Scan.Refresh()
				Button_Frequency_Hop.Visible = True
				Button_Frequency_Hop.Refresh()
				Button_Ramp_GUI.Visible = True
				Button_Frequency_Hop.Refresh()

			End If
		Else


			If CURRENT_CHIP_INFO.COMMENT = "Wideband Synthesizer" Then
				cmd_VCO_Freq_Scan.Visible = False
				Button_Frequency_Hop.Visible = False
				Button_Ramp_GUI.Visible = False

			End If
		End If

		' This runs after the per-part setup, so for TALDAVEX6183LP5HE it replaces the power index
		' just read from register 22 with 3.
		If CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832ALP6GE" Or CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX832LP6GE" Then
			ComboBox_rf_pow_boos.SelectedIndex = 0

		Else

			ComboBox_rf_pow_boos.SelectedIndex = 3

		End If


		Select Case CURRENT_CHIP_INFO.REGSET
			' REGSET 3 shows the ramp button regardless of developer mode, since this runs after
			' the block above.
			Case 3

				Button_Ramp_GUI.Visible = True

			Case 6

			Case 7

			' Index 3 needs at least four items in ComboBox_Mixer_Power, or the assignment raises
			' an error. REGSET 6 and 7 keep their own selection.
			Case Else
				'populate default channel spacing in the main file
				ComboBox_Mixer_Power.SelectedIndex = 3

		End Select

		Dim dim_gui As New System.Windows.Forms.VScrollBar
		dim_gui.Dock = System.Windows.Forms.DockStyle.Right

	End Sub

End Class
