<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Ramp_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Ramp_Main))
        Me.GroupBox_Ramp_Input_Param = New System.Windows.Forms.GroupBox()
        Me.Button_Update = New System.Windows.Forms.Button()
        Me.CheckBox_ExternalTrigger = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SingleStep = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SingleDirection = New System.Windows.Forms.CheckBox()
        Me.TextBox_Actual_Dwell_Time = New System.Windows.Forms.TextBox()
        Me.TextBox_Actual_Stop_Freq = New System.Windows.Forms.TextBox()
        Me.TextBox_Actual_Duration = New System.Windows.Forms.TextBox()
        Me.TextBox_Actual_Slope = New System.Windows.Forms.TextBox()
        Me.TextBox_Actual_Start_Freq = New System.Windows.Forms.TextBox()
        Me.Label_Param_Actual_Value = New System.Windows.Forms.Label()
        Me.Label_Units_Err_Dwel_Time = New System.Windows.Forms.Label()
        Me.Label_Units_Err_Stop_Freq = New System.Windows.Forms.Label()
        Me.Label_Units_Err_Duration = New System.Windows.Forms.Label()
        Me.Label_Units_Err_Slope = New System.Windows.Forms.Label()
        Me.Label_Units_Err_Start_Freq = New System.Windows.Forms.Label()
        Me.TextBox_Err_Dwell_Time = New System.Windows.Forms.TextBox()
        Me.TextBox_Err_Stop_Freq = New System.Windows.Forms.TextBox()
        Me.TextBox_Err_Duration = New System.Windows.Forms.TextBox()
        Me.TextBox_Err_Slope = New System.Windows.Forms.TextBox()
        Me.TextBox_Err_Start_Freq = New System.Windows.Forms.TextBox()
        Me.Button_Stop_Ramap = New System.Windows.Forms.Button()
        Me.Button_Start_Ramp = New System.Windows.Forms.Button()
        Me.CheckBox_AutoRepeat = New System.Windows.Forms.CheckBox()
        Me.Label_Units_Dwell_Time = New System.Windows.Forms.Label()
        Me.Label_Units_Stop_Freq = New System.Windows.Forms.Label()
        Me.Label_Units_Duration = New System.Windows.Forms.Label()
        Me.Label_Units_Slope = New System.Windows.Forms.Label()
        Me.Label_Units_Start_Freq = New System.Windows.Forms.Label()
        Me.TextBox_Param_Dwell_Time = New System.Windows.Forms.TextBox()
        Me.TextBox_Param_Stop_Freq = New System.Windows.Forms.TextBox()
        Me.TextBox_Param_Duration = New System.Windows.Forms.TextBox()
        Me.TextBox_Param_Slope = New System.Windows.Forms.TextBox()
        Me.TextBox_Param_Start_Freq = New System.Windows.Forms.TextBox()
        Me.Label_Param_Error_Units = New System.Windows.Forms.Label()
        Me.Label_Param_Value_Units = New System.Windows.Forms.Label()
        Me.RadioButton_Calc_Stop_Freq = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calc_Duration = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calc_Slope = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Calc_Start_Freq = New System.Windows.Forms.RadioButton()
        Me.Label_Param_Dwell_Time = New System.Windows.Forms.Label()
        Me.Label_Param_Stop_Freq = New System.Windows.Forms.Label()
        Me.Label_Param_Duration = New System.Windows.Forms.Label()
        Me.Label_Param_Slope = New System.Windows.Forms.Label()
        Me.Label_Param_Start_Freq = New System.Windows.Forms.Label()
        Me.Label_Param_Rounding_Error = New System.Windows.Forms.Label()
        Me.Label_Param_Desired_Value = New System.Windows.Forms.Label()
        Me.Label_Param_Calculated = New System.Windows.Forms.Label()
        Me.Label_Param_Name = New System.Windows.Forms.Label()
        Me.GroupBox_Primary_Regs = New System.Windows.Forms.GroupBox()
        Me.Label_DWELLTIME_REG = New System.Windows.Forms.Label()
        Me.TextBox_DWELLTIME_REG = New System.Windows.Forms.TextBox()
        Me.TextBox_STEPS_NUM_REG = New System.Windows.Forms.TextBox()
        Me.TextBox_STEP_SIZE_REG = New System.Windows.Forms.TextBox()
        Me.Label_STEPS_NUM = New System.Windows.Forms.Label()
        Me.Label_STEP_SIZE = New System.Windows.Forms.Label()
        Me.TextBox_FDIV_REG = New System.Windows.Forms.TextBox()
        Me.TextBox_IDIV_REG = New System.Windows.Forms.TextBox()
        Me.Label_FRAC_REG = New System.Windows.Forms.Label()
        Me.Label_IDIV_REG = New System.Windows.Forms.Label()
        Me.GroupBox_GLOBALS = New System.Windows.Forms.GroupBox()
        Me.Label_RampStart_Status = New System.Windows.Forms.Label()
        Me.TextBox_COMP_Freq = New System.Windows.Forms.TextBox()
        Me.Label_COMP_Freq = New System.Windows.Forms.Label()
        Me.GroupBox_Ramp_Input_Param.SuspendLayout()
        Me.GroupBox_Primary_Regs.SuspendLayout()
        Me.GroupBox_GLOBALS.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Ramp_Input_Param
        '
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Button_Update)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.CheckBox_ExternalTrigger)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.CheckBox_SingleStep)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.CheckBox_SingleDirection)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Actual_Dwell_Time)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Actual_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Actual_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Actual_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Actual_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Actual_Value)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Err_Dwel_Time)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Err_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Err_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Err_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Err_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Err_Dwell_Time)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Err_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Err_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Err_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Err_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Button_Stop_Ramap)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Button_Start_Ramp)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.CheckBox_AutoRepeat)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Dwell_Time)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Units_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Param_Dwell_Time)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Param_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Param_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Param_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.TextBox_Param_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Error_Units)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Value_Units)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.RadioButton_Calc_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.RadioButton_Calc_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.RadioButton_Calc_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.RadioButton_Calc_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Dwell_Time)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Stop_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Duration)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Slope)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Start_Freq)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Rounding_Error)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Desired_Value)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Calculated)
        Me.GroupBox_Ramp_Input_Param.Controls.Add(Me.Label_Param_Name)
        Me.GroupBox_Ramp_Input_Param.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Ramp_Input_Param.Name = "GroupBox_Ramp_Input_Param"
        Me.GroupBox_Ramp_Input_Param.Size = New System.Drawing.Size(532, 257)
        Me.GroupBox_Ramp_Input_Param.TabIndex = 0
        Me.GroupBox_Ramp_Input_Param.TabStop = False
        Me.GroupBox_Ramp_Input_Param.Text = "Sweeper Parameters"
        '
        'Button_Update
        '
        Me.Button_Update.Location = New System.Drawing.Point(269, 157)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(247, 29)
        Me.Button_Update.TabIndex = 47
        Me.Button_Update.Text = "Update"
        Me.Button_Update.UseVisualStyleBackColor = True
        '
        'CheckBox_ExternalTrigger
        '
        Me.CheckBox_ExternalTrigger.AutoSize = True
        Me.CheckBox_ExternalTrigger.Location = New System.Drawing.Point(16, 227)
        Me.CheckBox_ExternalTrigger.Name = "CheckBox_ExternalTrigger"
        Me.CheckBox_ExternalTrigger.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox_ExternalTrigger.TabIndex = 46
        Me.CheckBox_ExternalTrigger.Text = "External Trigger"
        Me.CheckBox_ExternalTrigger.UseVisualStyleBackColor = True
        '
        'CheckBox_SingleStep
        '
        Me.CheckBox_SingleStep.AutoSize = True
        Me.CheckBox_SingleStep.Location = New System.Drawing.Point(16, 204)
        Me.CheckBox_SingleStep.Name = "CheckBox_SingleStep"
        Me.CheckBox_SingleStep.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox_SingleStep.TabIndex = 45
        Me.CheckBox_SingleStep.Text = "Single Step"
        Me.CheckBox_SingleStep.UseVisualStyleBackColor = True
        '
        'CheckBox_SingleDirection
        '
        Me.CheckBox_SingleDirection.AutoSize = True
        Me.CheckBox_SingleDirection.Location = New System.Drawing.Point(16, 181)
        Me.CheckBox_SingleDirection.Name = "CheckBox_SingleDirection"
        Me.CheckBox_SingleDirection.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox_SingleDirection.TabIndex = 44
        Me.CheckBox_SingleDirection.Text = "Single Direction"
        Me.CheckBox_SingleDirection.UseVisualStyleBackColor = True
        '
        'TextBox_Actual_Dwell_Time
        '
        Me.TextBox_Actual_Dwell_Time.Location = New System.Drawing.Point(244, 131)
        Me.TextBox_Actual_Dwell_Time.Name = "TextBox_Actual_Dwell_Time"
        Me.TextBox_Actual_Dwell_Time.ReadOnly = True
        Me.TextBox_Actual_Dwell_Time.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Actual_Dwell_Time.TabIndex = 43
        Me.TextBox_Actual_Dwell_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Actual_Stop_Freq
        '
        Me.TextBox_Actual_Stop_Freq.Location = New System.Drawing.Point(244, 105)
        Me.TextBox_Actual_Stop_Freq.Name = "TextBox_Actual_Stop_Freq"
        Me.TextBox_Actual_Stop_Freq.ReadOnly = True
        Me.TextBox_Actual_Stop_Freq.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Actual_Stop_Freq.TabIndex = 42
        Me.TextBox_Actual_Stop_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Actual_Duration
        '
        Me.TextBox_Actual_Duration.Location = New System.Drawing.Point(244, 85)
        Me.TextBox_Actual_Duration.Name = "TextBox_Actual_Duration"
        Me.TextBox_Actual_Duration.ReadOnly = True
        Me.TextBox_Actual_Duration.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Actual_Duration.TabIndex = 41
        Me.TextBox_Actual_Duration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Actual_Slope
        '
        Me.TextBox_Actual_Slope.Location = New System.Drawing.Point(244, 66)
        Me.TextBox_Actual_Slope.Name = "TextBox_Actual_Slope"
        Me.TextBox_Actual_Slope.ReadOnly = True
        Me.TextBox_Actual_Slope.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Actual_Slope.TabIndex = 40
        Me.TextBox_Actual_Slope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Actual_Start_Freq
        '
        Me.TextBox_Actual_Start_Freq.Location = New System.Drawing.Point(244, 46)
        Me.TextBox_Actual_Start_Freq.Name = "TextBox_Actual_Start_Freq"
        Me.TextBox_Actual_Start_Freq.ReadOnly = True
        Me.TextBox_Actual_Start_Freq.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Actual_Start_Freq.TabIndex = 39
        Me.TextBox_Actual_Start_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Param_Actual_Value
        '
        Me.Label_Param_Actual_Value.AutoSize = True
        Me.Label_Param_Actual_Value.Location = New System.Drawing.Point(259, 22)
        Me.Label_Param_Actual_Value.Name = "Label_Param_Actual_Value"
        Me.Label_Param_Actual_Value.Size = New System.Drawing.Size(67, 13)
        Me.Label_Param_Actual_Value.TabIndex = 38
        Me.Label_Param_Actual_Value.Text = "Actual Value"
        '
        'Label_Units_Err_Dwel_Time
        '
        Me.Label_Units_Err_Dwel_Time.AutoSize = True
        Me.Label_Units_Err_Dwel_Time.Location = New System.Drawing.Point(485, 134)
        Me.Label_Units_Err_Dwel_Time.Name = "Label_Units_Err_Dwel_Time"
        Me.Label_Units_Err_Dwel_Time.Size = New System.Drawing.Size(18, 13)
        Me.Label_Units_Err_Dwel_Time.TabIndex = 37
        Me.Label_Units_Err_Dwel_Time.Text = "ns"
        '
        'Label_Units_Err_Stop_Freq
        '
        Me.Label_Units_Err_Stop_Freq.AutoSize = True
        Me.Label_Units_Err_Stop_Freq.Location = New System.Drawing.Point(485, 108)
        Me.Label_Units_Err_Stop_Freq.Name = "Label_Units_Err_Stop_Freq"
        Me.Label_Units_Err_Stop_Freq.Size = New System.Drawing.Size(20, 13)
        Me.Label_Units_Err_Stop_Freq.TabIndex = 36
        Me.Label_Units_Err_Stop_Freq.Text = "Hz"
        '
        'Label_Units_Err_Duration
        '
        Me.Label_Units_Err_Duration.AutoSize = True
        Me.Label_Units_Err_Duration.Location = New System.Drawing.Point(485, 88)
        Me.Label_Units_Err_Duration.Name = "Label_Units_Err_Duration"
        Me.Label_Units_Err_Duration.Size = New System.Drawing.Size(18, 13)
        Me.Label_Units_Err_Duration.TabIndex = 35
        Me.Label_Units_Err_Duration.Text = "ns"
        '
        'Label_Units_Err_Slope
        '
        Me.Label_Units_Err_Slope.AutoSize = True
        Me.Label_Units_Err_Slope.Location = New System.Drawing.Point(485, 69)
        Me.Label_Units_Err_Slope.Name = "Label_Units_Err_Slope"
        Me.Label_Units_Err_Slope.Size = New System.Drawing.Size(38, 13)
        Me.Label_Units_Err_Slope.TabIndex = 34
        Me.Label_Units_Err_Slope.Text = "Hz/ms"
        '
        'Label_Units_Err_Start_Freq
        '
        Me.Label_Units_Err_Start_Freq.AutoSize = True
        Me.Label_Units_Err_Start_Freq.Location = New System.Drawing.Point(485, 49)
        Me.Label_Units_Err_Start_Freq.Name = "Label_Units_Err_Start_Freq"
        Me.Label_Units_Err_Start_Freq.Size = New System.Drawing.Size(20, 13)
        Me.Label_Units_Err_Start_Freq.TabIndex = 33
        Me.Label_Units_Err_Start_Freq.Text = "Hz"
        '
        'TextBox_Err_Dwell_Time
        '
        Me.TextBox_Err_Dwell_Time.Location = New System.Drawing.Point(398, 131)
        Me.TextBox_Err_Dwell_Time.Name = "TextBox_Err_Dwell_Time"
        Me.TextBox_Err_Dwell_Time.ReadOnly = True
        Me.TextBox_Err_Dwell_Time.Size = New System.Drawing.Size(81, 20)
        Me.TextBox_Err_Dwell_Time.TabIndex = 32
        Me.TextBox_Err_Dwell_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Err_Stop_Freq
        '
        Me.TextBox_Err_Stop_Freq.Location = New System.Drawing.Point(398, 105)
        Me.TextBox_Err_Stop_Freq.Name = "TextBox_Err_Stop_Freq"
        Me.TextBox_Err_Stop_Freq.ReadOnly = True
        Me.TextBox_Err_Stop_Freq.Size = New System.Drawing.Size(81, 20)
        Me.TextBox_Err_Stop_Freq.TabIndex = 31
        Me.TextBox_Err_Stop_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Err_Duration
        '
        Me.TextBox_Err_Duration.Location = New System.Drawing.Point(398, 85)
        Me.TextBox_Err_Duration.Name = "TextBox_Err_Duration"
        Me.TextBox_Err_Duration.ReadOnly = True
        Me.TextBox_Err_Duration.Size = New System.Drawing.Size(81, 20)
        Me.TextBox_Err_Duration.TabIndex = 30
        Me.TextBox_Err_Duration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Err_Slope
        '
        Me.TextBox_Err_Slope.Location = New System.Drawing.Point(398, 66)
        Me.TextBox_Err_Slope.Name = "TextBox_Err_Slope"
        Me.TextBox_Err_Slope.ReadOnly = True
        Me.TextBox_Err_Slope.Size = New System.Drawing.Size(81, 20)
        Me.TextBox_Err_Slope.TabIndex = 29
        Me.TextBox_Err_Slope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Err_Start_Freq
        '
        Me.TextBox_Err_Start_Freq.Location = New System.Drawing.Point(398, 46)
        Me.TextBox_Err_Start_Freq.Name = "TextBox_Err_Start_Freq"
        Me.TextBox_Err_Start_Freq.ReadOnly = True
        Me.TextBox_Err_Start_Freq.Size = New System.Drawing.Size(81, 20)
        Me.TextBox_Err_Start_Freq.TabIndex = 28
        Me.TextBox_Err_Start_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_Stop_Ramap
        '
        Me.Button_Stop_Ramap.Location = New System.Drawing.Point(269, 226)
        Me.Button_Stop_Ramap.Name = "Button_Stop_Ramap"
        Me.Button_Stop_Ramap.Size = New System.Drawing.Size(247, 29)
        Me.Button_Stop_Ramap.TabIndex = 27
        Me.Button_Stop_Ramap.Text = "Stop"
        Me.Button_Stop_Ramap.UseVisualStyleBackColor = True
        '
        'Button_Start_Ramp
        '
        Me.Button_Start_Ramp.Location = New System.Drawing.Point(269, 197)
        Me.Button_Start_Ramp.Name = "Button_Start_Ramp"
        Me.Button_Start_Ramp.Size = New System.Drawing.Size(247, 29)
        Me.Button_Start_Ramp.TabIndex = 26
        Me.Button_Start_Ramp.Text = "Start (Software Trigger)"
        Me.Button_Start_Ramp.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoRepeat
        '
        Me.CheckBox_AutoRepeat.AutoSize = True
        Me.CheckBox_AutoRepeat.Location = New System.Drawing.Point(16, 150)
        Me.CheckBox_AutoRepeat.Name = "CheckBox_AutoRepeat"
        Me.CheckBox_AutoRepeat.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox_AutoRepeat.TabIndex = 25
        Me.CheckBox_AutoRepeat.Text = "AutoRepeat"
        Me.CheckBox_AutoRepeat.UseVisualStyleBackColor = True
        '
        'Label_Units_Dwell_Time
        '
        Me.Label_Units_Dwell_Time.AutoSize = True
        Me.Label_Units_Dwell_Time.Location = New System.Drawing.Point(348, 134)
        Me.Label_Units_Dwell_Time.Name = "Label_Units_Dwell_Time"
        Me.Label_Units_Dwell_Time.Size = New System.Drawing.Size(20, 13)
        Me.Label_Units_Dwell_Time.TabIndex = 24
        Me.Label_Units_Dwell_Time.Text = "ms"
        '
        'Label_Units_Stop_Freq
        '
        Me.Label_Units_Stop_Freq.AutoSize = True
        Me.Label_Units_Stop_Freq.Location = New System.Drawing.Point(346, 108)
        Me.Label_Units_Stop_Freq.Name = "Label_Units_Stop_Freq"
        Me.Label_Units_Stop_Freq.Size = New System.Drawing.Size(29, 13)
        Me.Label_Units_Stop_Freq.TabIndex = 23
        Me.Label_Units_Stop_Freq.Text = "MHz"
        '
        'Label_Units_Duration
        '
        Me.Label_Units_Duration.AutoSize = True
        Me.Label_Units_Duration.Location = New System.Drawing.Point(346, 88)
        Me.Label_Units_Duration.Name = "Label_Units_Duration"
        Me.Label_Units_Duration.Size = New System.Drawing.Size(20, 13)
        Me.Label_Units_Duration.TabIndex = 22
        Me.Label_Units_Duration.Text = "ms"
        '
        'Label_Units_Slope
        '
        Me.Label_Units_Slope.AutoSize = True
        Me.Label_Units_Slope.Location = New System.Drawing.Point(346, 69)
        Me.Label_Units_Slope.Name = "Label_Units_Slope"
        Me.Label_Units_Slope.Size = New System.Drawing.Size(47, 13)
        Me.Label_Units_Slope.TabIndex = 21
        Me.Label_Units_Slope.Text = "MHz/ms"
        '
        'Label_Units_Start_Freq
        '
        Me.Label_Units_Start_Freq.AutoSize = True
        Me.Label_Units_Start_Freq.Location = New System.Drawing.Point(346, 49)
        Me.Label_Units_Start_Freq.Name = "Label_Units_Start_Freq"
        Me.Label_Units_Start_Freq.Size = New System.Drawing.Size(29, 13)
        Me.Label_Units_Start_Freq.TabIndex = 20
        Me.Label_Units_Start_Freq.Text = "MHz"
        '
        'TextBox_Param_Dwell_Time
        '
        Me.TextBox_Param_Dwell_Time.Location = New System.Drawing.Point(143, 131)
        Me.TextBox_Param_Dwell_Time.Name = "TextBox_Param_Dwell_Time"
        Me.TextBox_Param_Dwell_Time.ReadOnly = True
        Me.TextBox_Param_Dwell_Time.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Param_Dwell_Time.TabIndex = 19
        Me.TextBox_Param_Dwell_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Param_Stop_Freq
        '
        Me.TextBox_Param_Stop_Freq.Location = New System.Drawing.Point(143, 105)
        Me.TextBox_Param_Stop_Freq.Name = "TextBox_Param_Stop_Freq"
        Me.TextBox_Param_Stop_Freq.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Param_Stop_Freq.TabIndex = 18
        Me.TextBox_Param_Stop_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Param_Duration
        '
        Me.TextBox_Param_Duration.Location = New System.Drawing.Point(143, 85)
        Me.TextBox_Param_Duration.Name = "TextBox_Param_Duration"
        Me.TextBox_Param_Duration.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Param_Duration.TabIndex = 17
        Me.TextBox_Param_Duration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Param_Slope
        '
        Me.TextBox_Param_Slope.Location = New System.Drawing.Point(143, 66)
        Me.TextBox_Param_Slope.Name = "TextBox_Param_Slope"
        Me.TextBox_Param_Slope.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Param_Slope.TabIndex = 16
        Me.TextBox_Param_Slope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Param_Start_Freq
        '
        Me.TextBox_Param_Start_Freq.Location = New System.Drawing.Point(143, 46)
        Me.TextBox_Param_Start_Freq.Name = "TextBox_Param_Start_Freq"
        Me.TextBox_Param_Start_Freq.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Param_Start_Freq.TabIndex = 15
        Me.TextBox_Param_Start_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Param_Error_Units
        '
        Me.Label_Param_Error_Units.AutoSize = True
        Me.Label_Param_Error_Units.Location = New System.Drawing.Point(485, 23)
        Me.Label_Param_Error_Units.Name = "Label_Param_Error_Units"
        Me.Label_Param_Error_Units.Size = New System.Drawing.Size(31, 13)
        Me.Label_Param_Error_Units.TabIndex = 14
        Me.Label_Param_Error_Units.Text = "Units"
        '
        'Label_Param_Value_Units
        '
        Me.Label_Param_Value_Units.AutoSize = True
        Me.Label_Param_Value_Units.Location = New System.Drawing.Point(346, 23)
        Me.Label_Param_Value_Units.Name = "Label_Param_Value_Units"
        Me.Label_Param_Value_Units.Size = New System.Drawing.Size(31, 13)
        Me.Label_Param_Value_Units.TabIndex = 13
        Me.Label_Param_Value_Units.Text = "Units"
        '
        'RadioButton_Calc_Stop_Freq
        '
        Me.RadioButton_Calc_Stop_Freq.AutoSize = True
        Me.RadioButton_Calc_Stop_Freq.Location = New System.Drawing.Point(96, 108)
        Me.RadioButton_Calc_Stop_Freq.Name = "RadioButton_Calc_Stop_Freq"
        Me.RadioButton_Calc_Stop_Freq.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calc_Stop_Freq.TabIndex = 12
        Me.RadioButton_Calc_Stop_Freq.UseVisualStyleBackColor = True
        '
        'RadioButton_Calc_Duration
        '
        Me.RadioButton_Calc_Duration.AutoSize = True
        Me.RadioButton_Calc_Duration.Location = New System.Drawing.Point(96, 88)
        Me.RadioButton_Calc_Duration.Name = "RadioButton_Calc_Duration"
        Me.RadioButton_Calc_Duration.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calc_Duration.TabIndex = 11
        Me.RadioButton_Calc_Duration.UseVisualStyleBackColor = True
        '
        'RadioButton_Calc_Slope
        '
        Me.RadioButton_Calc_Slope.AutoSize = True
        Me.RadioButton_Calc_Slope.Location = New System.Drawing.Point(96, 69)
        Me.RadioButton_Calc_Slope.Name = "RadioButton_Calc_Slope"
        Me.RadioButton_Calc_Slope.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calc_Slope.TabIndex = 10
        Me.RadioButton_Calc_Slope.UseVisualStyleBackColor = True
        '
        'RadioButton_Calc_Start_Freq
        '
        Me.RadioButton_Calc_Start_Freq.AutoSize = True
        Me.RadioButton_Calc_Start_Freq.Location = New System.Drawing.Point(96, 49)
        Me.RadioButton_Calc_Start_Freq.Name = "RadioButton_Calc_Start_Freq"
        Me.RadioButton_Calc_Start_Freq.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Calc_Start_Freq.TabIndex = 9
        Me.RadioButton_Calc_Start_Freq.UseVisualStyleBackColor = True
        '
        'Label_Param_Dwell_Time
        '
        Me.Label_Param_Dwell_Time.AutoSize = True
        Me.Label_Param_Dwell_Time.Location = New System.Drawing.Point(13, 134)
        Me.Label_Param_Dwell_Time.Name = "Label_Param_Dwell_Time"
        Me.Label_Param_Dwell_Time.Size = New System.Drawing.Size(59, 13)
        Me.Label_Param_Dwell_Time.TabIndex = 8
        Me.Label_Param_Dwell_Time.Text = "Dwell Time"
        '
        'Label_Param_Stop_Freq
        '
        Me.Label_Param_Stop_Freq.AutoSize = True
        Me.Label_Param_Stop_Freq.Location = New System.Drawing.Point(13, 108)
        Me.Label_Param_Stop_Freq.Name = "Label_Param_Stop_Freq"
        Me.Label_Param_Stop_Freq.Size = New System.Drawing.Size(53, 13)
        Me.Label_Param_Stop_Freq.TabIndex = 7
        Me.Label_Param_Stop_Freq.Text = "Stop Freq"
        '
        'Label_Param_Duration
        '
        Me.Label_Param_Duration.AutoSize = True
        Me.Label_Param_Duration.Location = New System.Drawing.Point(13, 88)
        Me.Label_Param_Duration.Name = "Label_Param_Duration"
        Me.Label_Param_Duration.Size = New System.Drawing.Size(47, 13)
        Me.Label_Param_Duration.TabIndex = 6
        Me.Label_Param_Duration.Text = "Duration"
        '
        'Label_Param_Slope
        '
        Me.Label_Param_Slope.AutoSize = True
        Me.Label_Param_Slope.Location = New System.Drawing.Point(13, 69)
        Me.Label_Param_Slope.Name = "Label_Param_Slope"
        Me.Label_Param_Slope.Size = New System.Drawing.Size(34, 13)
        Me.Label_Param_Slope.TabIndex = 5
        Me.Label_Param_Slope.Text = "Slope"
        '
        'Label_Param_Start_Freq
        '
        Me.Label_Param_Start_Freq.AutoSize = True
        Me.Label_Param_Start_Freq.Location = New System.Drawing.Point(13, 49)
        Me.Label_Param_Start_Freq.Name = "Label_Param_Start_Freq"
        Me.Label_Param_Start_Freq.Size = New System.Drawing.Size(53, 13)
        Me.Label_Param_Start_Freq.TabIndex = 4
        Me.Label_Param_Start_Freq.Text = "Start Freq"
        '
        'Label_Param_Rounding_Error
        '
        Me.Label_Param_Rounding_Error.AutoSize = True
        Me.Label_Param_Rounding_Error.Location = New System.Drawing.Point(395, 22)
        Me.Label_Param_Rounding_Error.Name = "Label_Param_Rounding_Error"
        Me.Label_Param_Rounding_Error.Size = New System.Drawing.Size(84, 13)
        Me.Label_Param_Rounding_Error.TabIndex = 3
        Me.Label_Param_Rounding_Error.Text = "Rouunding Error"
        '
        'Label_Param_Desired_Value
        '
        Me.Label_Param_Desired_Value.AutoSize = True
        Me.Label_Param_Desired_Value.Location = New System.Drawing.Point(158, 22)
        Me.Label_Param_Desired_Value.Name = "Label_Param_Desired_Value"
        Me.Label_Param_Desired_Value.Size = New System.Drawing.Size(73, 13)
        Me.Label_Param_Desired_Value.TabIndex = 2
        Me.Label_Param_Desired_Value.Text = "Desired Value"
        '
        'Label_Param_Calculated
        '
        Me.Label_Param_Calculated.AutoSize = True
        Me.Label_Param_Calculated.Location = New System.Drawing.Point(74, 23)
        Me.Label_Param_Calculated.Name = "Label_Param_Calculated"
        Me.Label_Param_Calculated.Size = New System.Drawing.Size(57, 13)
        Me.Label_Param_Calculated.TabIndex = 1
        Me.Label_Param_Calculated.Text = "Calculated"
        '
        'Label_Param_Name
        '
        Me.Label_Param_Name.AutoSize = True
        Me.Label_Param_Name.Location = New System.Drawing.Point(13, 23)
        Me.Label_Param_Name.Name = "Label_Param_Name"
        Me.Label_Param_Name.Size = New System.Drawing.Size(55, 13)
        Me.Label_Param_Name.TabIndex = 0
        Me.Label_Param_Name.Text = "Parameter"
        '
        'GroupBox_Primary_Regs
        '
        Me.GroupBox_Primary_Regs.Controls.Add(Me.Label_DWELLTIME_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.TextBox_DWELLTIME_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.TextBox_STEPS_NUM_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.TextBox_STEP_SIZE_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.Label_STEPS_NUM)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.Label_STEP_SIZE)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.TextBox_FDIV_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.TextBox_IDIV_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.Label_FRAC_REG)
        Me.GroupBox_Primary_Regs.Controls.Add(Me.Label_IDIV_REG)
        Me.GroupBox_Primary_Regs.Location = New System.Drawing.Point(3, 266)
        Me.GroupBox_Primary_Regs.Name = "GroupBox_Primary_Regs"
        Me.GroupBox_Primary_Regs.Size = New System.Drawing.Size(532, 70)
        Me.GroupBox_Primary_Regs.TabIndex = 1
        Me.GroupBox_Primary_Regs.TabStop = False
        Me.GroupBox_Primary_Regs.Text = "Primary Registers"
        '
        'Label_DWELLTIME_REG
        '
        Me.Label_DWELLTIME_REG.AutoSize = True
        Me.Label_DWELLTIME_REG.Location = New System.Drawing.Point(349, 22)
        Me.Label_DWELLTIME_REG.Name = "Label_DWELLTIME_REG"
        Me.Label_DWELLTIME_REG.Size = New System.Drawing.Size(45, 13)
        Me.Label_DWELLTIME_REG.TabIndex = 9
        Me.Label_DWELLTIME_REG.Text = "DWELL"
        '
        'TextBox_DWELLTIME_REG
        '
        Me.TextBox_DWELLTIME_REG.Location = New System.Drawing.Point(395, 22)
        Me.TextBox_DWELLTIME_REG.Name = "TextBox_DWELLTIME_REG"
        Me.TextBox_DWELLTIME_REG.ReadOnly = True
        Me.TextBox_DWELLTIME_REG.Size = New System.Drawing.Size(84, 20)
        Me.TextBox_DWELLTIME_REG.TabIndex = 8
        '
        'TextBox_STEPS_NUM_REG
        '
        Me.TextBox_STEPS_NUM_REG.Location = New System.Drawing.Point(234, 41)
        Me.TextBox_STEPS_NUM_REG.Name = "TextBox_STEPS_NUM_REG"
        Me.TextBox_STEPS_NUM_REG.ReadOnly = True
        Me.TextBox_STEPS_NUM_REG.Size = New System.Drawing.Size(84, 20)
        Me.TextBox_STEPS_NUM_REG.TabIndex = 7
        '
        'TextBox_STEP_SIZE_REG
        '
        Me.TextBox_STEP_SIZE_REG.Location = New System.Drawing.Point(234, 22)
        Me.TextBox_STEP_SIZE_REG.Name = "TextBox_STEP_SIZE_REG"
        Me.TextBox_STEP_SIZE_REG.ReadOnly = True
        Me.TextBox_STEP_SIZE_REG.Size = New System.Drawing.Size(84, 20)
        Me.TextBox_STEP_SIZE_REG.TabIndex = 6
        '
        'Label_STEPS_NUM
        '
        Me.Label_STEPS_NUM.AutoSize = True
        Me.Label_STEPS_NUM.Location = New System.Drawing.Point(158, 44)
        Me.Label_STEPS_NUM.Name = "Label_STEPS_NUM"
        Me.Label_STEPS_NUM.Size = New System.Drawing.Size(70, 13)
        Me.Label_STEPS_NUM.TabIndex = 5
        Me.Label_STEPS_NUM.Text = "STEPS NUM"
        '
        'Label_STEP_SIZE
        '
        Me.Label_STEP_SIZE.AutoSize = True
        Me.Label_STEP_SIZE.Location = New System.Drawing.Point(158, 25)
        Me.Label_STEP_SIZE.Name = "Label_STEP_SIZE"
        Me.Label_STEP_SIZE.Size = New System.Drawing.Size(62, 13)
        Me.Label_STEP_SIZE.TabIndex = 4
        Me.Label_STEP_SIZE.Text = "STEP SIZE"
        '
        'TextBox_FDIV_REG
        '
        Me.TextBox_FDIV_REG.Location = New System.Drawing.Point(52, 41)
        Me.TextBox_FDIV_REG.Name = "TextBox_FDIV_REG"
        Me.TextBox_FDIV_REG.ReadOnly = True
        Me.TextBox_FDIV_REG.Size = New System.Drawing.Size(84, 20)
        Me.TextBox_FDIV_REG.TabIndex = 3
        '
        'TextBox_IDIV_REG
        '
        Me.TextBox_IDIV_REG.Location = New System.Drawing.Point(52, 22)
        Me.TextBox_IDIV_REG.Name = "TextBox_IDIV_REG"
        Me.TextBox_IDIV_REG.ReadOnly = True
        Me.TextBox_IDIV_REG.Size = New System.Drawing.Size(84, 20)
        Me.TextBox_IDIV_REG.TabIndex = 2
        '
        'Label_FRAC_REG
        '
        Me.Label_FRAC_REG.AutoSize = True
        Me.Label_FRAC_REG.Location = New System.Drawing.Point(13, 44)
        Me.Label_FRAC_REG.Name = "Label_FRAC_REG"
        Me.Label_FRAC_REG.Size = New System.Drawing.Size(35, 13)
        Me.Label_FRAC_REG.TabIndex = 1
        Me.Label_FRAC_REG.Text = "FRAC"
        '
        'Label_IDIV_REG
        '
        Me.Label_IDIV_REG.AutoSize = True
        Me.Label_IDIV_REG.Location = New System.Drawing.Point(13, 25)
        Me.Label_IDIV_REG.Name = "Label_IDIV_REG"
        Me.Label_IDIV_REG.Size = New System.Drawing.Size(33, 13)
        Me.Label_IDIV_REG.TabIndex = 0
        Me.Label_IDIV_REG.Text = "INTG"
        '
        'GroupBox_GLOBALS
        '
        Me.GroupBox_GLOBALS.Controls.Add(Me.Label_RampStart_Status)
        Me.GroupBox_GLOBALS.Controls.Add(Me.TextBox_COMP_Freq)
        Me.GroupBox_GLOBALS.Controls.Add(Me.Label_COMP_Freq)
        Me.GroupBox_GLOBALS.Location = New System.Drawing.Point(3, 342)
        Me.GroupBox_GLOBALS.Name = "GroupBox_GLOBALS"
        Me.GroupBox_GLOBALS.Size = New System.Drawing.Size(532, 33)
        Me.GroupBox_GLOBALS.TabIndex = 2
        Me.GroupBox_GLOBALS.TabStop = False
        Me.GroupBox_GLOBALS.Text = "Globals"
        '
        'Label_RampStart_Status
        '
        Me.Label_RampStart_Status.AutoSize = True
        Me.Label_RampStart_Status.Location = New System.Drawing.Point(231, 16)
        Me.Label_RampStart_Status.Name = "Label_RampStart_Status"
        Me.Label_RampStart_Status.Size = New System.Drawing.Size(39, 13)
        Me.Label_RampStart_Status.TabIndex = 2
        Me.Label_RampStart_Status.Text = "Label1"
        '
        'TextBox_COMP_Freq
        '
        Me.TextBox_COMP_Freq.Location = New System.Drawing.Point(107, 9)
        Me.TextBox_COMP_Freq.Name = "TextBox_COMP_Freq"
        Me.TextBox_COMP_Freq.ReadOnly = True
        Me.TextBox_COMP_Freq.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_COMP_Freq.TabIndex = 1
        '
        'Label_COMP_Freq
        '
        Me.Label_COMP_Freq.AutoSize = True
        Me.Label_COMP_Freq.Location = New System.Drawing.Point(8, 16)
        Me.Label_COMP_Freq.Name = "Label_COMP_Freq"
        Me.Label_COMP_Freq.Size = New System.Drawing.Size(93, 13)
        Me.Label_COMP_Freq.TabIndex = 0
        Me.Label_COMP_Freq.Text = "COMP Freq [MHz]"
        '
        'Form_Ramp_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 379)
        Me.Controls.Add(Me.GroupBox_GLOBALS)
        Me.Controls.Add(Me.GroupBox_Primary_Regs)
        Me.Controls.Add(Me.GroupBox_Ramp_Input_Param)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_Ramp_Main"
        Me.Text = "Sweeper Interface"
        Me.GroupBox_Ramp_Input_Param.ResumeLayout(False)
        Me.GroupBox_Ramp_Input_Param.PerformLayout()
        Me.GroupBox_Primary_Regs.ResumeLayout(False)
        Me.GroupBox_Primary_Regs.PerformLayout()
        Me.GroupBox_GLOBALS.ResumeLayout(False)
        Me.GroupBox_GLOBALS.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Ramp_Input_Param As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Param_Stop_Freq As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Duration As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Slope As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Start_Freq As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Rounding_Error As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Desired_Value As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Calculated As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Name As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Error_Units As System.Windows.Forms.Label
    Friend WithEvents Label_Param_Value_Units As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Calc_Stop_Freq As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calc_Duration As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calc_Slope As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Calc_Start_Freq As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Param_Dwell_Time As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Start_Freq As System.Windows.Forms.Label
    Friend WithEvents TextBox_Param_Dwell_Time As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Param_Stop_Freq As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Param_Duration As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Param_Slope As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Param_Start_Freq As System.Windows.Forms.TextBox
    Friend WithEvents Label_Units_Stop_Freq As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Duration As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Slope As System.Windows.Forms.Label
    Friend WithEvents Button_Stop_Ramap As System.Windows.Forms.Button
    Friend WithEvents Button_Start_Ramp As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Units_Dwell_Time As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Err_Dwel_Time As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Err_Stop_Freq As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Err_Duration As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Err_Slope As System.Windows.Forms.Label
    Friend WithEvents Label_Units_Err_Start_Freq As System.Windows.Forms.Label
    Friend WithEvents TextBox_Err_Dwell_Time As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Err_Stop_Freq As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Err_Duration As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Err_Slope As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Err_Start_Freq As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_Primary_Regs As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_STEPS_NUM_REG As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_STEP_SIZE_REG As System.Windows.Forms.TextBox
    Friend WithEvents Label_STEPS_NUM As System.Windows.Forms.Label
    Friend WithEvents Label_STEP_SIZE As System.Windows.Forms.Label
    Friend WithEvents TextBox_FDIV_REG As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_IDIV_REG As System.Windows.Forms.TextBox
    Friend WithEvents Label_FRAC_REG As System.Windows.Forms.Label
    Friend WithEvents Label_IDIV_REG As System.Windows.Forms.Label
    Friend WithEvents Label_DWELLTIME_REG As System.Windows.Forms.Label
    Friend WithEvents TextBox_DWELLTIME_REG As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_GLOBALS As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_COMP_Freq As System.Windows.Forms.TextBox
    Friend WithEvents Label_COMP_Freq As System.Windows.Forms.Label
    Friend WithEvents Label_RampStart_Status As System.Windows.Forms.Label
    Friend WithEvents TextBox_Actual_Dwell_Time As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Actual_Stop_Freq As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Actual_Duration As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Actual_Slope As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Actual_Start_Freq As System.Windows.Forms.TextBox
    Friend WithEvents Label_Param_Actual_Value As System.Windows.Forms.Label
    Friend WithEvents CheckBox_SingleDirection As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ExternalTrigger As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SingleStep As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Update As System.Windows.Forms.Button
End Class
