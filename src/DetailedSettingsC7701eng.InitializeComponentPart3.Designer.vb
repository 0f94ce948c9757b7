Partial Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label2.Location = New System.Drawing.Point(119, 57)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "UP x20uA[13:7]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(117, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "DN x20uA[6:0]"
        '
        'group_reg01
        '
        Me.group_reg01.BackColor = System.Drawing.Color.LightGray
        Me.group_reg01.Controls.Add(Me.cmd_reg_01_write)
        Me.group_reg01.Controls.Add(Me.cmd_reg_01_read)
        Me.group_reg01.Controls.Add(Me.reg01_23)
        Me.group_reg01.Controls.Add(Me.reg01_22)
        Me.group_reg01.Controls.Add(Me.reg01_21)
        Me.group_reg01.Controls.Add(Me.reg01_20)
        Me.group_reg01.Controls.Add(Me.reg01_19)
        Me.group_reg01.Controls.Add(Me.reg01_18)
        Me.group_reg01.Controls.Add(Me.reg01_17)
        Me.group_reg01.Controls.Add(Me.reg01_16)
        Me.group_reg01.Controls.Add(Me.reg01_15)
        Me.group_reg01.Controls.Add(Me.reg01_14)
        Me.group_reg01.Controls.Add(Me.reg01_13)
        Me.group_reg01.Controls.Add(Me.reg01_12)
        Me.group_reg01.Controls.Add(Me.reg01_11)
        Me.group_reg01.Controls.Add(Me.reg01_10)
        Me.group_reg01.Controls.Add(Me.reg01_8)
        Me.group_reg01.Controls.Add(Me.reg01_0)
        Me.group_reg01.Controls.Add(Me.reg01_1)
        Me.group_reg01.Controls.Add(Me.reg01_7)
        Me.group_reg01.Controls.Add(Me.reg01_6)
        Me.group_reg01.Controls.Add(Me.reg01_5)
        Me.group_reg01.Controls.Add(Me.reg01_4)
        Me.group_reg01.Controls.Add(Me.reg01_3)
        Me.group_reg01.Controls.Add(Me.reg01_2)
        Me.group_reg01.Location = New System.Drawing.Point(5, 155)
        Me.group_reg01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Size = New System.Drawing.Size(285, 197)
        Me.group_reg01.TabIndex = 223
        Me.group_reg01.TabStop = False
        Me.group_reg01.Text = "Register 01h: Enables"
        '
        'cmd_reg_01_write
        '
        Me.cmd_reg_01_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_01_write.Location = New System.Drawing.Point(203, 110)
        Me.cmd_reg_01_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_01_write.Name = "cmd_reg_01_write"
        Me.cmd_reg_01_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_01_write.TabIndex = 50
        Me.cmd_reg_01_write.Text = "Write"
        Me.cmd_reg_01_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_01_read
        '
        Me.cmd_reg_01_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_01_read.Location = New System.Drawing.Point(203, 76)
        Me.cmd_reg_01_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_01_read.Name = "cmd_reg_01_read"
        Me.cmd_reg_01_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_01_read.TabIndex = 49
        Me.cmd_reg_01_read.Text = "Read"
        Me.cmd_reg_01_read.UseVisualStyleBackColor = True
        '
        'reg01_23
        '
        Me.reg01_23.AutoSize = True
        Me.reg01_23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_23.Location = New System.Drawing.Point(19, 661)
        Me.reg01_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_23.Name = "reg01_23"
        Me.reg01_23.Size = New System.Drawing.Size(90, 21)
        Me.reg01_23.TabIndex = 48
        Me.reg01_23.Text = "23: spare"
        Me.reg01_23.UseVisualStyleBackColor = True
        '
        'reg01_22
        '
        Me.reg01_22.AutoSize = True
        Me.reg01_22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_22.Location = New System.Drawing.Point(19, 633)
        Me.reg01_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_22.Name = "reg01_22"
        Me.reg01_22.Size = New System.Drawing.Size(90, 21)
        Me.reg01_22.TabIndex = 47
        Me.reg01_22.Text = "22: spare"
        Me.reg01_22.UseVisualStyleBackColor = True
        '
        'reg01_21
        '
        Me.reg01_21.AutoSize = True
        Me.reg01_21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_21.Location = New System.Drawing.Point(19, 604)
        Me.reg01_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_21.Name = "reg01_21"
        Me.reg01_21.Size = New System.Drawing.Size(274, 21)
        Me.reg01_21.TabIndex = 46
        Me.reg01_21.Text = "21: Enable VCO PRESCALER to digital"
        Me.reg01_21.UseVisualStyleBackColor = True
        '
        'reg01_20
        '
        Me.reg01_20.AutoSize = True
        Me.reg01_20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_20.Location = New System.Drawing.Point(19, 576)
        Me.reg01_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_20.Name = "reg01_20"
        Me.reg01_20.Size = New System.Drawing.Size(210, 21)
        Me.reg01_20.TabIndex = 45
        Me.reg01_20.Text = "20: Enable VCODIV to digital"
        Me.reg01_20.UseVisualStyleBackColor = True
        '
        'reg01_19
        '
        Me.reg01_19.AutoSize = True
        Me.reg01_19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_19.Location = New System.Drawing.Point(19, 545)
        Me.reg01_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_19.Name = "reg01_19"
        Me.reg01_19.Size = New System.Drawing.Size(194, 21)
        Me.reg01_19.TabIndex = 44
        Me.reg01_19.Text = "19: Enable XTAL to digital"
        Me.reg01_19.UseVisualStyleBackColor = True
        '
        'reg01_18
        '
        Me.reg01_18.AutoSize = True
        Me.reg01_18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_18.Location = New System.Drawing.Point(19, 517)
        Me.reg01_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_18.Name = "reg01_18"
        Me.reg01_18.Size = New System.Drawing.Size(173, 21)
        Me.reg01_18.TabIndex = 43
        Me.reg01_18.Text = "18: VCO Buffer Enable"
        Me.reg01_18.UseVisualStyleBackColor = True
        '
        'reg01_17
        '
        Me.reg01_17.AutoSize = True
        Me.reg01_17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_17.Location = New System.Drawing.Point(19, 489)
        Me.reg01_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_17.Name = "reg01_17"
        Me.reg01_17.Size = New System.Drawing.Size(210, 21)
        Me.reg01_17.TabIndex = 42
        Me.reg01_17.Text = "17: PFD Select (1-alg, 0-dig)"
        Me.reg01_17.UseVisualStyleBackColor = True
        '
        'reg01_16
        '
        Me.reg01_16.AutoSize = True
        Me.reg01_16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_16.Location = New System.Drawing.Point(19, 460)
        Me.reg01_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_16.Name = "reg01_16"
        Me.reg01_16.Size = New System.Drawing.Size(188, 21)
        Me.reg01_16.TabIndex = 41
        Me.reg01_16.Text = "16: Charge Pump Enable"
        Me.reg01_16.UseVisualStyleBackColor = True
        '
        'reg01_15
        '
        Me.reg01_15.AutoSize = True
        Me.reg01_15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_15.Location = New System.Drawing.Point(19, 432)
        Me.reg01_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_15.Name = "reg01_15"
        Me.reg01_15.Size = New System.Drawing.Size(129, 21)
        Me.reg01_15.TabIndex = 40
        Me.reg01_15.Text = "15: Bias Enable"
        Me.reg01_15.UseVisualStyleBackColor = True
        '
        'reg01_14
        '
        Me.reg01_14.AutoSize = True
        Me.reg01_14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_14.Location = New System.Drawing.Point(19, 402)
        Me.reg01_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_14.Name = "reg01_14"
        Me.reg01_14.Size = New System.Drawing.Size(271, 21)
        Me.reg01_14.TabIndex = 39
        Me.reg01_14.Text = "14: Enable Divided reference to digital"
        Me.reg01_14.UseVisualStyleBackColor = True
        '
        'reg01_13
        '
        Me.reg01_13.AutoSize = True
        Me.reg01_13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_13.Location = New System.Drawing.Point(19, 374)
        Me.reg01_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_13.Name = "reg01_13"
        Me.reg01_13.Size = New System.Drawing.Size(209, 21)
        Me.reg01_13.TabIndex = 38
        Me.reg01_13.Text = "13: Reference Buffer enable"
        Me.reg01_13.UseVisualStyleBackColor = True
        '
        'reg01_12
        '
        Me.reg01_12.AutoSize = True
        Me.reg01_12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_12.Location = New System.Drawing.Point(19, 346)
        Me.reg01_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_12.Name = "reg01_12"
        Me.reg01_12.Size = New System.Drawing.Size(242, 21)
        Me.reg01_12.TabIndex = 37
        Me.reg01_12.Text = "12: VCO Divider Enable to analog"
        Me.reg01_12.UseVisualStyleBackColor = True
        '
        'reg01_11
        '
        Me.reg01_11.AutoSize = True
        Me.reg01_11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_11.Location = New System.Drawing.Point(19, 318)
        Me.reg01_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_11.Name = "reg01_11"
        Me.reg01_11.Size = New System.Drawing.Size(90, 21)
        Me.reg01_11.TabIndex = 36
        Me.reg01_11.Text = "11: spare"
        Me.reg01_11.UseVisualStyleBackColor = True
        '
        'reg01_10
        '
        Me.reg01_10.AutoSize = True
        Me.reg01_10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_10.Location = New System.Drawing.Point(19, 289)
        Me.reg01_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_10.Name = "reg01_10"
        Me.reg01_10.Size = New System.Drawing.Size(288, 21)
        Me.reg01_10.TabIndex = 35
        Me.reg01_10.Text = "10: SAR PREP (Forces the VCO to a rail)"
        Me.reg01_10.UseVisualStyleBackColor = True
        '
        'reg01_8
        '
        Me.reg01_8.AutoSize = True
        Me.reg01_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_8.Location = New System.Drawing.Point(27, 175)
        Me.reg01_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_8.Name = "reg01_8"
        Me.reg01_8.Size = New System.Drawing.Size(115, 21)
        Me.reg01_8.TabIndex = 33
        Me.reg01_8.Text = "08: Reserved"
        Me.reg01_8.UseVisualStyleBackColor = True
        '
        'reg01_0
        '
        Me.reg01_0.AutoSize = True
        Me.reg01_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_0.Location = New System.Drawing.Point(12, 18)
        Me.reg01_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_0.Name = "reg01_0"
        Me.reg01_0.Size = New System.Drawing.Size(198, 21)
        Me.reg01_0.TabIndex = 32
        Me.reg01_0.Text = "00: Use PINs (1) or SPI (0)"
        Me.reg01_0.UseVisualStyleBackColor = True
        '
        'reg01_1
        '
        Me.reg01_1.AutoSize = True
        Me.reg01_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_1.Location = New System.Drawing.Point(12, 37)
        Me.reg01_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_1.Name = "reg01_1"
        Me.reg01_1.Size = New System.Drawing.Size(250, 21)
        Me.reg01_1.TabIndex = 31
        Me.reg01_1.Text = "01: CE From SPI (see REG17 also)"
        Me.reg01_1.UseVisualStyleBackColor = True
        '
        'reg01_7
        '
        Me.reg01_7.AutoSize = True
        Me.reg01_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_7.Location = New System.Drawing.Point(27, 155)
        Me.reg01_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_7.Name = "reg01_7"
        Me.reg01_7.Size = New System.Drawing.Size(180, 21)
        Me.reg01_7.TabIndex = 30
        Me.reg01_7.Text = "07: keep GPO driver on"
        Me.reg01_7.UseVisualStyleBackColor = True
        '
        'reg01_6
        '
        Me.reg01_6.AutoSize = True
        Me.reg01_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_6.Location = New System.Drawing.Point(27, 135)
        Me.reg01_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_6.Name = "reg01_6"
        Me.reg01_6.Size = New System.Drawing.Size(162, 21)
        Me.reg01_6.TabIndex = 29
        Me.reg01_6.Text = "06: keep VCO buf on"
        Me.reg01_6.UseVisualStyleBackColor = True
        '
        'reg01_5
        '
        Me.reg01_5.AutoSize = True
        Me.reg01_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_5.Location = New System.Drawing.Point(27, 114)
        Me.reg01_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_5.Name = "reg01_5"
        Me.reg01_5.Size = New System.Drawing.Size(154, 21)
        Me.reg01_5.TabIndex = 28
        Me.reg01_5.Text = "05: keep xtal buf on"
        Me.reg01_5.UseVisualStyleBackColor = True
        '
        'reg01_4
        '
        Me.reg01_4.AutoSize = True
        Me.reg01_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_4.Location = New System.Drawing.Point(27, 95)
        Me.reg01_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_4.Name = "reg01_4"
        Me.reg01_4.Size = New System.Drawing.Size(124, 21)
        Me.reg01_4.TabIndex = 27
        Me.reg01_4.Text = "04: keep cp on"
        Me.reg01_4.UseVisualStyleBackColor = True
        '
        'reg01_3
        '
        Me.reg01_3.AutoSize = True
        Me.reg01_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_3.Location = New System.Drawing.Point(27, 75)
        Me.reg01_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_3.Name = "reg01_3"
        Me.reg01_3.Size = New System.Drawing.Size(129, 21)
        Me.reg01_3.TabIndex = 26
        Me.reg01_3.Text = "03: keep pfd on"
        Me.reg01_3.UseVisualStyleBackColor = True
        '
        'reg01_2
        '
        Me.reg01_2.AutoSize = True
        Me.reg01_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg01_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_2.Location = New System.Drawing.Point(27, 55)
        Me.reg01_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.Size = New System.Drawing.Size(135, 21)
        Me.reg01_2.TabIndex = 25
        Me.reg01_2.Text = "02: keep bias on"
        Me.reg01_2.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox19.Controls.Add(Me.Label16)
        Me.GroupBox19.Controls.Add(Me.Label15)
        Me.GroupBox19.Controls.Add(Me.reg20_13_to_12)
        Me.GroupBox19.Controls.Add(Me.reg20_11_to_10)
        Me.GroupBox19.Controls.Add(Me.Label6)
        Me.GroupBox19.Controls.Add(Me.reg20_8_to_7)
        Me.GroupBox19.Controls.Add(Me.reg20_9)
        Me.GroupBox19.Controls.Add(Me.reg20_4)
        Me.GroupBox19.Controls.Add(Me.Label40)
        Me.GroupBox19.Controls.Add(Me.reg20_3_to_1)
        Me.GroupBox19.Controls.Add(Me.reg20_0)
        Me.GroupBox19.Controls.Add(Me.reg20_6)
        Me.GroupBox19.Controls.Add(Me.reg20_5)
        Me.GroupBox19.Controls.Add(Me.cmd_reg_20_write)
        Me.GroupBox19.Controls.Add(Me.cmd_reg_20_read)
        Me.GroupBox19.Location = New System.Drawing.Point(877, 375)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(292, 233)
        Me.GroupBox19.TabIndex = 237
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Register 14H: AUX SPI, Exact Freq"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(88, 203)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(158, 17)
        Me.Label16.TabIndex = 237
        Me.Label16.Text = "[13:12] AUXO Dis Mode"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(87, 182)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(167, 17)
        Me.Label15.TabIndex = 236
        Me.Label15.Text = "[11:10] GPO->AUX mode"
        '
        'reg20_13_to_12
        '
        Me.reg20_13_to_12.FormattingEnabled = True
        Me.reg20_13_to_12.Items.AddRange(New Object() {"0: go HiZ", "1: stay Driven", "2: go '1'", "3: go '0'"})
        Me.reg20_13_to_12.Location = New System.Drawing.Point(5, 203)
        Me.reg20_13_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_13_to_12.Name = "reg20_13_to_12"
        Me.reg20_13_to_12.Size = New System.Drawing.Size(77, 24)
        Me.reg20_13_to_12.TabIndex = 235
        '
        'reg20_11_to_10
        '
        Me.reg20_11_to_10.FormattingEnabled = True
        Me.reg20_11_to_10.Items.AddRange(New Object() {"0: Dis", "1: to [0]", "2: to [1]", "3: to [2]"})
        Me.reg20_11_to_10.Location = New System.Drawing.Point(5, 177)
        Me.reg20_11_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_11_to_10.Name = "reg20_11_to_10"
        Me.reg20_11_to_10.Size = New System.Drawing.Size(77, 24)
        Me.reg20_11_to_10.TabIndex = 234
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(87, 130)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 17)
        Me.Label6.TabIndex = 233
        Me.Label6.Text = "[8:7] ExactClk Dly"
        '
        'reg20_8_to_7
        '
        Me.reg20_8_to_7.FormattingEnabled = True
        Me.reg20_8_to_7.Items.AddRange(New Object() {"0: off", "1: ", "2: ", "3: 2ns"})
        Me.reg20_8_to_7.Location = New System.Drawing.Point(5, 121)
        Me.reg20_8_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_8_to_7.Name = "reg20_8_to_7"
        Me.reg20_8_to_7.Size = New System.Drawing.Size(77, 24)
        Me.reg20_8_to_7.TabIndex = 232
        '
        'reg20_9
        '
        Me.reg20_9.AutoSize = True
        Me.reg20_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_9.Location = New System.Drawing.Point(5, 153)
        Me.reg20_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_9.Name = "reg20_9"
        Me.reg20_9.Size = New System.Drawing.Size(181, 21)
        Me.reg20_9.TabIndex = 222
        Me.reg20_9.Text = "9: Exact Resync with CE"
        Me.reg20_9.UseVisualStyleBackColor = True
        '
        'reg20_4
        '
        Me.reg20_4.AutoSize = True
        Me.reg20_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_4.Location = New System.Drawing.Point(8, 64)
        Me.reg20_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_4.Name = "reg20_4"
        Me.reg20_4.Size = New System.Drawing.Size(210, 21)
        Me.reg20_4.TabIndex = 221
        Me.reg20_4.Text = "4: 3.3V (1) or 1.8V(0) Levels"
        Me.reg20_4.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label40.Location = New System.Drawing.Point(99, 38)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(115, 17)
        Me.Label40.TabIndex = 220
        Me.Label40.Text = "[3:1] Static Value"
        '
        'reg20_3_to_1
        '
        Me.reg20_3_to_1.Location = New System.Drawing.Point(19, 36)
        Me.reg20_3_to_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_3_to_1.Name = "reg20_3_to_1"
        Me.reg20_3_to_1.Size = New System.Drawing.Size(76, 22)
        Me.reg20_3_to_1.TabIndex = 219
        '
        'reg20_0
        '
        Me.reg20_0.AutoSize = True
        Me.reg20_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_0.Location = New System.Drawing.Point(8, 17)
        Me.reg20_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_0.Name = "reg20_0"
        Me.reg20_0.Size = New System.Drawing.Size(194, 21)
        Me.reg20_0.TabIndex = 218
        Me.reg20_0.Text = "0: Use as SPI(1), Static(0)"
        Me.reg20_0.UseVisualStyleBackColor = True
        '
        'reg20_6
        '
        Me.reg20_6.AutoSize = True
        Me.reg20_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_6.Location = New System.Drawing.Point(8, 101)
        Me.reg20_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_6.Name = "reg20_6"
        Me.reg20_6.Size = New System.Drawing.Size(138, 21)
        Me.reg20_6.TabIndex = 214
        Me.reg20_6.Text = "6: ExactClk Invert"
        Me.reg20_6.UseVisualStyleBackColor = True
        '
        'reg20_5
        '
        Me.reg20_5.AutoSize = True
        Me.reg20_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_5.Location = New System.Drawing.Point(8, 82)
        Me.reg20_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_5.Name = "reg20_5"
        Me.reg20_5.Size = New System.Drawing.Size(236, 21)
        Me.reg20_5.TabIndex = 213
        Me.reg20_5.Text = "5: Use PFD Ref clk for exact freq"
        Me.reg20_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_20_write
        '
        Me.cmd_reg_20_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_20_write.Location = New System.Drawing.Point(227, 47)
        Me.cmd_reg_20_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_20_write.Name = "cmd_reg_20_write"
        Me.cmd_reg_20_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_20_write.TabIndex = 205
        Me.cmd_reg_20_write.Text = "Write"
        Me.cmd_reg_20_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_20_read
        '
        Me.cmd_reg_20_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_20_read.Location = New System.Drawing.Point(227, 15)
        Me.cmd_reg_20_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_20_read.Name = "cmd_reg_20_read"
        Me.cmd_reg_20_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_20_read.TabIndex = 204
        Me.cmd_reg_20_read.Text = "Read"
        Me.cmd_reg_20_read.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox20.Controls.Add(Me.reg21_16)
        Me.GroupBox20.Controls.Add(Me.Label22)
        Me.GroupBox20.Controls.Add(Me.reg21_19_to_17)
        Me.GroupBox20.Controls.Add(Me.reg21_13_to_12)
        Me.GroupBox20.Controls.Add(Me.Label19)
        Me.GroupBox20.Controls.Add(Me.reg21_15_to_14)
        Me.GroupBox20.Controls.Add(Me.Label17)
        Me.GroupBox20.Controls.Add(Me.Label18)
        Me.GroupBox20.Controls.Add(Me.reg21_11_to_10)
        Me.GroupBox20.Controls.Add(Me.Label42)
        Me.GroupBox20.Controls.Add(Me.reg21_8_to_6)
        Me.GroupBox20.Controls.Add(Me.reg21_9)
        Me.GroupBox20.Controls.Add(Me.Label43)
        Me.GroupBox20.Controls.Add(Me.reg21_5_to_1)
        Me.GroupBox20.Controls.Add(Me.reg21_0)
        Me.GroupBox20.Controls.Add(Me.cmd_reg_21_write)
        Me.GroupBox20.Controls.Add(Me.cmd_reg_21_read)
        Me.GroupBox20.Location = New System.Drawing.Point(1171, 11)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox20.Size = New System.Drawing.Size(293, 260)
        Me.GroupBox20.TabIndex = 238
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Register 15H: Manual Tuning Caps"
        '
        'reg21_16
        '
        Me.reg21_16.AutoSize = True
        Me.reg21_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg21_16.Location = New System.Drawing.Point(5, 199)
        Me.reg21_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_16.Name = "reg21_16"
        Me.reg21_16.Size = New System.Drawing.Size(226, 21)
        Me.reg21_16.TabIndex = 248
        Me.reg21_16.Text = "16: Autoscale Icp with VCO/cap"
        Me.reg21_16.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(120, 229)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 17)
        Me.Label22.TabIndex = 247
        Me.Label22.Text = "[19:17] Icp Manual Gain"
        '
        'reg21_19_to_17
        '
        Me.reg21_19_to_17.FormattingEnabled = True
        Me.reg21_19_to_17.Items.AddRange(New Object() {"0: 0.5", "1: .", "2: . ", "3: . ", "4: .", "5: .", "6: .", "7: 1.0"})
        Me.reg21_19_to_17.Location = New System.Drawing.Point(5, 226)
        Me.reg21_19_to_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_19_to_17.Name = "reg21_19_to_17"
        Me.reg21_19_to_17.Size = New System.Drawing.Size(101, 24)
        Me.reg21_19_to_17.TabIndex = 246
        '
        'reg21_13_to_12
        '
        Me.reg21_13_to_12.FormattingEnabled = True
        Me.reg21_13_to_12.Items.AddRange(New Object() {"0: 0", "1: -2.8", "2: -4.6", "3: -8.8"})
        Me.reg21_13_to_12.Location = New System.Drawing.Point(4, 140)
        Me.reg21_13_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_13_to_12.Name = "reg21_13_to_12"
        Me.reg21_13_to_12.Size = New System.Drawing.Size(103, 24)
        Me.reg21_13_to_12.TabIndex = 245
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(117, 175)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(130, 17)
        Me.Label19.TabIndex = 244
        Me.Label19.Text = "[15:14] Icp Slop Adj"
        '
        'reg21_15_to_14
        '
        Me.reg21_15_to_14.FormattingEnabled = True
        Me.reg21_15_to_14.Items.AddRange(New Object() {"0: Disabled", "1: .5:1", "2: .4:1", "3: .3:1"})
        Me.reg21_15_to_14.Location = New System.Drawing.Point(4, 172)
        Me.reg21_15_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_15_to_14.Name = "reg21_15_to_14"
        Me.reg21_15_to_14.Size = New System.Drawing.Size(103, 24)
        Me.reg21_15_to_14.TabIndex = 243
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(115, 144)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(140, 17)
        Me.Label17.TabIndex = 241
        Me.Label17.Text = "[13:12] RF Atten (Int)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(113, 118)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 17)
        Me.Label18.TabIndex = 240
        Me.Label18.Text = "[11:10] RF Atten (Ext)"
        '
        'reg21_11_to_10
        '
        Me.reg21_11_to_10.FormattingEnabled = True
        Me.reg21_11_to_10.Items.AddRange(New Object() {"0: 0", "1: -2.8", "2: -4.6", "3: -8.8"})
        Me.reg21_11_to_10.Location = New System.Drawing.Point(4, 113)
        Me.reg21_11_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_11_to_10.Name = "reg21_11_to_10"
        Me.reg21_11_to_10.Size = New System.Drawing.Size(103, 24)
        Me.reg21_11_to_10.TabIndex = 238
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(95, 69)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(117, 17)
        Me.Label42.TabIndex = 223
        Me.Label42.Text = "[8:6] Forced VCO"
        '
        'reg21_8_to_6
        '
        Me.reg21_8_to_6.FormattingEnabled = True
        Me.reg21_8_to_6.Items.AddRange(New Object() {"000: H", "001: H", "010: MH", "011: MH", "100: ML", "101: ML", "110: L", "111: L"})
        Me.reg21_8_to_6.Location = New System.Drawing.Point(8, 62)
        Me.reg21_8_to_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_8_to_6.Name = "reg21_8_to_6"
        Me.reg21_8_to_6.Size = New System.Drawing.Size(77, 24)
        Me.reg21_8_to_6.TabIndex = 222
        '
        'reg21_9
        '
        Me.reg21_9.AutoSize = True
        Me.reg21_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg21_9.Location = New System.Drawing.Point(8, 91)
        Me.reg21_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_9.Name = "reg21_9"
        Me.reg21_9.Size = New System.Drawing.Size(255, 21)
        Me.reg21_9.TabIndex = 221
        Me.reg21_9.Text = "9: Allow Forced Curves from reg15h"
        Me.reg21_9.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(92, 41)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(113, 17)
        Me.Label43.TabIndex = 220
        Me.Label43.Text = "[5:1] Forced Cap"
        '
        'reg21_5_to_1
        '
        Me.reg21_5_to_1.Location = New System.Drawing.Point(8, 36)
        Me.reg21_5_to_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_5_to_1.Name = "reg21_5_to_1"
        Me.reg21_5_to_1.Size = New System.Drawing.Size(77, 22)
        Me.reg21_5_to_1.TabIndex = 219
        '
        'reg21_0
        '
        Me.reg21_0.AutoSize = True
        Me.reg21_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg21_0.Location = New System.Drawing.Point(8, 16)
        Me.reg21_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg21_0.Name = "reg21_0"
        Me.reg21_0.Size = New System.Drawing.Size(147, 21)
        Me.reg21_0.TabIndex = 218
        Me.reg21_0.Text = "0: Force Cal En Bit"
        Me.reg21_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_21_write
        '
        Me.cmd_reg_21_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_21_write.Location = New System.Drawing.Point(227, 50)
        Me.cmd_reg_21_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_21_write.Name = "cmd_reg_21_write"
        Me.cmd_reg_21_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_21_write.TabIndex = 205
        Me.cmd_reg_21_write.Text = "Write"
        Me.cmd_reg_21_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_21_read
        '
        Me.cmd_reg_21_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_21_read.Location = New System.Drawing.Point(227, 21)
        Me.cmd_reg_21_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_21_read.Name = "cmd_reg_21_read"
        Me.cmd_reg_21_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_21_read.TabIndex = 204
        Me.cmd_reg_21_read.Text = "Read"
        Me.cmd_reg_21_read.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox21.Controls.Add(Me.Label37)
        Me.GroupBox21.Controls.Add(Me.reg22_10)
        Me.GroupBox21.Controls.Add(Me.reg22_9_to_8)
        Me.GroupBox21.Controls.Add(Me.reg22_7_to_6)
        Me.GroupBox21.Controls.Add(Me.Label47)
        Me.GroupBox21.Controls.Add(Me.Label46)
        Me.GroupBox21.Controls.Add(Me.Label45)
        Me.GroupBox21.Controls.Add(Me.reg22_5_to_0)
        Me.GroupBox21.Controls.Add(Me.cmd_reg_22_write)
        Me.GroupBox21.Controls.Add(Me.cmd_reg_22_read)
        Me.GroupBox21.Location = New System.Drawing.Point(1171, 276)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox21.Size = New System.Drawing.Size(293, 138)
        Me.GroupBox21.TabIndex = 239
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Register 16H: VCO Divide Ratio/Gain"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(85, 108)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 17)
        Me.Label37.TabIndex = 230
        Me.Label37.Text = "[10] Divider Stage HiGain"
        '
        'reg22_10
        '
        Me.reg22_10.FormattingEnabled = True
        Me.reg22_10.Items.AddRange(New Object() {"0: Min", "1: Max"})
        Me.reg22_10.Location = New System.Drawing.Point(8, 101)
        Me.reg22_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_10.Name = "reg22_10"
        Me.reg22_10.Size = New System.Drawing.Size(77, 24)
        Me.reg22_10.TabIndex = 229
        '
        'reg22_9_to_8
        '
        Me.reg22_9_to_8.FormattingEnabled = True
        Me.reg22_9_to_8.Items.AddRange(New Object() {"0: - 9dB", "1: - 6dB", "2: - 3dB", "4: Max Gain"})
        Me.reg22_9_to_8.Location = New System.Drawing.Point(8, 73)
        Me.reg22_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_9_to_8.Name = "reg22_9_to_8"
        Me.reg22_9_to_8.Size = New System.Drawing.Size(77, 24)
        Me.reg22_9_to_8.TabIndex = 228
        '
        'reg22_7_to_6
        '
        Me.reg22_7_to_6.FormattingEnabled = True
        Me.reg22_7_to_6.Items.AddRange(New Object() {"0: - 9dB", "1: - 6dB", "2: - 3dB", "4: Max"})
        Me.reg22_7_to_6.Location = New System.Drawing.Point(8, 44)
        Me.reg22_7_to_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_7_to_6.Name = "reg22_7_to_6"
        Me.reg22_7_to_6.Size = New System.Drawing.Size(77, 24)
        Me.reg22_7_to_6.TabIndex = 224
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(85, 75)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(116, 17)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "[9:8] Mixer Power"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(85, 47)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(101, 17)
        Me.Label46.TabIndex = 225
        Me.Label46.Text = "[7:6] RF Power"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(85, 21)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(109, 17)
        Me.Label45.TabIndex = 220
        Me.Label45.Text = "[5:0] divide ratio"
        '
        'reg22_5_to_0
        '
        Me.reg22_5_to_0.Location = New System.Drawing.Point(8, 17)
        Me.reg22_5_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_5_to_0.Name = "reg22_5_to_0"
        Me.reg22_5_to_0.Size = New System.Drawing.Size(77, 22)
        Me.reg22_5_to_0.TabIndex = 219
        '
        'cmd_reg_22_write
        '
        Me.cmd_reg_22_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_22_write.Location = New System.Drawing.Point(204, 50)
        Me.cmd_reg_22_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_22_write.Name = "cmd_reg_22_write"
        Me.cmd_reg_22_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_22_write.TabIndex = 205
        Me.cmd_reg_22_write.Text = "Write"
        Me.cmd_reg_22_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_22_read
        '
        Me.cmd_reg_22_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_22_read.Location = New System.Drawing.Point(204, 21)
        Me.cmd_reg_22_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_22_read.Name = "cmd_reg_22_read"
        Me.cmd_reg_22_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_22_read.TabIndex = 204
        Me.cmd_reg_22_read.Text = "Read"
        Me.cmd_reg_22_read.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox23.Controls.Add(Me.Label26)
        Me.GroupBox23.Controls.Add(Me.reg24_19)
        Me.GroupBox23.Controls.Add(Me.reg24_20)
        Me.GroupBox23.Controls.Add(Me.reg24_17)
        Me.GroupBox23.Controls.Add(Me.reg24_18)
        Me.GroupBox23.Controls.Add(Me.reg24_15)
        Me.GroupBox23.Controls.Add(Me.reg24_16)
        Me.GroupBox23.Controls.Add(Me.reg24_11)
        Me.GroupBox23.Controls.Add(Me.reg24_12)
        Me.GroupBox23.Controls.Add(Me.reg24_13)
        Me.GroupBox23.Controls.Add(Me.reg24_14)
        Me.GroupBox23.Controls.Add(Me.reg24_9)
        Me.GroupBox23.Controls.Add(Me.reg24_10)
        Me.GroupBox23.Controls.Add(Me.reg24_7)
        Me.GroupBox23.Controls.Add(Me.reg24_8)
        Me.GroupBox23.Controls.Add(Me.reg24_5)
        Me.GroupBox23.Controls.Add(Me.reg24_6)
        Me.GroupBox23.Controls.Add(Me.reg24_3)
        Me.GroupBox23.Controls.Add(Me.reg24_4)
        Me.GroupBox23.Controls.Add(Me.reg24_2_to_0)
        Me.GroupBox23.Controls.Add(Me.Label54)
        Me.GroupBox23.Controls.Add(Me.Label53)
        Me.GroupBox23.Controls.Add(Me.Label52)
        Me.GroupBox23.Controls.Add(Me.Label51)
        Me.GroupBox23.Controls.Add(Me.Label48)
        Me.GroupBox23.Controls.Add(Me.Label49)
        Me.GroupBox23.Controls.Add(Me.Label50)
        Me.GroupBox23.Controls.Add(Me.cmd_reg_24_write)
        Me.GroupBox23.Controls.Add(Me.cmd_reg_24_read)
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox23.Location = New System.Drawing.Point(1171, 523)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(271, 144)
        Me.GroupBox23.TabIndex = 240
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Register 18h Bias"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label26.Location = New System.Drawing.Point(129, 121)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(125, 13)
        Me.Label26.TabIndex = 267
        Me.Label26.Text = "[20:15] Hmsb H, MH, ... L"
        '
        'reg24_19
        '
        Me.reg24_19.AutoSize = True
        Me.reg24_19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_19.Location = New System.Drawing.Point(27, 118)
        Me.reg24_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_19.Name = "reg24_19"
        Me.reg24_19.Size = New System.Drawing.Size(18, 17)
        Me.reg24_19.TabIndex = 266
        Me.reg24_19.UseVisualStyleBackColor = True
        '
        'reg24_20
        '
        Me.reg24_20.AutoSize = True
        Me.reg24_20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_20.Location = New System.Drawing.Point(8, 118)
        Me.reg24_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_20.Name = "reg24_20"
        Me.reg24_20.Size = New System.Drawing.Size(18, 17)
        Me.reg24_20.TabIndex = 265
        Me.reg24_20.UseVisualStyleBackColor = True
        '
        'reg24_17
        '
        Me.reg24_17.AutoSize = True
        Me.reg24_17.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_17.Location = New System.Drawing.Point(67, 118)
        Me.reg24_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_17.Name = "reg24_17"
        Me.reg24_17.Size = New System.Drawing.Size(18, 17)
        Me.reg24_17.TabIndex = 264
        Me.reg24_17.UseVisualStyleBackColor = True
        '
        'reg24_18
        '
        Me.reg24_18.AutoSize = True
        Me.reg24_18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_18.Location = New System.Drawing.Point(48, 118)
        Me.reg24_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_18.Name = "reg24_18"
        Me.reg24_18.Size = New System.Drawing.Size(18, 17)
        Me.reg24_18.TabIndex = 263
        Me.reg24_18.UseVisualStyleBackColor = True
        '
        'reg24_15
        '
        Me.reg24_15.AutoSize = True
        Me.reg24_15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_15.Location = New System.Drawing.Point(107, 118)
        Me.reg24_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_15.Name = "reg24_15"
        Me.reg24_15.Size = New System.Drawing.Size(18, 17)
        Me.reg24_15.TabIndex = 262
        Me.reg24_15.UseVisualStyleBackColor = True
        '
        'reg24_16
        '
        Me.reg24_16.AutoSize = True
        Me.reg24_16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_16.Location = New System.Drawing.Point(88, 118)
        Me.reg24_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_16.Name = "reg24_16"
        Me.reg24_16.Size = New System.Drawing.Size(18, 17)
        Me.reg24_16.TabIndex = 261
        Me.reg24_16.UseVisualStyleBackColor = True
        '
        'reg24_11
        '
        Me.reg24_11.AutoSize = True
        Me.reg24_11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_11.Location = New System.Drawing.Point(151, 94)
        Me.reg24_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_11.Name = "reg24_11"
        Me.reg24_11.Size = New System.Drawing.Size(18, 17)
        Me.reg24_11.TabIndex = 260
        Me.reg24_11.UseVisualStyleBackColor = True
        '
        'reg24_12
        '
        Me.reg24_12.AutoSize = True
        Me.reg24_12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_12.Location = New System.Drawing.Point(133, 94)
        Me.reg24_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_12.Name = "reg24_12"
        Me.reg24_12.Size = New System.Drawing.Size(18, 17)
        Me.reg24_12.TabIndex = 259
        Me.reg24_12.UseVisualStyleBackColor = True
        '
        'reg24_13
        '
        Me.reg24_13.AutoSize = True
        Me.reg24_13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_13.Location = New System.Drawing.Point(25, 97)
        Me.reg24_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_13.Name = "reg24_13"
        Me.reg24_13.Size = New System.Drawing.Size(18, 17)
        Me.reg24_13.TabIndex = 258
        Me.reg24_13.UseVisualStyleBackColor = True
        '
        'reg24_14
        '
        Me.reg24_14.AutoSize = True
        Me.reg24_14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_14.Location = New System.Drawing.Point(8, 97)
        Me.reg24_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_14.Name = "reg24_14"
        Me.reg24_14.Size = New System.Drawing.Size(18, 17)
        Me.reg24_14.TabIndex = 257
        Me.reg24_14.UseVisualStyleBackColor = True
        '
        'reg24_9
        '
        Me.reg24_9.AutoSize = True
        Me.reg24_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_9.Location = New System.Drawing.Point(25, 71)
        Me.reg24_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_9.Name = "reg24_9"
        Me.reg24_9.Size = New System.Drawing.Size(18, 17)
        Me.reg24_9.TabIndex = 256
        Me.reg24_9.UseVisualStyleBackColor = True
        '
        'reg24_10
        '
        Me.reg24_10.AutoSize = True
        Me.reg24_10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_10.Location = New System.Drawing.Point(8, 71)
        Me.reg24_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_10.Name = "reg24_10"
        Me.reg24_10.Size = New System.Drawing.Size(18, 17)
        Me.reg24_10.TabIndex = 255
        Me.reg24_10.UseVisualStyleBackColor = True
        '
        'reg24_7
        '
        Me.reg24_7.AutoSize = True
        Me.reg24_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_7.Location = New System.Drawing.Point(151, 71)
        Me.reg24_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_7.Name = "reg24_7"
        Me.reg24_7.Size = New System.Drawing.Size(18, 17)
        Me.reg24_7.TabIndex = 254
        Me.reg24_7.UseVisualStyleBackColor = True
        '
        'reg24_8
        '
        Me.reg24_8.AutoSize = True
        Me.reg24_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_8.Location = New System.Drawing.Point(136, 71)
        Me.reg24_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_8.Name = "reg24_8"
        Me.reg24_8.Size = New System.Drawing.Size(18, 17)
        Me.reg24_8.TabIndex = 253
        Me.reg24_8.UseVisualStyleBackColor = True
        '
        'reg24_5
        '
        Me.reg24_5.AutoSize = True
        Me.reg24_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_5.Location = New System.Drawing.Point(24, 49)
        Me.reg24_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_5.Name = "reg24_5"
        Me.reg24_5.Size = New System.Drawing.Size(18, 17)
        Me.reg24_5.TabIndex = 252
        Me.reg24_5.UseVisualStyleBackColor = True
        '
        'reg24_6
        '
        Me.reg24_6.AutoSize = True
        Me.reg24_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_6.Location = New System.Drawing.Point(8, 49)
        Me.reg24_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_6.Name = "reg24_6"
        Me.reg24_6.Size = New System.Drawing.Size(18, 17)
        Me.reg24_6.TabIndex = 251
        Me.reg24_6.UseVisualStyleBackColor = True
        '
        'reg24_3
        '
        Me.reg24_3.AutoSize = True
        Me.reg24_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_3.Location = New System.Drawing.Point(151, 49)
        Me.reg24_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_3.Name = "reg24_3"
        Me.reg24_3.Size = New System.Drawing.Size(18, 17)
        Me.reg24_3.TabIndex = 250
        Me.reg24_3.UseVisualStyleBackColor = True
        '
        'reg24_4
        '
        Me.reg24_4.AutoSize = True
        Me.reg24_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_4.Location = New System.Drawing.Point(136, 49)
        Me.reg24_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_4.Name = "reg24_4"
        Me.reg24_4.Size = New System.Drawing.Size(18, 17)
        Me.reg24_4.TabIndex = 249
        Me.reg24_4.UseVisualStyleBackColor = True
        '
        'reg24_2_to_0
        '
        Me.reg24_2_to_0.FormattingEnabled = True
        Me.reg24_2_to_0.Items.AddRange(New Object() {"0: Min Bias", "1: ", "2: ", "3: ", "4: ", "5: ", "6: ", "7: Max Bias"})
        Me.reg24_2_to_0.Location = New System.Drawing.Point(9, 18)
        Me.reg24_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg24_2_to_0.Name = "reg24_2_to_0"
        Me.reg24_2_to_0.Size = New System.Drawing.Size(76, 24)
        Me.reg24_2_to_0.TabIndex = 236
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label54.Location = New System.Drawing.Point(45, 98)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 13)
        Me.Label54.TabIndex = 235
        Me.Label54.Text = "[14:13] output buf"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label53.Location = New System.Drawing.Point(175, 98)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 13)
        Me.Label53.TabIndex = 233
        Me.Label53.Text = "[12:11] mixer buf"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label52.Location = New System.Drawing.Point(41, 74)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 13)
        Me.Label52.TabIndex = 231
        Me.Label52.Text = "[10:9] Prst Slope"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label51.Location = New System.Drawing.Point(175, 76)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(74, 13)
        Me.Label51.TabIndex = 229
        Me.Label51.Text = "[8:7] Presetcal"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label48.Location = New System.Drawing.Point(55, 52)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 13)
        Me.Label48.TabIndex = 227
        Me.Label48.Text = "[6:5] Limiter"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label49.Location = New System.Drawing.Point(175, 52)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 225
        Me.Label49.Text = "[4:3] PLL buf"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label50.Location = New System.Drawing.Point(88, 31)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 220
        Me.Label50.Text = "[2:0] VCO bias"
        '
        'cmd_reg_24_write
        '
        Me.cmd_reg_24_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_24_write.Location = New System.Drawing.Point(200, 0)
        Me.cmd_reg_24_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_24_write.Name = "cmd_reg_24_write"
        Me.cmd_reg_24_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_24_write.TabIndex = 205
        Me.cmd_reg_24_write.Text = "Write"
        Me.cmd_reg_24_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_24_read
        '
        Me.cmd_reg_24_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_24_read.Location = New System.Drawing.Point(132, 1)
        Me.cmd_reg_24_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_24_read.Name = "cmd_reg_24_read"
        Me.cmd_reg_24_read.Size = New System.Drawing.Size(68, 26)
        Me.cmd_reg_24_read.TabIndex = 204
        Me.cmd_reg_24_read.Text = "Read"
        Me.cmd_reg_24_read.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox24.Controls.Add(Me.Label35)
        Me.GroupBox24.Controls.Add(Me.reg25_20)
        Me.GroupBox24.Controls.Add(Me.reg25_21)
        Me.GroupBox24.Controls.Add(Me.reg25_22)
        Me.GroupBox24.Controls.Add(Me.reg25_23)
        Me.GroupBox24.Controls.Add(Me.Label39)
        Me.GroupBox24.Controls.Add(Me.reg25_16)
        Me.GroupBox24.Controls.Add(Me.reg25_17)
        Me.GroupBox24.Controls.Add(Me.reg25_18)
        Me.GroupBox24.Controls.Add(Me.reg25_19)
        Me.GroupBox24.Controls.Add(Me.Label44)
        Me.GroupBox24.Controls.Add(Me.Label55)
        Me.GroupBox24.Controls.Add(Me.Label62)
        Me.GroupBox24.Controls.Add(Me.Label63)
        Me.GroupBox24.Controls.Add(Me.reg25_8)
        Me.GroupBox24.Controls.Add(Me.reg25_9)
        Me.GroupBox24.Controls.Add(Me.reg25_10)
        Me.GroupBox24.Controls.Add(Me.reg25_11)
        Me.GroupBox24.Controls.Add(Me.reg25_12)
        Me.GroupBox24.Controls.Add(Me.reg25_13)
        Me.GroupBox24.Controls.Add(Me.reg25_14)
        Me.GroupBox24.Controls.Add(Me.reg25_15)
        Me.GroupBox24.Controls.Add(Me.Label65)
        Me.GroupBox24.Controls.Add(Me.Label66)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Controls.Add(Me.Label41)
        Me.GroupBox24.Controls.Add(Me.Label38)
        Me.GroupBox24.Controls.Add(Me.reg25_0)
        Me.GroupBox24.Controls.Add(Me.reg25_1)
        Me.GroupBox24.Controls.Add(Me.reg25_2)
        Me.GroupBox24.Controls.Add(Me.reg25_3)
        Me.GroupBox24.Controls.Add(Me.reg25_4)
        Me.GroupBox24.Controls.Add(Me.reg25_5)
        Me.GroupBox24.Controls.Add(Me.reg25_6)
    End Sub

End Class
