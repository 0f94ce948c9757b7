Partial Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        reg06_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg06_8.Location = New System.Drawing.Point(7, 84)
        reg06_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg06_8.Name = "reg06_8"
        reg06_8.Size = New System.Drawing.Size(169, 21)
        reg06_8.TabIndex = 28
        reg06_8.Text = "08: Autoseed DSM En"
        reg06_8.UseVisualStyleBackColor = True
        '
        'reg06_7
        '
        reg06_7.AutoSize = True
        reg06_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg06_7.Location = New System.Drawing.Point(7, 66)
        reg06_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg06_7.Name = "reg06_7"
        reg06_7.Size = New System.Drawing.Size(134, 21)
        reg06_7.TabIndex = 27
        reg06_7.Text = "07: Bypass DSM"
        reg06_7.UseVisualStyleBackColor = True
        '
        'TabPageReg7
        '
        TabPageReg7.BackColor = System.Drawing.Color.LightGray
        TabPageReg7.Controls.Add(GroupBox4)
        TabPageReg7.Location = New System.Drawing.Point(4, 131)
        TabPageReg7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg7.Name = "TabPageReg7"
        TabPageReg7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg7.Size = New System.Drawing.Size(317, 503)
        TabPageReg7.TabIndex = 6
        TabPageReg7.Text = "07h"
        '
        'GroupBox4
        '
        GroupBox4.BackColor = System.Drawing.Color.LightGray
        GroupBox4.Controls.Add(reg07_10)
        GroupBox4.Controls.Add(reg07_21)
        GroupBox4.Controls.Add(reg07_20)
        GroupBox4.Controls.Add(reg07_19)
        GroupBox4.Controls.Add(label299)
        GroupBox4.Controls.Add(reg07_13_to_12)
        GroupBox4.Controls.Add(reg07_11)
        GroupBox4.Controls.Add(reg07_2_to_0)
        GroupBox4.Controls.Add(cmd_reg_07_write)
        GroupBox4.Controls.Add(Label56)
        GroupBox4.Controls.Add(cmd_reg_07_read)
        GroupBox4.Controls.Add(reg07_14)
        GroupBox4.Controls.Add(reg07_15)
        GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox4.Location = New System.Drawing.Point(8, 11)
        GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox4.Size = New System.Drawing.Size(299, 306)
        GroupBox4.TabIndex = 232
        GroupBox4.TabStop = False
        GroupBox4.Text = "Register 07h: Lock Detect"
        '
        'reg07_10
        '
        reg07_10.AutoSize = True
        reg07_10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg07_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_10.Location = New System.Drawing.Point(9, 52)
        reg07_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_10.Name = "reg07_10"
        reg07_10.Size = New System.Drawing.Size(197, 21)
        reg07_10.TabIndex = 205
        reg07_10.Text = "10:  Reserved – Program 0"
        reg07_10.UseVisualStyleBackColor = True
        '
        'reg07_21
        '
        reg07_21.AutoSize = True
        reg07_21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg07_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_21.Location = New System.Drawing.Point(9, 210)
        reg07_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_21.Name = "reg07_21"
        reg07_21.Size = New System.Drawing.Size(193, 21)
        reg07_21.TabIndex = 204
        reg07_21.Text = "21: Reserved – Program 1"
        reg07_21.UseVisualStyleBackColor = True
        '
        'reg07_20
        '
        reg07_20.AutoSize = True
        reg07_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_20.Location = New System.Drawing.Point(9, 190)
        reg07_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_20.Name = "reg07_20"
        reg07_20.Size = New System.Drawing.Size(178, 21)
        reg07_20.TabIndex = 203
        reg07_20.Text = "20: LD Training Trigger"
        reg07_20.UseVisualStyleBackColor = True
        '
        'reg07_19
        '
        reg07_19.AutoSize = True
        reg07_19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg07_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_19.Location = New System.Drawing.Point(9, 169)
        reg07_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_19.Name = "reg07_19"
        reg07_19.Size = New System.Drawing.Size(193, 21)
        reg07_19.TabIndex = 202
        reg07_19.Text = "19: Reserved – Program 0"
        reg07_19.UseVisualStyleBackColor = True
        '
        'label299
        '
        label299.AutoSize = True
        label299.Location = New System.Drawing.Point(92, 100)
        label299.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        label299.Name = "label299"
        label299.Size = New System.Drawing.Size(195, 17)
        label299.TabIndex = 199
        label299.Text = "[13:12] Reserved – Program 0"
        '
        'reg07_13_to_12
        '
        reg07_13_to_12.FormattingEnabled = True
        reg07_13_to_12.Items.AddRange(New Object() {"0: dis", "1: >2ns", "2:", "3: > 10ns"})
        reg07_13_to_12.Location = New System.Drawing.Point(9, 94)
        reg07_13_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_13_to_12.Name = "reg07_13_to_12"
        reg07_13_to_12.Size = New System.Drawing.Size(73, 25)
        reg07_13_to_12.TabIndex = 198
        '
        'reg07_11
        '
        reg07_11.AutoSize = True
        reg07_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_11.Location = New System.Drawing.Point(9, 73)
        reg07_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_11.Name = "reg07_11"
        reg07_11.Size = New System.Drawing.Size(124, 21)
        reg07_11.TabIndex = 195
        reg07_11.Text = "11:  LD Enable"
        reg07_11.UseVisualStyleBackColor = True
        '
        'reg07_2_to_0
        '
        reg07_2_to_0.FormattingEnabled = True
        reg07_2_to_0.Items.AddRange(New Object() {"0: 5", "1: 32", "2: 96", "3: 256", "4: 512", "5: 2048", "6: 8192", "7: 65535"})
        reg07_2_to_0.Location = New System.Drawing.Point(8, 18)
        reg07_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_2_to_0.Name = "reg07_2_to_0"
        reg07_2_to_0.Size = New System.Drawing.Size(81, 25)
        reg07_2_to_0.TabIndex = 194
        '
        'cmd_reg_07_write
        '
        cmd_reg_07_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_07_write.Location = New System.Drawing.Point(227, 256)
        cmd_reg_07_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_07_write.Name = "cmd_reg_07_write"
        cmd_reg_07_write.Size = New System.Drawing.Size(59, 28)
        cmd_reg_07_write.TabIndex = 190
        cmd_reg_07_write.Text = "Write"
        cmd_reg_07_write.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label56.Location = New System.Drawing.Point(93, 21)
        Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(106, 17)
        Label56.TabIndex = 186
        Label56.Text = "LD Counts [2:0]"
        '
        'cmd_reg_07_read
        '
        cmd_reg_07_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_07_read.Location = New System.Drawing.Point(227, 225)
        cmd_reg_07_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_07_read.Name = "cmd_reg_07_read"
        cmd_reg_07_read.Size = New System.Drawing.Size(59, 28)
        cmd_reg_07_read.TabIndex = 68
        cmd_reg_07_read.Text = "Read"
        cmd_reg_07_read.UseVisualStyleBackColor = True
        '
        'reg07_14
        '
        reg07_14.AutoSize = True
        reg07_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_14.Location = New System.Drawing.Point(9, 123)
        reg07_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_14.Name = "reg07_14"
        reg07_14.Size = New System.Drawing.Size(189, 21)
        reg07_14.TabIndex = 188
        reg07_14.Text = "14: LD Mode – Program 1"
        reg07_14.UseVisualStyleBackColor = True
        '
        'reg07_15
        '
        reg07_15.AutoSize = True
        reg07_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg07_15.Location = New System.Drawing.Point(9, 146)
        reg07_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg07_15.Name = "reg07_15"
        reg07_15.Size = New System.Drawing.Size(194, 21)
        reg07_15.TabIndex = 189
        reg07_15.Text = "15: Reserved - Program 0"
        reg07_15.UseVisualStyleBackColor = True
        '
        'TabPageReg8
        '
        TabPageReg8.BackColor = System.Drawing.Color.LightGray
        TabPageReg8.Controls.Add(GroupBox10)
        TabPageReg8.Location = New System.Drawing.Point(4, 131)
        TabPageReg8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg8.Name = "TabPageReg8"
        TabPageReg8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg8.Size = New System.Drawing.Size(317, 503)
        TabPageReg8.TabIndex = 7
        TabPageReg8.Text = "08h"
        '
        'GroupBox10
        '
        GroupBox10.BackColor = System.Drawing.Color.LightGray
        GroupBox10.Controls.Add(reg08_23)
        GroupBox10.Controls.Add(reg08_22)
        GroupBox10.Controls.Add(reg08_21)
        GroupBox10.Controls.Add(reg08_20)
        GroupBox10.Controls.Add(reg08_18)
        GroupBox10.Controls.Add(Label5)
        GroupBox10.Controls.Add(Label3)
        GroupBox10.Controls.Add(reg08_17_to_15)
        GroupBox10.Controls.Add(reg08_14_to_12)
        GroupBox10.Controls.Add(reg08_19)
        GroupBox10.Controls.Add(reg08_11)
        GroupBox10.Controls.Add(reg08_10)
        GroupBox10.Controls.Add(reg08_9)
        GroupBox10.Controls.Add(reg08_8)
        GroupBox10.Controls.Add(reg08_7)
        GroupBox10.Controls.Add(reg08_6)
        GroupBox10.Controls.Add(reg08_5)
        GroupBox10.Controls.Add(reg08_4)
        GroupBox10.Controls.Add(reg08_3)
        GroupBox10.Controls.Add(reg08_2)
        GroupBox10.Controls.Add(cmd_reg_08_write)
        GroupBox10.Controls.Add(cmd_reg_08_read)
        GroupBox10.Controls.Add(reg08_1)
        GroupBox10.Controls.Add(reg08_0)
        GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox10.Location = New System.Drawing.Point(8, 5)
        GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox10.Size = New System.Drawing.Size(303, 459)
        GroupBox10.TabIndex = 233
        GroupBox10.TabStop = False
        GroupBox10.Text = "Register 08h: Analog Enable"
        '
        'reg08_23
        '
        reg08_23.AutoSize = True
        reg08_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_23.Location = New System.Drawing.Point(8, 399)
        reg08_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_23.Name = "reg08_23"
        reg08_23.Size = New System.Drawing.Size(119, 21)
        reg08_23.TabIndex = 91
        reg08_23.Text = "23: PTAT_CPI"
        reg08_23.UseVisualStyleBackColor = True
        '
        'reg08_22
        '
        reg08_22.AutoSize = True
        reg08_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_22.Location = New System.Drawing.Point(8, 379)
        reg08_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_22.Name = "reg08_22"
        reg08_22.Size = New System.Drawing.Size(217, 21)
        reg08_22.TabIndex = 90
        reg08_22.Text = "22: 3.3V I/O (1) or 1.8V IO (0)"
        reg08_22.UseVisualStyleBackColor = True
        '
        'reg08_21
        '
        reg08_21.AutoSize = True
        reg08_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_21.Location = New System.Drawing.Point(8, 358)
        reg08_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_21.Name = "reg08_21"
        reg08_21.Size = New System.Drawing.Size(281, 21)
        reg08_21.TabIndex = 89
        reg08_21.Text = "21:LVPECL Ref in Mode En 1=en, 0=dis"
        reg08_21.UseVisualStyleBackColor = True
        '
        'reg08_20
        '
        reg08_20.AutoSize = True
        reg08_20.BackColor = System.Drawing.Color.LightGray
        reg08_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        reg08_20.ForeColor = System.Drawing.SystemColors.ControlText
        reg08_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_20.Location = New System.Drawing.Point(8, 338)
        reg08_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_20.Name = "reg08_20"
        reg08_20.Size = New System.Drawing.Size(273, 19)
        reg08_20.TabIndex = 88
        reg08_20.Text = "20: Ref in Z select: 200 Ohm (0) 100 Ohm (1)"
        reg08_20.UseVisualStyleBackColor = False
        '
        'reg08_18
        '
        reg08_18.AutoSize = True
        reg08_18.ForeColor = System.Drawing.SystemColors.ControlText
        reg08_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_18.Location = New System.Drawing.Point(8, 295)
        reg08_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_18.Name = "reg08_18"
        reg08_18.Size = New System.Drawing.Size(185, 21)
        reg08_18.TabIndex = 87
        reg08_18.Text = "18: Reserved Program 0"
        reg08_18.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(109, 272)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(154, 17)
        Label5.TabIndex = 83
        Label5.Text = "DivRsyc En/bias[17:15]"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label3.Location = New System.Drawing.Point(108, 246)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(146, 17)
        Label3.TabIndex = 82
        Label3.Text = "RF Buf En/bias[14:12]"
        '
        'reg08_17_to_15
        '
        reg08_17_to_15.FormattingEnabled = True
        reg08_17_to_15.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        reg08_17_to_15.Location = New System.Drawing.Point(8, 268)
        reg08_17_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_17_to_15.Name = "reg08_17_to_15"
        reg08_17_to_15.Size = New System.Drawing.Size(91, 25)
        reg08_17_to_15.TabIndex = 81
        '
        'reg08_14_to_12
        '
        reg08_14_to_12.FormattingEnabled = True
        reg08_14_to_12.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        reg08_14_to_12.Location = New System.Drawing.Point(8, 242)
        reg08_14_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_14_to_12.Name = "reg08_14_to_12"
        reg08_14_to_12.Size = New System.Drawing.Size(91, 25)
        reg08_14_to_12.TabIndex = 80
        '
        'reg08_19
        '
        reg08_19.AutoSize = True
        reg08_19.ForeColor = System.Drawing.SystemColors.ControlText
        reg08_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_19.Location = New System.Drawing.Point(8, 316)
        reg08_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_19.Name = "reg08_19"
        reg08_19.Size = New System.Drawing.Size(240, 21)
        reg08_19.TabIndex = 86
        reg08_19.Text = "19: Front End Divide-by-2 Enable"
        reg08_19.UseVisualStyleBackColor = True
        '
        'reg08_11
        '
        reg08_11.AutoSize = True
        reg08_11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_11.Location = New System.Drawing.Point(8, 222)
        reg08_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_11.Name = "reg08_11"
        reg08_11.Size = New System.Drawing.Size(170, 21)
        reg08_11.TabIndex = 79
        reg08_11.Text = "11: CP Opamp Enable"
        reg08_11.UseVisualStyleBackColor = True
        '
        'reg08_10
        '
        reg08_10.AutoSize = True
        reg08_10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_10.Location = New System.Drawing.Point(8, 203)
        reg08_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_10.Name = "reg08_10"
        reg08_10.Size = New System.Drawing.Size(281, 21)
        reg08_10.TabIndex = 78
        reg08_10.Text = "10: VCO Buff and  NDivider Bias Enable"
        reg08_10.UseVisualStyleBackColor = True
        '
        'reg08_9
        '
        reg08_9.AutoSize = True
        reg08_9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_9.Location = New System.Drawing.Point(8, 185)
        reg08_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_9.Name = "reg08_9"
        reg08_9.Size = New System.Drawing.Size(156, 21)
        reg08_9.TabIndex = 77
        reg08_9.Text = "09: NDivider Enable"
        reg08_9.UseVisualStyleBackColor = True
        '
        'reg08_8
        '
        reg08_8.AutoSize = True
        reg08_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_8.Location = New System.Drawing.Point(8, 166)
        reg08_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_8.Name = "reg08_8"
        reg08_8.Size = New System.Drawing.Size(208, 21)
        reg08_8.TabIndex = 76
        reg08_8.Text = "08: Bypass Div Synch Reset"
        reg08_8.UseVisualStyleBackColor = True
        '
        'reg08_7
        '
        reg08_7.AutoSize = True
        reg08_7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_7.Location = New System.Drawing.Point(8, 146)
        reg08_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_7.Name = "reg08_7"
        reg08_7.Size = New System.Drawing.Size(185, 21)
        reg08_7.TabIndex = 75
        reg08_7.Text = "07: PS/Mcnt Logic RSTB"
        reg08_7.UseVisualStyleBackColor = True
        '
        'reg08_6
        '
        reg08_6.AutoSize = True
        reg08_6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_6.Location = New System.Drawing.Point(8, 127)
        reg08_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_6.Name = "reg08_6"
        reg08_6.Size = New System.Drawing.Size(137, 21)
        reg08_6.TabIndex = 74
        reg08_6.Text = "06: Reserved (1)"
        reg08_6.UseVisualStyleBackColor = True
        '
        'reg08_5
        '
        reg08_5.AutoSize = True
        reg08_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_5.Location = New System.Drawing.Point(8, 107)
        reg08_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_5.Name = "reg08_5"
        reg08_5.Size = New System.Drawing.Size(227, 21)
        reg08_5.TabIndex = 73
        reg08_5.Text = "05: GPO/LDO/SDO pad enable"
        reg08_5.UseVisualStyleBackColor = True
        '
        'reg08_4
        '
        reg08_4.AutoSize = True
        reg08_4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_4.Location = New System.Drawing.Point(8, 90)
        reg08_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_4.Name = "reg08_4"
        reg08_4.Size = New System.Drawing.Size(226, 21)
        reg08_4.TabIndex = 72
        reg08_4.Text = "04: VCO Path RF buffer enable"
        reg08_4.UseVisualStyleBackColor = True
        '
        'reg08_3
        '
        reg08_3.AutoSize = True
        reg08_3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_3.Location = New System.Drawing.Point(8, 71)
        reg08_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_3.Name = "reg08_3"
        reg08_3.Size = New System.Drawing.Size(182, 21)
        reg08_3.TabIndex = 71
        reg08_3.Text = "03: ref path  buff enable"
        reg08_3.UseVisualStyleBackColor = True
        '
        'reg08_2
        '
        reg08_2.AutoSize = True
        reg08_2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_2.Location = New System.Drawing.Point(8, 53)
        reg08_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_2.Name = "reg08_2"
        reg08_2.Size = New System.Drawing.Size(128, 21)
        reg08_2.TabIndex = 70
        reg08_2.Text = "02: PFD enable"
        reg08_2.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_write
        '
        cmd_reg_08_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_08_write.Location = New System.Drawing.Point(237, 425)
        cmd_reg_08_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_08_write.Name = "cmd_reg_08_write"
        cmd_reg_08_write.Size = New System.Drawing.Size(56, 28)
        cmd_reg_08_write.TabIndex = 69
        cmd_reg_08_write.Text = "Write"
        cmd_reg_08_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_read
        '
        cmd_reg_08_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_08_read.Location = New System.Drawing.Point(237, 394)
        cmd_reg_08_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_08_read.Name = "cmd_reg_08_read"
        cmd_reg_08_read.Size = New System.Drawing.Size(56, 28)
        cmd_reg_08_read.TabIndex = 68
        cmd_reg_08_read.Text = "Read"
        cmd_reg_08_read.UseVisualStyleBackColor = True
        '
        'reg08_1
        '
        reg08_1.AutoSize = True
        reg08_1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_1.Location = New System.Drawing.Point(8, 34)
        reg08_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_1.Name = "reg08_1"
        reg08_1.Size = New System.Drawing.Size(119, 21)
        reg08_1.TabIndex = 28
        reg08_1.Text = "01: CP enable"
        reg08_1.UseVisualStyleBackColor = True
        '
        'reg08_0
        '
        reg08_0.AutoSize = True
        reg08_0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg08_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg08_0.Location = New System.Drawing.Point(8, 17)
        reg08_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg08_0.Name = "reg08_0"
        reg08_0.Size = New System.Drawing.Size(127, 21)
        reg08_0.TabIndex = 27
        reg08_0.Text = "00: bias enable"
        reg08_0.UseVisualStyleBackColor = True
        '
        'TabPageReg9
        '
        TabPageReg9.BackColor = System.Drawing.Color.LightGray
        TabPageReg9.Controls.Add(group_reg09)
        TabPageReg9.Location = New System.Drawing.Point(4, 131)
        TabPageReg9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg9.Name = "TabPageReg9"
        TabPageReg9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg9.Size = New System.Drawing.Size(317, 503)
        TabPageReg9.TabIndex = 8
        TabPageReg9.Text = "09h"
        '
        'group_reg09
        '
        group_reg09.BackColor = System.Drawing.Color.LightGray
        group_reg09.Controls.Add(reg09_23)
        group_reg09.Controls.Add(reg09_22)
        group_reg09.Controls.Add(reg09_21)
        group_reg09.Controls.Add(cmd_reg_09_write)
        group_reg09.Controls.Add(cmd_reg_09_read)
        group_reg09.Controls.Add(reg09_6_to_0)
        group_reg09.Controls.Add(reg09_13_to_7)
        group_reg09.Controls.Add(reg09_20_to_14)
        group_reg09.Controls.Add(Label4)
        group_reg09.Controls.Add(Label2)
        group_reg09.Controls.Add(Label1)
        group_reg09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        group_reg09.Location = New System.Drawing.Point(8, 7)
        group_reg09.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        group_reg09.Name = "group_reg09"
        group_reg09.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        group_reg09.Size = New System.Drawing.Size(293, 226)
        group_reg09.TabIndex = 224
        group_reg09.TabStop = False
        group_reg09.Text = "Register 09h: CP Currents / Bist VDIV"
        '
        'reg09_23
        '
        reg09_23.AutoSize = True
        reg09_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        reg09_23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg09_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg09_23.Location = New System.Drawing.Point(12, 143)
        reg09_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg09_23.Name = "reg09_23"
        reg09_23.Size = New System.Drawing.Size(91, 21)
        reg09_23.TabIndex = 86
        reg09_23.Text = "23: HiKcp"
        reg09_23.UseVisualStyleBackColor = True
        '
        'reg09_22
        '
        reg09_22.AutoSize = True
        reg09_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        reg09_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg09_22.Location = New System.Drawing.Point(12, 121)
        reg09_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg09_22.Name = "reg09_22"
        reg09_22.Size = New System.Drawing.Size(109, 21)
        reg09_22.TabIndex = 85
        reg09_22.Text = "22: Leak DN"
        reg09_22.UseVisualStyleBackColor = True
        '
        'reg09_21
        '
        reg09_21.AutoSize = True
        reg09_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        reg09_21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg09_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg09_21.Location = New System.Drawing.Point(12, 103)
        reg09_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg09_21.Name = "reg09_21"
        reg09_21.Size = New System.Drawing.Size(108, 21)
        reg09_21.TabIndex = 84
        reg09_21.Text = "21: Leak UP"
        reg09_21.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_write
        '
        cmd_reg_09_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_09_write.Location = New System.Drawing.Point(229, 183)
        cmd_reg_09_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_09_write.Name = "cmd_reg_09_write"
        cmd_reg_09_write.Size = New System.Drawing.Size(56, 30)
        cmd_reg_09_write.TabIndex = 52
        cmd_reg_09_write.Text = "Write"
        cmd_reg_09_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_read
        '
        cmd_reg_09_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_09_read.Location = New System.Drawing.Point(229, 149)
        cmd_reg_09_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_09_read.Name = "cmd_reg_09_read"
        cmd_reg_09_read.Size = New System.Drawing.Size(56, 30)
        cmd_reg_09_read.TabIndex = 51
        cmd_reg_09_read.Text = "Read"
        cmd_reg_09_read.UseVisualStyleBackColor = True
        '
        'reg09_6_to_0
        '
        reg09_6_to_0.FormattingEnabled = True
        reg09_6_to_0.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        reg09_6_to_0.Location = New System.Drawing.Point(8, 23)
        reg09_6_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg09_6_to_0.Name = "reg09_6_to_0"
        reg09_6_to_0.Size = New System.Drawing.Size(113, 25)
        reg09_6_to_0.TabIndex = 13
        '
        'reg09_13_to_7
        '
        reg09_13_to_7.FormattingEnabled = True
        reg09_13_to_7.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        reg09_13_to_7.Location = New System.Drawing.Point(8, 49)
        reg09_13_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg09_13_to_7.Name = "reg09_13_to_7"
        reg09_13_to_7.Size = New System.Drawing.Size(113, 25)
        reg09_13_to_7.TabIndex = 12
        '
        'reg09_20_to_14
        '
        reg09_20_to_14.FormattingEnabled = True
        reg09_20_to_14.Items.AddRange(New Object() {"0: 0 mA", "1: 0.005 mA", "2: 0.01 mA", "3: 0.015 mA", "4: 0.02 mA", "5: 0.025 mA", "6: 0.03 mA", "7: 0.035 mA", "8: 0.04 mA", "9: 0.045 mA", "10: 0.05 mA", "11: 0.055 mA", "12: 0.06 mA", "13: 0.065 mA", "14: 0.07 mA", "15: 0.075 mA", "16: 0.08 mA", "17: 0.085 mA", "18: 0.09 mA", "19: 0.095 mA", "20: 0.1 mA", "21: 0.105 mA", "22: 0.11 mA", "23: 0.115 mA", "24: 0.12 mA", "25: 0.125 mA", "26: 0.13 mA", "27: 0.135 mA", "28: 0.14 mA", "29: 0.145 mA", "30: 0.15 mA", "31: 0.155 mA", "32: 0.16 mA", "33: 0.165 mA", "34: 0.17 mA", "35: 0.175 mA", "36: 0.18 mA", "37: 0.185 mA", "38: 0.19 mA", "39: 0.195 mA", "40: 0.2 mA", "41: 0.205 mA", "42: 0.21 mA", "43: 0.215 mA", "44: 0.22 mA", "45: 0.225 mA", "46: 0.23 mA", "47: 0.235 mA", "48: 0.24 mA", "49: 0.245 mA", "50: 0.25 mA", "51: 0.255 mA", "52: 0.26 mA", "53: 0.265 mA", "54: 0.27 mA", "55: 0.275 mA", "56: 0.28 mA", "57: 0.285 mA", "58: 0.29 mA", "59: 0.295 mA", "60: 0.3 mA", "61: 0.305 mA", "62: 0.31 mA", "63: 0.315 mA", "64: 0.32 mA", "65: 0.325 mA", "66: 0.33 mA", "67: 0.335 mA", "68: 0.34 mA", "69: 0.345 mA", "70: 0.35 mA", "71: 0.355 mA", "72: 0.36 mA", "73: 0.365 mA", "74: 0.37 mA", "75: 0.375 mA", "76: 0.38 mA", "77: 0.385 mA", "78: 0.39 mA", "79: 0.395 mA", "80: 0.4 mA", "81: 0.405 mA", "82: 0.41 mA", "83: 0.415 mA", "84: 0.42 mA", "85: 0.425 mA", "86: 0.43 mA", "87: 0.435 mA", "88: 0.44 mA", "89: 0.445 mA", "90: 0.45 mA", "91: 0.455 mA", "92: 0.46 mA", "93: 0.465 mA", "94: 0.47 mA", "95: 0.475 mA", "96: 0.48 mA", "97: 0.485 mA", "98: 0.49 mA", "99: 0.495 mA", "100: 0.5 mA", "101: 0.505 mA", "102: 0.51 mA", "103: 0.515 mA", "104: 0.52 mA", "105: 0.525 mA", "106: 0.53 mA", "107: 0.535 mA", "108: 0.54 mA", "109: 0.545 mA", "110: 0.55 mA", "111: 0.555 mA", "112: 0.56 mA", "113: 0.565 mA", "114: 0.57 mA", "115: 0.575 mA", "116: 0.58 mA", "117: 0.585 mA", "118: 0.59 mA", "119: 0.595 mA", "120: 0.6 mA", "121: 0.605 mA", "122: 0.61 mA", "123: 0.615 mA", "124: 0.62 mA", "125: 0.625 mA", "126: 0.63 mA", "127: 0.635 mA"})
        reg09_20_to_14.Location = New System.Drawing.Point(8, 75)
        reg09_20_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg09_20_to_14.Name = "reg09_20_to_14"
        reg09_20_to_14.Size = New System.Drawing.Size(113, 25)
        reg09_20_to_14.TabIndex = 9
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label4.Location = New System.Drawing.Point(119, 84)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(153, 17)
        Label4.TabIndex = 6
        Label4.Text = "Leak Mag x5uA [20:14]"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label2.Location = New System.Drawing.Point(119, 57)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(106, 17)
        Label2.TabIndex = 3
        Label2.Text = "UP x20uA[13:7]"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(117, 25)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(99, 17)
        Label1.TabIndex = 2
        Label1.Text = "DN x20uA[6:0]"
        '
        'TabPageReg0Ah
        '
        TabPageReg0Ah.BackColor = System.Drawing.Color.LightGray
        TabPageReg0Ah.Controls.Add(GroupBox12)
        TabPageReg0Ah.Location = New System.Drawing.Point(4, 131)
        TabPageReg0Ah.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Ah.Name = "TabPageReg0Ah"
        TabPageReg0Ah.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Ah.Size = New System.Drawing.Size(317, 503)
        TabPageReg0Ah.TabIndex = 9
        TabPageReg0Ah.Text = "0Ah"
        '
        'GroupBox12
        '
        GroupBox12.BackColor = System.Drawing.Color.LightGray
        GroupBox12.Controls.Add(Label10)
        GroupBox12.Controls.Add(reg10_17_to_0)
        GroupBox12.Controls.Add(cmd_reg_10_write)
        GroupBox12.Controls.Add(cmd_reg_10_read)
        GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox12.Location = New System.Drawing.Point(8, 9)
        GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox12.Size = New System.Drawing.Size(299, 180)
        GroupBox12.TabIndex = 234
        GroupBox12.TabStop = False
        GroupBox12.Text = "Register 0AH: Reserved"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(131, 53)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(145, 17)
        Label10.TabIndex = 71
        Label10.Text = "[17:0] program 1800h"
        '
        'reg10_17_to_0
        '
        reg10_17_to_0.Location = New System.Drawing.Point(13, 48)
        reg10_17_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg10_17_to_0.Name = "reg10_17_to_0"
        reg10_17_to_0.Size = New System.Drawing.Size(108, 23)
        reg10_17_to_0.TabIndex = 70
        '
        'cmd_reg_10_write
        '
        cmd_reg_10_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_10_write.Location = New System.Drawing.Point(225, 130)
        cmd_reg_10_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_10_write.Name = "cmd_reg_10_write"
        cmd_reg_10_write.Size = New System.Drawing.Size(59, 28)
        cmd_reg_10_write.TabIndex = 69
        cmd_reg_10_write.Text = "Write"
        cmd_reg_10_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_read
        '
        cmd_reg_10_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_10_read.Location = New System.Drawing.Point(225, 96)
        cmd_reg_10_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_10_read.Name = "cmd_reg_10_read"
        cmd_reg_10_read.Size = New System.Drawing.Size(59, 28)
        cmd_reg_10_read.TabIndex = 68
        cmd_reg_10_read.Text = "Read"
        cmd_reg_10_read.UseVisualStyleBackColor = True
        '
        'TabPageReg0Bh
        '
        TabPageReg0Bh.BackColor = System.Drawing.Color.LightGray
        TabPageReg0Bh.Controls.Add(GroupBox1)
        TabPageReg0Bh.Location = New System.Drawing.Point(4, 131)
        TabPageReg0Bh.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Bh.Name = "TabPageReg0Bh"
        TabPageReg0Bh.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Bh.Size = New System.Drawing.Size(317, 503)
        TabPageReg0Bh.TabIndex = 10
        TabPageReg0Bh.Text = "0Bh"
        '
        'GroupBox1
        '
        GroupBox1.BackColor = System.Drawing.Color.LightGray
        GroupBox1.Controls.Add(Label7)
        GroupBox1.Controls.Add(reg11_21_to_20)
        GroupBox1.Controls.Add(cmd_reg_11_write)
        GroupBox1.Controls.Add(Label34)
        GroupBox1.Controls.Add(Label33)
        GroupBox1.Controls.Add(Label32)
        GroupBox1.Controls.Add(reg11_18_to_17)
        GroupBox1.Controls.Add(reg11_16_to_15)
        GroupBox1.Controls.Add(reg11_14_to_12)
        GroupBox1.Controls.Add(reg11_10)
        GroupBox1.Controls.Add(reg11_11)
        GroupBox1.Controls.Add(reg11_9)
        GroupBox1.Controls.Add(reg11_4)
        GroupBox1.Controls.Add(reg11_3)
        GroupBox1.Controls.Add(cmd_reg_11_read)
        GroupBox1.Controls.Add(Label8)
        GroupBox1.Controls.Add(reg11_2_to_0)
        GroupBox1.Controls.Add(reg11_6)
        GroupBox1.Controls.Add(reg11_5)
        GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.Location = New System.Drawing.Point(4, 7)
        GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox1.Size = New System.Drawing.Size(295, 310)
        GroupBox1.TabIndex = 225
        GroupBox1.TabStop = False
        GroupBox1.Text = "Register 0Bh: PFD/CP Control"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(107, 209)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(179, 17)
        Label7.TabIndex = 224
        Label7.Text = "Divider Pulse Width [21:20]"
        '
        'reg11_21_to_20
        '
        reg11_21_to_20.ForeColor = System.Drawing.SystemColors.ScrollBar
        reg11_21_to_20.FormattingEnabled = True
        reg11_21_to_20.Items.AddRange(New Object() {"00: Short (Default)", "01: Med", "10: Long", "11: Longest"})
        reg11_21_to_20.Location = New System.Drawing.Point(5, 203)
        reg11_21_to_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_21_to_20.Name = "reg11_21_to_20"
        reg11_21_to_20.Size = New System.Drawing.Size(99, 25)
        reg11_21_to_20.TabIndex = 223
        '
        'cmd_reg_11_write
        '
        cmd_reg_11_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_11_write.Location = New System.Drawing.Point(231, 273)
        cmd_reg_11_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_11_write.Name = "cmd_reg_11_write"
        cmd_reg_11_write.Size = New System.Drawing.Size(56, 28)
        cmd_reg_11_write.TabIndex = 52
        cmd_reg_11_write.Text = "Write"
        cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label34.Location = New System.Drawing.Point(109, 182)
        Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(155, 17)
        Label34.TabIndex = 222
        Label34.Text = "Mcnt Clk Gating [18:17]"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label33.Location = New System.Drawing.Point(111, 155)
        Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(156, 17)
        Label33.TabIndex = 221
        Label33.Text = "CP OpAmp Bias [16:15]"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label32.Location = New System.Drawing.Point(108, 128)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(105, 17)
        Label32.TabIndex = 220
        Label32.Text = "PS Bias [14:12]"
        '
        'reg11_18_to_17
        '
        reg11_18_to_17.ForeColor = System.Drawing.SystemColors.ScrollBar
        reg11_18_to_17.FormattingEnabled = True
        reg11_18_to_17.Items.AddRange(New Object() {"0: Mcounter off (N<31)", "1: N <128", "2: N <1023", "3: all clocks on"})
        reg11_18_to_17.Location = New System.Drawing.Point(5, 175)
        reg11_18_to_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_18_to_17.Name = "reg11_18_to_17"
        reg11_18_to_17.Size = New System.Drawing.Size(99, 25)
        reg11_18_to_17.TabIndex = 219
        '
        'reg11_16_to_15
        '
        reg11_16_to_15.ForeColor = System.Drawing.SystemColors.ScrollBar
        reg11_16_to_15.FormattingEnabled = True
        reg11_16_to_15.Items.AddRange(New Object() {"0", "1", "2", "3"})
        reg11_16_to_15.Location = New System.Drawing.Point(5, 148)
        reg11_16_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_16_to_15.Name = "reg11_16_to_15"
        reg11_16_to_15.Size = New System.Drawing.Size(99, 25)
        reg11_16_to_15.TabIndex = 218
        '
        'reg11_14_to_12
        '
        reg11_14_to_12.ForeColor = System.Drawing.SystemColors.ScrollBar
        reg11_14_to_12.FormattingEnabled = True
        reg11_14_to_12.ItemHeight = 17
        reg11_14_to_12.Items.AddRange(New Object() {"000: Nominal", "001: +20% RF buffer", "010: +25% ResyncLatch ", "011: ", "100: +50% 2/3s, rstLog, buffer", "101:", "110:", "111:"})
        reg11_14_to_12.Location = New System.Drawing.Point(5, 121)
        reg11_14_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_14_to_12.Name = "reg11_14_to_12"
        reg11_14_to_12.Size = New System.Drawing.Size(99, 25)
        reg11_14_to_12.TabIndex = 217
        '
        'reg11_10
        '
        reg11_10.AutoSize = True
        reg11_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_10.Location = New System.Drawing.Point(139, 81)
        reg11_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_10.Name = "reg11_10"
        reg11_10.Size = New System.Drawing.Size(134, 21)
        reg11_10.TabIndex = 57
        reg11_10.Text = "10: Force CP Dn"
        reg11_10.UseVisualStyleBackColor = True
        '
        'reg11_11
        '
        reg11_11.AutoSize = True
        reg11_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_11.Location = New System.Drawing.Point(139, 102)
        reg11_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_11.Name = "reg11_11"
        reg11_11.Size = New System.Drawing.Size(138, 21)
        reg11_11.TabIndex = 56
        reg11_11.Text = "11: Force CP Mid"
        reg11_11.UseVisualStyleBackColor = True
        '
        'reg11_9
        '
        reg11_9.AutoSize = True
        reg11_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_9.Location = New System.Drawing.Point(137, 60)
        reg11_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_9.Name = "reg11_9"
        reg11_9.Size = New System.Drawing.Size(134, 21)
        reg11_9.TabIndex = 55
        reg11_9.Text = "09: Force CP Up"
        reg11_9.UseVisualStyleBackColor = True
        '
        'reg11_4
        '
        reg11_4.AutoSize = True
        reg11_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_4.Location = New System.Drawing.Point(8, 59)
        reg11_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_4.Name = "reg11_4"
        reg11_4.Size = New System.Drawing.Size(119, 21)
        reg11_4.TabIndex = 54
        reg11_4.Text = "04: PFD Swap"
        reg11_4.UseVisualStyleBackColor = True
        '
        'reg11_3
        '
        reg11_3.AutoSize = True
        reg11_3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        reg11_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_3.Location = New System.Drawing.Point(8, 39)
        reg11_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_3.Name = "reg11_3"
        reg11_3.Size = New System.Drawing.Size(130, 21)
        reg11_3.TabIndex = 53
        reg11_3.Text = "03: Short Inputs"
        reg11_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        cmd_reg_11_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_11_read.Location = New System.Drawing.Point(231, 242)
        cmd_reg_11_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_11_read.Name = "cmd_reg_11_read"
        cmd_reg_11_read.Size = New System.Drawing.Size(56, 28)
        cmd_reg_11_read.TabIndex = 51
        cmd_reg_11_read.Text = "Read"
        cmd_reg_11_read.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(85, 23)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(76, 17)
        Label8.TabIndex = 50
        Label8.Text = "Delay [2:0]"
        '
        'reg11_2_to_0
        '
        reg11_2_to_0.ForeColor = System.Drawing.SystemColors.ScrollBar
        reg11_2_to_0.FormattingEnabled = True
        reg11_2_to_0.Items.AddRange(New Object() {"0: ~1ns", "1: ~1.7ns", "2: ~2.4ns", "3: ~3ns ", "4: unused", "5: unused", "6: unused", "7: unused"})
        reg11_2_to_0.Location = New System.Drawing.Point(5, 15)
        reg11_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_2_to_0.Name = "reg11_2_to_0"
        reg11_2_to_0.Size = New System.Drawing.Size(77, 25)
        reg11_2_to_0.TabIndex = 49
        '
        'reg11_6
        '
        reg11_6.AutoSize = True
        reg11_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_6.Location = New System.Drawing.Point(8, 101)
        reg11_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_6.Name = "reg11_6"
        reg11_6.Size = New System.Drawing.Size(124, 21)
        reg11_6.TabIndex = 48
        reg11_6.Text = "06: PFD Dn En"
        reg11_6.UseVisualStyleBackColor = True
        '
        'reg11_5
        '
        reg11_5.AutoSize = True
        reg11_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        reg11_5.Location = New System.Drawing.Point(8, 80)
        reg11_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg11_5.Name = "reg11_5"
        reg11_5.Size = New System.Drawing.Size(124, 21)
        reg11_5.TabIndex = 47
        reg11_5.Text = "05: PFD Up En"
        reg11_5.UseVisualStyleBackColor = True
        '
        'TabPageReg0Ch
        '
        TabPageReg0Ch.BackColor = System.Drawing.Color.LightGray
        TabPageReg0Ch.Controls.Add(GroupBox3)
        TabPageReg0Ch.Location = New System.Drawing.Point(4, 131)
        TabPageReg0Ch.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Ch.Name = "TabPageReg0Ch"
        TabPageReg0Ch.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Ch.Size = New System.Drawing.Size(317, 503)
        TabPageReg0Ch.TabIndex = 11
        TabPageReg0Ch.Text = "0Ch"
        '
        'GroupBox3
        '
        GroupBox3.BackColor = System.Drawing.Color.LightGray
        GroupBox3.Controls.Add(Label14)
        GroupBox3.Controls.Add(reg12_13_to_0)
        GroupBox3.Controls.Add(cmd_reg_12_write)
        GroupBox3.Controls.Add(cmd_reg_12_read)
        GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.Location = New System.Drawing.Point(4, 12)
        GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        GroupBox3.Size = New System.Drawing.Size(285, 126)
        GroupBox3.TabIndex = 241
        GroupBox3.TabStop = False
        GroupBox3.Text = "Register 0Ch: Channels/Ref"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label14.Location = New System.Drawing.Point(108, 30)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(31, 17)
        Label14.TabIndex = 75
        Label14.Text = "dec"
        '
        'reg12_13_to_0
        '
        reg12_13_to_0.Location = New System.Drawing.Point(8, 26)
        reg12_13_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        reg12_13_to_0.Name = "reg12_13_to_0"
        reg12_13_to_0.Size = New System.Drawing.Size(96, 23)
        reg12_13_to_0.TabIndex = 74
        '
        'cmd_reg_12_write
        '
        cmd_reg_12_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_12_write.Location = New System.Drawing.Point(219, 90)
        cmd_reg_12_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_12_write.Name = "cmd_reg_12_write"
        cmd_reg_12_write.Size = New System.Drawing.Size(59, 28)
        cmd_reg_12_write.TabIndex = 69
        cmd_reg_12_write.Text = "Write"
        cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_12_read
        '
        cmd_reg_12_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        cmd_reg_12_read.Location = New System.Drawing.Point(219, 54)
        cmd_reg_12_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        cmd_reg_12_read.Name = "cmd_reg_12_read"
        cmd_reg_12_read.Size = New System.Drawing.Size(59, 28)
        cmd_reg_12_read.TabIndex = 68
        cmd_reg_12_read.Text = "Read"
        cmd_reg_12_read.UseVisualStyleBackColor = True
        '
        'TabPageReg0Fh
        '
        TabPageReg0Fh.BackColor = System.Drawing.Color.LightGray
        TabPageReg0Fh.Controls.Add(GroupBox14)
        TabPageReg0Fh.Location = New System.Drawing.Point(4, 131)
        TabPageReg0Fh.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TabPageReg0Fh.Name = "TabPageReg0Fh"
        TabPageReg0Fh.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
    End Sub


End Class
