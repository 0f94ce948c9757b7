''' <summary>
''' The form keeps no register state of its own. Calculate_RAMP_Regs reads every input from the
''' textboxes and writes every result back to them, so most handlers call it only to refresh the
''' display.
''' </summary>
Public Class Form_Ramp_Main

    ' this parameter defines the allowed range for frequencies and durations that
    ' "are allowed" to be entered via Ramp GUI interface .. 
    ' in order to keep track of the slope 
    Const RANGE_FREQ_MIN As Double = 0
    ''' <summary>
    ''' Frequencies are in MHz and slopes in MHz/ms, matching the unit labels on the form.
    ''' </summary>
    Const RANGE_FREQ_MAX As Double = 150000
    Const RANGE_SLOPE_MIN As Double = -150000000
    Const RANGE_SLOPE_MAX As Double = 150000000
    ''' <summary>
    ''' Durations and dwell times are in ms, so the maximum of 100 * 10^3 is 100 s.
    ''' </summary>
    Const RANGE_DURATION_MIN As Double = 10 * 10 ^ -6 ' 10 ns 
    Const RANGE_DURATION_MAX As Double = 100 * 10 ^ 3
    Const RANGE_DWELL_MIN As Double = 10 * 10 ^ -6 ' 10 ns 
    Const RANGE_DWELL_MAX As Double = 100 * 10 ^ 3

    ' dwell adjust constant:
    ' to adjust the formulas for fit correctly to IC implementation
    ' ...151208 .. dwell registers starts at "0" now, so the "dwell register value + 1" 
    ' ...should be compared to the DWELL_ADJUST value when adjusting the Dwell Progarmmed in 
    ' RAMP Interface
    ' 160403 - dwell register value should be also incremented by 1 before being loaded into the HW
    ' to operate correctly, therefore DWELL_ADJUST is set to 2
    ' DWELL_ADJUST value should be no less then 1 and no more then 2^24
    Const DWELL_ADJUST As Long = 2

    ' DWELL_REG_MIN is sequal to DWELL_ADJUS-1
    Const DWELL_REG_MIN As Long = DWELL_ADJUST - 1

    ' variables used to store AutoRepeat Status
    ' this is used to store the AutoRepeat status when it is disabled from
    ' GUI via CheckBox and then being re-enabled in the Update_Ramp procedure
    Dim PrivGlb_AutoRepeat_Enabled As Boolean = False

    ' ******************************************************************************
    '   PUBLIC :: RAMP GUI DEFAULT INITIALIZATION SUB
    ' ******************************************************************************
    ' this procedure just initializes the globals values for the GUI Ramp to default
    Public Sub Ramp_GUI_Init()
        ' This runs on every activation, so a COMP_freq changed elsewhere is shown and used as
        ' soon as the window regains focus.
        TextBox_COMP_Freq.Text = COMP_freq
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        ' The register outputs are discarded; the call is made only for the textboxes it fills.
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
    End Sub


    ' ******************************************************************************
    '   RAMP GUI FORM HANDLERS 
    ' ******************************************************************************
    ' this handler handles activation of the Form 
    Private Sub Form_Ramp_Main_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Ramp_GUI_Init()
    End Sub

    ' this handles the Form being closed
    ' we need to Stop the Ramp in this case 
    Private Sub Form_Ramp_Main_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        Stop_Ramp()
    End Sub


    ' this handles Form loading
    Private Sub Form_Ramp_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ramp_GUI_Init()

        ' set the default RadioButton to the "Slope calculated"
        RadioButton_Calc_Slope.Checked = True
        ' Setting Checked in code does not raise Click, so the handler is called directly to set
        ' the read-only states and fill the boxes.
        RadioButton_Calc_Slope_Click(sender, e)

        ' Clears the designer placeholder text until a ramp update reports a status.
        Label_RampStart_Status.Text = ""

    End Sub

    ' ******************************************************************************
    '   RAMP GUI RADIO BUTTON HANDLERS
    ' ******************************************************************************
    ' this changes the textbox colors and "allowed" values based on which
    ' RadioButton is ckicked
    Private Sub RadioButton_Calc_Start_Freq_Click(sender As Object, e As EventArgs) Handles RadioButton_Calc_Start_Freq.Click
        TextBox_Param_Start_Freq.ReadOnly = True
        TextBox_Param_Slope.ReadOnly = False
        TextBox_Param_Duration.ReadOnly = False
        TextBox_Param_Stop_Freq.ReadOnly = False
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
    End Sub

    Private Sub RadioButton_Calc_Slope_Click(sender As Object, e As EventArgs) Handles RadioButton_Calc_Slope.Click
        TextBox_Param_Start_Freq.ReadOnly = False
        TextBox_Param_Slope.ReadOnly = True
        TextBox_Param_Duration.ReadOnly = False
        TextBox_Param_Stop_Freq.ReadOnly = False
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
    End Sub

    Private Sub RadioButton_Calc_Duration_Click(sender As Object, e As EventArgs) Handles RadioButton_Calc_Duration.Click
        TextBox_Param_Start_Freq.ReadOnly = False
        TextBox_Param_Slope.ReadOnly = False
        TextBox_Param_Duration.ReadOnly = True
        TextBox_Param_Stop_Freq.ReadOnly = False
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
    End Sub

    Private Sub RadioButton_Calc_Stop_Freq_Click(sender As Object, e As EventArgs) Handles RadioButton_Calc_Stop_Freq.Click
        TextBox_Param_Start_Freq.ReadOnly = False
        TextBox_Param_Slope.ReadOnly = False
        TextBox_Param_Duration.ReadOnly = False
        TextBox_Param_Stop_Freq.ReadOnly = True
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
    End Sub

    ' ******************************************************************************
    '   RAMP GUI CHECK BOXES HANDLERS
    ' ******************************************************************************

    ' the gui checkboxes decide upon which parameters are enabled or not
    ' the intent of this interface is to avoid coding invalid registers
    ' therefore it was decided NOT to replicate in gui the enabling / disabling of the registers
    ' that happens automatically in the IC, but rather to let the parameters on gui
    ' to stay asynchronized as an indicator that the RAMP will not behave as expected

    Private Sub CheckBox_AutoRepeat_Click(sender As Object, e As EventArgs) Handles CheckBox_AutoRepeat.Click

        ' Only a user click updates the remembered choice. The programmatic unchecks in the other
        ' handlers do not raise Click, so the remembered choice survives them.
        PrivGlb_AutoRepeat_Enabled = CheckBox_AutoRepeat.Checked

        AutoRepeat_Update()
        'autorepeat update shall be handled by ramp update
        Button_Update.ForeColor = System.Drawing.Color.Red

    End Sub

    Private Sub CheckBox_SingleDirection_Click(sender As Object, e As EventArgs) Handles CheckBox_SingleDirection.Click

        ' AutoRepeat stays disabled while either SingleDirection or SingleStep is checked. It is
        ' re-enabled, with the remembered choice restored, only when both are unchecked.
        If CheckBox_SingleDirection.Checked = True Then
            ' if single direction is enabled - autorepeat needs to be disabled
            CheckBox_AutoRepeat.Checked = False
            CheckBox_AutoRepeat.Enabled = False
        Else
            ' if single direction is enabled - autorepeat does not need to be disabled
            ' autorepeat can be disabled only when "single step enable" is disabled
            CheckBox_AutoRepeat.Enabled = Not (CheckBox_SingleStep.Checked)

            ' restore the Auto_repeat enabled status here
            If CheckBox_AutoRepeat.Enabled = True Then
                CheckBox_AutoRepeat.Checked = PrivGlb_AutoRepeat_Enabled
            End If


        End If

        AutoRepeat_Update()
        'autorepeat update shall be handled by ramp update
        Button_Update.ForeColor = System.Drawing.Color.Red

    End Sub

    Private Sub CheckBox_SingleStep_Click(sender As Object, e As EventArgs) Handles CheckBox_SingleStep.Click

        ' This mirrors the SingleDirection handler, with the roles of the two checkboxes swapped.
        If CheckBox_SingleStep.Checked = True Then
            ' if single direction is enabled - autorepeat needs to be disabled
            CheckBox_AutoRepeat.Checked = False
            CheckBox_AutoRepeat.Enabled = False
        Else
            ' if single direction is enabled - autorepeat does not need to be disabled
            ' autorepeat can be disabled only when "single step enable" is disabled
            CheckBox_AutoRepeat.Enabled = Not (CheckBox_SingleDirection.Checked)

            ' restore the Auto_repeat enabled status here
            If CheckBox_AutoRepeat.Enabled = True Then
                CheckBox_AutoRepeat.Checked = PrivGlb_AutoRepeat_Enabled
            End If
        End If

        AutoRepeat_Update()
        'autorepeat update shall be handled by ramp update

        Button_Update.ForeColor = System.Drawing.Color.Red

    End Sub

    ' ******************************************************************************
    '   RAMP GUI BUTTON HANDLERS
    ' ******************************************************************************

    ' handle the Update Button click to Ramp Configuration
    Private Sub Button_Update_Click(sender As Object, e As EventArgs) Handles Button_Update.Click
        Button_Update.ForeColor = System.Drawing.Color.Black
        ' Repaints the button now; otherwise the colour change would wait until Update_Ramp
        ' returns on the UI thread.
        Button_Update.Refresh()
        Update_Ramp()
    End Sub

    ' handle Ramp Start button click
    Private Sub Button_Start_Ramp_Click(sender As Object, e As EventArgs) Handles Button_Start_Ramp.Click
        Trigger_Ramp()
    End Sub

    Private Sub Button_Stop_Ramap_Click(sender As Object, e As EventArgs) Handles Button_Stop_Ramap.Click
        Stop_Ramp()
    End Sub

    ' ******************************************************************************
    '   RAMP GUI TEXTBOXES HANDLERS
    ' ******************************************************************************

    ' when the user changes the user input fractional frequency, it is no longer valid for RAMP
    ' therefore invoke the Calculate_RAMP_Regs if the
    ' parameter used for calculation is being changed 
    Private Sub TextBox_Param_Start_Freq_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Param_Start_Freq.TextChanged
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        ' The derived box is skipped because Calculate_RAMP_Regs writes that box's Text itself,
        ' which raises this event again.
        If RadioButton_Calc_Start_Freq.Checked = False Then
            Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
        End If
        Button_Update.ForeColor = System.Drawing.Color.Red
    End Sub

    ' when the user changes the user input slope, it is no longer valid for RAMP
    ' therefore invoke the Calculate_RAMP_Regs if the
    ' parameter used for calculation is being changed 
    Private Sub TextBox_Param_Slope_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Param_Slope.TextChanged
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        If RadioButton_Calc_Slope.Checked = False Then
            Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
        End If
        Button_Update.ForeColor = System.Drawing.Color.Red
    End Sub

    ' when the user changes the user input duration, it is no longer valid for RAMP
    ' therefore invoke the Calculate_RAMP_Regs if the
    ' parameter used for calculation is being changed 
    Private Sub TextBox_Param_Duration_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Param_Duration.TextChanged
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        If RadioButton_Calc_Duration.Checked = False Then
            Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
        End If
        Button_Update.ForeColor = System.Drawing.Color.Red
    End Sub

    ' when the user changes the user input stop frequency, it is no longer valid for RAMP
    ' therefore invoke the Calculate_RAMP_Regs if the
    ' parameter used for calculation is being changed 
    Private Sub TextBox_Param_Stop_Freq_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Param_Stop_Freq.TextChanged
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        If RadioButton_Calc_Stop_Freq.Checked = False Then
            Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
        End If
        Button_Update.ForeColor = System.Drawing.Color.Red
    End Sub

    ' when the user changes the user input dwell proggramed value, it is no longer valid for RAMP
    ' therefore it always calls the Calculate_RAMP_sub
    Private Sub TextBox_Param_Dwell_Time_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Param_Dwell_Time.TextChanged
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        ' Calculate_RAMP_Regs never writes the dwell box, so there is no re-entry to guard against
        ' here.
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
        Button_Update.ForeColor = System.Drawing.Color.Red
    End Sub

    ' ******************************************************************************
    '   RAMP GUI EXTERNAL TRIGGER CHECKBOX
    ' ******************************************************************************
    ' this handles External trigger checkbox click event
    Private Sub CheckBox_ExternalTrigger_Click(sender As Object, e As EventArgs) Handles CheckBox_ExternalTrigger.Click
        ' With an external trigger the software trigger button is disabled, so Trigger_Ramp cannot
        ' be reached from this window.
        If (CheckBox_ExternalTrigger.Checked) Then
            Button_Start_Ramp.Text = "Triggered Externally"
            Button_Start_Ramp.Enabled = False
        Else
            Button_Start_Ramp.Text = "Start (Software Trigger)"
            Button_Start_Ramp.Enabled = True
        End If

        Button_Update.ForeColor = System.Drawing.Color.Red
    End Sub

    ' ******************************************************************************
    ' ******************************************************************************
    '   RAMP GUI SUBROUTINES
    ' ******************************************************************************
    ' ******************************************************************************

    ' ******************************************************************************
    '   SUB Calculate_RAMP_Regs
    '       Calculates the Frequency Slope Duration Parameters
    '       Based on the input of RADIOBUTTONS and CHECKBOXES information
    '       The sr fdiv_Reg values are calculated accordingly but are not assigned
    '       Input is from "mod_global_declaration"
    '       COMP Freq is always assumed to be GLOBAL parameter
    '       BYREF parameters:
    '       long fdiv_Reg - fractional frequency parameter for ramp regs
    '       long StepSize_Reg
    '       long NrOfSteps_Reg
    '       long DwellTime_Reg
    '       boolean DirectionDown
    '               set to True when the direction of SLOPE (or calculated SLOPE)
    '               is pointing down
    '               in this case the initial slope register value must be invoked prior
    '               to starting the ramp
    '      returns:
    '             TRUE if calculated OK
    '             FALSE if not
    ' ******************************************************************************

    Private Function Calculate_RAMP_Regs( _
                                        ByRef idiv_Reg As Long, _
                                        ByRef fdiv_Reg As Long, _
                                        ByRef StepSize_Reg As Long, _
                                        ByRef NrOfSteps_Reg As Long, _
                                        ByRef DwellTime_Reg As Long, _
                                        ByRef DirectionDown As Boolean) _
                                            As Boolean
        ' local variables
        Dim start_freq As Double    ' start frequency in MHz - calculated
        Dim slope As Double         ' slope in MHz/ms - calculated
        Dim duration As Double      ' duration in ms - calculated
        Dim stop_freq As Double     ' stop frequency in MHz - calculated
        Dim dwell_time As Double    ' dwell_time in ms - NOT calculated!!! GUI parameter

        Dim start_freq_act As Double ' actual start frequency
        Dim slope_act As Double      ' actual slope
        Dim duration_act As Double   ' actual duration
        Dim stop_freq_act As Double  ' stop frequency in MHz - calculated
        Dim dwell_time_act As Double ' dwell time actual
        Dim temp_val As Double
        Dim dwell_val As Long
        Dim PlusSign As Boolean


        ' 11 Jul 2015 changed to operate with ..
        'step size is 24 bit
        'number of steps is 24 bit
        'dwell register is 24 bit 
        'therefore Steps_Reg and DwellTime_Reg are defined as LONG

        ' set to False if "user input" parameter if OOR
        Dim Params_Valid As Boolean = True

        ' VCO divider and OUT divider when programming STEP SIZE REG
        Dim out_to_ps_vco_divider As Double
        Dim out_to_out_divider As Double
        Dim StepSize_Max As Boolean  ' if set to True, StepSize Register is programmed to MAX possible VALUE

        Dim TempRefDoubleVar As Double
        Dim TempRefStringVar As String

        ' read the VCO Divider and OUT Divider values
        out_to_ps_vco_divider = CDbl(Frm_BelnoDex_Interface.txt_vco_to_ps_divider.Text)
        ' Both divider values are read from another form on every call. CDbl throws on text that
        ' is not a number, and nothing in this function catches it.
        out_to_out_divider = CDbl(Frm_BelnoDex_Interface.txt_vco_to_out_divider.Text)

        ' DO PARAMETER VERIFICATION 
        ' make sure that we take parameters only for parameters that "are supposed to be used"
        If Not RadioButton_Calc_Start_Freq.Checked Then
            TempRefDoubleVar = start_freq
            If Module_Input_from_TextBox.GetDouble_from_TxtBox(TempRefDoubleVar, _
                                                               TextBox_Param_Start_Freq, _
                                                               RANGE_FREQ_MIN, _
                                                               RANGE_FREQ_MAX, True) = False Then
                ' return false if parameter is in error
                Params_Valid = False
            End If
            start_freq = TempRefDoubleVar
        End If
        If Not RadioButton_Calc_Slope.Checked Then
            TempRefDoubleVar = slope
            If Module_Input_from_TextBox.GetDouble_from_TxtBox(TempRefDoubleVar, _
                                                               TextBox_Param_Slope, _
                                                               RANGE_SLOPE_MIN, _
                                                               RANGE_SLOPE_MAX, True) = False Then
                ' return false if parameter is in error
                Params_Valid = False
            End If
            slope = TempRefDoubleVar
        End If
        If Not RadioButton_Calc_Duration.Checked Then
            TempRefDoubleVar = duration
            If Module_Input_from_TextBox.GetDouble_from_TxtBox(TempRefDoubleVar, _
                                                               TextBox_Param_Duration, _
                                                               RANGE_DURATION_MIN, _
                                                               RANGE_DURATION_MAX, True) = False Then
                ' return false if parameter is in error
                Params_Valid = False
            End If
            duration = TempRefDoubleVar
        End If
        If Not RadioButton_Calc_Stop_Freq.Checked Then
            TempRefDoubleVar = stop_freq
            If Module_Input_from_TextBox.GetDouble_from_TxtBox(TempRefDoubleVar, _
                                                               TextBox_Param_Stop_Freq, _
                                                               RANGE_FREQ_MIN, _
                                                               RANGE_FREQ_MAX, True) = False Then
                ' return false if parameter is in error
                Params_Valid = False
            End If
            stop_freq = TempRefDoubleVar
        End If

        ' Only the box chosen by the radio button is derived here. The other three values are the
        ' parsed user inputs.
        If Params_Valid Then

            ' Calculate start_freq if the RadioButton was chosen to be main 
            ' calculation source
            If RadioButton_Calc_Start_Freq.Checked = True Then
                start_freq = stop_freq - slope * duration
                ' An out-of-range result only changes the displayed text. The value itself still
                ' feeds the register calculation below; only a NaN or infinite duration stops it.
                If Freq_RANGE_OK(start_freq) = True Then
                    TextBox_Param_Start_Freq.Text = start_freq
                Else
                    TextBox_Param_Start_Freq.Text = "OUT OF RANGE"
                End If

            End If

            ' Calculate slope if the RadioButton was chosen to be main 
            ' calculation source
            If RadioButton_Calc_Slope.Checked = True Then
                slope = (stop_freq - start_freq) / duration
                If Slope_RANGE_OK(slope) = True Then
                    TextBox_Param_Slope.Text = slope
                Else
                    TextBox_Param_Slope.Text = "OUT OF RANGE"
                End If
            End If

            ' Calculate duration if the RadioButton was chosen to be main 
            ' calculation source
            If RadioButton_Calc_Duration.Checked = True Then
                duration = (stop_freq - start_freq) / slope
                If Duration_RANGE_OK(duration) = True Then
                    TextBox_Param_Duration.Text = Format(duration, "#0.######")
                Else
                    TextBox_Param_Duration.Text = "OUT OF RANGE"
                    ' a zero slope gives no finite duration, so no registers can be calculated
                    If Double.IsNaN(duration) OrElse Double.IsInfinity(duration) Then
                        Params_Valid = False
                    End If
                End If
            End If

            ' Calculate stop_freq if the RadioButton was chosen to be main 
            ' calculation source
            If RadioButton_Calc_Stop_Freq.Checked = True Then
                stop_freq = start_freq + slope * duration
                If Freq_RANGE_OK(stop_freq) = True Then
                    TextBox_Param_Stop_Freq.Text = stop_freq
                Else
                    TextBox_Param_Stop_Freq.Text = "OUT OF RANGE"
                End If
            End If
        Else
            'if input parameters are invalid
            TextBox_Err_Start_Freq.Text = ""
            TextBox_Err_Slope.Text = ""
            TextBox_Err_Duration.Text = ""
            TextBox_Err_Stop_Freq.Text = ""
            If RadioButton_Calc_Start_Freq.Checked = True Then
                TextBox_Param_Start_Freq.Text = ""
            End If
            If RadioButton_Calc_Slope.Checked = True Then
                TextBox_Param_Slope.Text = ""
            End If
            If RadioButton_Calc_Duration.Checked = True Then
                TextBox_Param_Duration.Text = ""
            End If
            If RadioButton_Calc_Stop_Freq.Checked = True Then
                TextBox_Param_Stop_Freq.Text = ""
            End If

        End If

        ' Register outputs are assigned only in this branch. When the inputs are invalid they keep
        ' whatever the caller passed in. DirectionDown is taken from the desired start and stop
        ' frequencies, not the actual ones, and equal frequencies count as down.
        If Params_Valid Then
            ' Calculate the idiv_reg and fdiv_reg
            ' calculate start_freq here
            Calculate_fdiv_idiv(start_freq, True, fdiv_Reg, idiv_Reg, temp_val, 0, 0, 0)
            ' temp_val comes back as the start frequency rounding error in MHz. Subtracting it
            ' gives the achievable start frequency, and multiplying it by 10^6 gives the Hz shown.
            start_freq_act = start_freq - temp_val
            TextBox_Actual_Start_Freq.Text = Format(start_freq_act, "#0.######")
            ' error is reported in Hz
            TextBox_Err_Start_Freq.Text = Format(temp_val * 10 ^ 6, "#0.###")

            ' fill in the start regs on GUI
            TextBox_IDIV_REG.Text = idiv_Reg
            TextBox_FDIV_REG.Text = fdiv_Reg

            ' Turns the slope into a per-step increment expressed as a fraction of COMP_freq.
            ' There are COMP_freq * 1000 steps per ms, each step is scaled to COMP_freq, and the
            ' result is rescaled by the output-to-VCO divider ratio. Example: COMP_freq = 50, both
            ' dividers 1, slope 1 MHz/ms gives 1 / (2500 * 1000) = 4e-7; times 2^24 this rounds to
            ' a register value of 7.
            temp_val = slope / (COMP_freq ^ 2 * 1000) * out_to_out_divider / out_to_ps_vco_divider

            ' correct the slope direction here
            PlusSign = temp_val >= 0

            ' StepSize_Max is SET if the StepSizeRegister is loaded with "Max" value due to
            ' exceeding the allowed range
            StepSize_Reg = (Math.Round(Math.Abs(temp_val) * (2 ^ 24)))

            ' 2^24 does not fit in 24 bits, so any value at or above it becomes the MAX value
            ' 16,777,215.
            StepSize_Max = StepSize_Reg >= (2 ^ 24)

            ' limit the StepSize to 24 bit and adjust the PlusSign accordingly
            If StepSize_Max Then
                StepSize_Reg = (2 ^ 24) - 1
            End If

            ' actualizes ramp regs on GUI
            ' Similar as for Start_Freq_Act - it is not needed for calculation, but it is important
            temp_val = StepSize_Reg / (2 ^ 24)

            ' now convert the temp val from "Normalized slope" (temp_val) to Actual Slope (slope)
            ' where N is the out_divider/vco_divider
            temp_val = temp_val * out_to_ps_vco_divider / out_to_out_divider

            ' if the value is negative, invert the sign back to negative
            If PlusSign = False Then
                temp_val = -temp_val
            End If

            ' This is built from the register after clamping, so the slope error also shows any
            ' MAX clamping. In the example above, 7 / 2^24 * 2.5e6 is about 1.0431 MHz/ms, so the
            ' reported error is about -43,081 Hz/ms.
            slope_act = temp_val * (COMP_freq ^ 2 * 1000)
            TextBox_Actual_Slope.Text = Format(slope_act, "#0.######")
            ' error is reported in Hz
            TextBox_Err_Slope.Text = Format((slope - slope_act) * 10 ^ 6, "#0.###")

            If StepSize_Max Then
                TempRefStringVar = "MAX"
            Else
                TempRefStringVar = ""
            End If
            ' After the clamp the value already fits in 24 bits. The register carries no sign; the
            ' direction travels separately in DirectionDown.
            StepSize_Reg = StepSize_Reg And &HFFFFFF
            TextBox_STEP_SIZE_REG.Text = TempRefStringVar & " " & StepSize_Reg

            ' 240209
            ' rounding should be done in two steps and not one
            ' this affects longer durations  >100ms and higher
            ' Math.Round   works correctly as:  eg. 0.5 goes to zero, 0.500001 goes to 1
            NrOfSteps_Reg = (Math.Round(duration * COMP_freq * 1000))
            ' The step count is one step per COMP cycle: duration in ms times COMP_freq in MHz
            ' times 1000. With COMP_freq = 50, 1 ms gives 50,000 steps, and the 2^24 - 1 limit is
            ' reached at about 335.5 ms. At that rate the 10 ns minimum duration is 0.5 cycles and
            ' rounds to 0 steps.
            If (NrOfSteps_Reg >= ((2 ^ 24))) Then
                NrOfSteps_Reg = (2 ^ 24) - 1
            End If

            ' now compare what was calculated with a number that is acceptable by GUI when 
            ' operating with RAMP .. i.e. being the actual desired duration
            ' The minimum calculated duration can be EXACTLY unity  - ..
            ' EXACTLY 1  (one) x [corresponds to exactly 1 step]  ..
            duration_act = NrOfSteps_Reg / (COMP_freq * 1000)

            TextBox_Actual_Duration.Text = Format(duration_act, "#0.######")

            ' error is reported in ns
            TextBox_Err_Duration.Text = Format((duration - duration_act) * 10 ^ 6, "#0.###")

            ' now calculate the stop_freq_act 
            stop_freq_act = start_freq_act + NrOfSteps_Reg * temp_val * COMP_freq
            ' The stop frequency above uses NrOfSteps_Reg before the single-step increment, and
            ' the signed per-step fraction left in temp_val. Example: 50,000 steps of 7 / 2^24 *
            ' 50 MHz (about 20.9 Hz each) add about 1.043 MHz to the actual start frequency.
            TextBox_Actual_Stop_Freq.Text = Format(stop_freq_act, "#0.######")

            ' error is reported in Hz
            TextBox_Err_Stop_Freq.Text = Format((stop_freq - stop_freq_act) * 10 ^ 6, "#0.###")

            ' non-volatile parameter for the ramp - single step direction
            If CheckBox_SingleStep.Checked = True Then
                ' The increment happens after the actual values are displayed, so the register
                ' holds one more step than the shown duration. It can also push 2^24 - 1 up to
                ' 2^24, which is why the 24 bit limit is checked again below.
                NrOfSteps_Reg = NrOfSteps_Reg + 1
            End If

            ' check if the STEPS NUM value limits to 24 bit range
            ' it is already adjusted to 24 bit range in case that the value exceeds the min or max
            ' reset the NrOfSteps_Reg to Max value in case that the calculated value exceeds the Max
            Dim NrOfSteps_Max As Boolean = NrOfSteps_Reg >= (2 ^ 24)

            If NrOfSteps_Max = True Then
                NrOfSteps_Reg = (2 ^ 24) - 1
            End If

            ' now load TextBox_STEPS_NUM_REG accordingly
            If NrOfSteps_Max Then
                TextBox_STEPS_NUM_REG.Text = "MAX " & NrOfSteps_Reg

            Else

                TextBox_STEPS_NUM_REG.Text = NrOfSteps_Reg
            End If

            ' sets the step direction to "TRUE" if direction is down
            '           determine the DIRECTION of the slop, i.e. if it is UP or DOWN
            '           UP:     start_frequency < stop_frequency    direction is UP
            '           DOWN    start_frequency > stop_frequency    direction is DOWN
            DirectionDown = (start_freq >= stop_freq)
        End If

        ' if AutoRepeat is set, obtain the Dwell Time parameter
        If CheckBox_AutoRepeat.Checked Then
            ' Dwell is parsed and computed even when the sweep inputs were invalid. An invalid
            ' dwell makes the function return False even when the registers above were filled.
            If Module_Input_from_TextBox.GetDouble_from_TxtBox(dwell_time, _
                                                               TextBox_Param_Dwell_Time, _
                                                               RANGE_DWELL_MIN, _
                                                               RANGE_DWELL_MAX, True) = False Then
                ' return false if parameter is in error
                Params_Valid = False
            Else

                ' calculate first number of dwell values
                dwell_val = (Math.Round(dwell_time * COMP_freq * 1000))
                ' Max value flag is set when the dwell value exceeds the 24 bit range
                Dim DwellTime_Max As Boolean = (dwell_val >= (2 ^ 24))
                If DwellTime_Max Then
                    ' The clamp is applied before DWELL_ADJUST is subtracted, so the largest dwell
                    ' register value is 2^24 - 3 = 16,777,213.
                    dwell_val = (2 ^ 24) - 1
                End If
                ' adjustment to register value written into DWELLTIME REG
                DwellTime_Reg = dwell_val - DWELL_ADJUST
                ' The register holds the dwell cycle count minus DWELL_ADJUST and is floored at
                ' DWELL_REG_MIN, so the shortest dwell that can be programmed is three COMP
                ' cycles. Example: 0.01 ms at COMP_freq = 50 is 500 cycles, giving register 498
                ' and an actual dwell of (498 + 2) / 50,000 = 0.01 ms.
                If DwellTime_Reg < DWELL_REG_MIN Then
                    DwellTime_Reg = DWELL_REG_MIN
                End If


                ' calculates the dwell time that is actually programmed
                dwell_time_act = (DwellTime_Reg + DWELL_ADJUST) / (COMP_freq * 1000)

                ' difference between the desired and the programmed dwell time
                temp_val = dwell_time - dwell_time_act

                TextBox_Actual_Dwell_Time.Text = Format(dwell_time_act, "#0.######")
                ' error is reported in ns
                TextBox_Err_Dwell_Time.Text = Format(temp_val * 10 ^ 6, "#0.###")

                If DwellTime_Max Then
                    TextBox_DWELLTIME_REG.Text = "MAX " & DwellTime_Reg
                Else
                    TextBox_DWELLTIME_REG.Text = DwellTime_Reg
                End If
            End If

            ' DwellTime_Reg Not Calculated when AutoRepeat is DISABLED ..
        Else
            TextBox_Err_Dwell_Time.Text = ""
            TextBox_DWELLTIME_REG.Text = ""
            ' Every computed dwell register value is at least DWELL_REG_MIN, so -1 marks that no
            ' dwell was computed because AutoRepeat is off.
            DwellTime_Reg = -1
        End If

        Return Params_Valid

    End Function

    ' ******************************************************************************
    '   Private sub AutoRepeat_Update
    '   handles update of the Ramp process when the 
    '   AutoRepeat checkbox is updated by pressing the checkbox
    ' ******************************************************************************

    Private Sub AutoRepeat_Update()
        ' thsi should be enablign/disabling the dwell textboox
        TextBox_Param_Dwell_Time.ReadOnly = Not CheckBox_AutoRepeat.Checked
        Dim idiv_Reg As Long, fdiv_Reg As Long, StepSize_Reg As Long, NrOfSteps_Reg As Long, DwellTime_Reg As Long
        Dim DirectionDown As Boolean
        Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown)
    End Sub

    ' check if freq value is in range
    ' True: OK
    ' False: out of range
    Private Function Freq_RANGE_OK(ByVal freq As Double) As Boolean
        ' NaN fails every comparison, so a NaN result is always reported as out of range.
        Freq_RANGE_OK = (freq >= RANGE_FREQ_MIN) And (freq <= RANGE_FREQ_MAX)
    End Function

    ' check if slope value is in range
    ' True: OK
    ' False: out of range
    Private Function Slope_RANGE_OK(ByVal slope As Double) As Boolean
        Slope_RANGE_OK = (slope >= RANGE_SLOPE_MIN) And (slope <= RANGE_SLOPE_MAX)
    End Function

    ' check if duration value is in range
    ' True: OK
    ' False: out of range
    Private Function Duration_RANGE_OK(ByVal duration As Double) As Boolean
        Duration_RANGE_OK = (duration >= RANGE_DURATION_MIN) And (duration <= RANGE_DURATION_MAX)
    End Function


    ' ******************************************************************************
    '   Private sub Update_Ramp
    '   handles update of the Ramp process 
    ' ******************************************************************************

    Private Sub Update_Ramp()
        ' local variabels needed for programming the Ramp
        Dim idiv_Reg As Long, fdiv_Reg As Long
        Dim StepSize_Reg As Long
        Dim NrOfSteps_Reg As Long
        Dim DwellTime_Reg As Long
        Dim SingleDirection As Boolean
        Dim SingleStep As Boolean
        Dim ExternalTrigger As Boolean
        Dim DirectionDown As Boolean

        ' The sweep is always stopped before new registers are calculated and sent.
        Stop_Ramp()

        If Not Calculate_RAMP_Regs(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown) Then
            Label_RampStart_Status.Text = "INVALID RAMP PARAMETERS"
            Return
        End If

        ' obtain checkbox values
        SingleDirection = CheckBox_SingleDirection.Checked
        SingleStep = CheckBox_SingleStep.Checked
        ExternalTrigger = CheckBox_ExternalTrigger.Checked

        ' singleDirection check box needs to be enabled when RampStart is called
        ' therefore it needs to be submitted as input parameter
        If Generic_Ramp_Update(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown, _
                               SingleDirection, SingleStep, ExternalTrigger) Then
            Label_RampStart_Status.Text = ""
        Else
            Label_RampStart_Status.Text = "NOT LOCKED or COMM ERR at RampStart"
        End If

    End Sub

    ' ******************************************************************************
    '   Private sub Stop_Ramp
    '   handle ramp stop button or any other event that stops the Ramp 
    ' ******************************************************************************
    Private Sub Stop_Ramp()
        Generic_Ramp_Stop()
        Label_RampStart_Status.Text = ""
    End Sub

    ' ******************************************************************************
    '   Private sub Trigger_Ramp
    '   handles triggering of the ramp when ramp is configured
    ' ******************************************************************************
    Private Sub Trigger_Ramp()
        Generic_Ramp_Trigger()
    End Sub

    ' EVENT HANDLERS GO BELOW THIS LINE
    Private Sub GroupBox_GLOBALS_Enter(sender As Object, e As EventArgs) Handles GroupBox_GLOBALS.Enter

    End Sub

End Class
