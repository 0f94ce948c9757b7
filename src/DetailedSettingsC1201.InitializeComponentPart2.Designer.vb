Partial Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.reg23_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_14.Location = New System.Drawing.Point(14, 226)
        Me.reg23_14.Name = "reg23_14"
        Me.reg23_14.Size = New System.Drawing.Size(169, 17)
        Me.reg23_14.TabIndex = 95
        Me.reg23_14.Text = "14: Manual PLL buffer enable"
        Me.reg23_14.UseVisualStyleBackColor = True
        '
        'reg23_13
        '
        Me.reg23_13.AutoSize = True
        Me.reg23_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_13.Location = New System.Drawing.Point(14, 211)
        Me.reg23_13.Name = "reg23_13"
        Me.reg23_13.Size = New System.Drawing.Size(224, 17)
        Me.reg23_13.TabIndex = 94
        Me.reg23_13.Text = "13: Manual VCOLimiter bypass sw enable"
        Me.reg23_13.UseVisualStyleBackColor = True
        '
        'reg23_12
        '
        Me.reg23_12.AutoSize = True
        Me.reg23_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_12.Location = New System.Drawing.Point(14, 197)
        Me.reg23_12.Name = "reg23_12"
        Me.reg23_12.Size = New System.Drawing.Size(207, 17)
        Me.reg23_12.TabIndex = 93
        Me.reg23_12.Text = "12: Manual Mixer buffer switch enable"
        Me.reg23_12.UseVisualStyleBackColor = True
        '
        'reg23_6
        '
        Me.reg23_6.AutoSize = True
        Me.reg23_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_6.Location = New System.Drawing.Point(6, 104)
        Me.reg23_6.Name = "reg23_6"
        Me.reg23_6.Size = New System.Drawing.Size(187, 21)
        Me.reg23_6.TabIndex = 92
        Me.reg23_6.Text = "06: Mix Buf En (from SPI)"
        Me.reg23_6.UseVisualStyleBackColor = True
        '
        'reg23_18
        '
        Me.reg23_18.AutoSize = True
        Me.reg23_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_18.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_18.Location = New System.Drawing.Point(14, 286)
        Me.reg23_18.Name = "reg23_18"
        Me.reg23_18.Size = New System.Drawing.Size(151, 17)
        Me.reg23_18.TabIndex = 89
        Me.reg23_18.Text = "18: Manual divider enable"
        Me.reg23_18.UseVisualStyleBackColor = True
        '
        'reg23_16
        '
        Me.reg23_16.AutoSize = True
        Me.reg23_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_16.Location = New System.Drawing.Point(14, 257)
        Me.reg23_16.Name = "reg23_16"
        Me.reg23_16.Size = New System.Drawing.Size(174, 17)
        Me.reg23_16.TabIndex = 86
        Me.reg23_16.Text = "16; Manual mixer buffer enable"
        Me.reg23_16.UseVisualStyleBackColor = True
        '
        'reg23_11
        '
        Me.reg23_11.AutoSize = True
        Me.reg23_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_11.Location = New System.Drawing.Point(14, 182)
        Me.reg23_11.Name = "reg23_11"
        Me.reg23_11.Size = New System.Drawing.Size(216, 17)
        Me.reg23_11.TabIndex = 79
        Me.reg23_11.Text = "11: Manual output buffer bypass enable"
        Me.reg23_11.UseVisualStyleBackColor = True
        '
        'reg23_10
        '
        Me.reg23_10.AutoSize = True
        Me.reg23_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_10.Location = New System.Drawing.Point(14, 167)
        Me.reg23_10.Name = "reg23_10"
        Me.reg23_10.Size = New System.Drawing.Size(178, 17)
        Me.reg23_10.TabIndex = 78
        Me.reg23_10.Text = "10: Manual limiter switch enable"
        Me.reg23_10.UseVisualStyleBackColor = True
        '
        'reg23_9
        '
        Me.reg23_9.AutoSize = True
        Me.reg23_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_9.Location = New System.Drawing.Point(14, 152)
        Me.reg23_9.Name = "reg23_9"
        Me.reg23_9.Size = New System.Drawing.Size(142, 17)
        Me.reg23_9.TabIndex = 77
        Me.reg23_9.Text = "09: Manual VCO enable"
        Me.reg23_9.UseVisualStyleBackColor = True
        '
        'reg23_8
        '
        Me.reg23_8.AutoSize = True
        Me.reg23_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_8.Location = New System.Drawing.Point(6, 137)
        Me.reg23_8.Name = "reg23_8"
        Me.reg23_8.Size = New System.Drawing.Size(201, 17)
        Me.reg23_8.TabIndex = 76
        Me.reg23_8.Text = "08: Manual forces enable (Bits 18..9)"
        Me.reg23_8.UseVisualStyleBackColor = True
        '
        'reg23_7
        '
        Me.reg23_7.AutoSize = True
        Me.reg23_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_7.Location = New System.Drawing.Point(6, 119)
        Me.reg23_7.Name = "reg23_7"
        Me.reg23_7.Size = New System.Drawing.Size(202, 21)
        Me.reg23_7.TabIndex = 75
        Me.reg23_7.Text = "07: Use PLL with extern LO"
        Me.reg23_7.UseVisualStyleBackColor = True
        '
        'reg23_5
        '
        Me.reg23_5.AutoSize = True
        Me.reg23_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_5.Location = New System.Drawing.Point(6, 87)
        Me.reg23_5.Name = "reg23_5"
        Me.reg23_5.Size = New System.Drawing.Size(242, 21)
        Me.reg23_5.TabIndex = 73
        Me.reg23_5.Text = "05: Accept External LO (from SPI)"
        Me.reg23_5.UseVisualStyleBackColor = True
        '
        'reg23_4
        '
        Me.reg23_4.AutoSize = True
        Me.reg23_4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_4.Location = New System.Drawing.Point(6, 73)
        Me.reg23_4.Name = "reg23_4"
        Me.reg23_4.Size = New System.Drawing.Size(150, 21)
        Me.reg23_4.TabIndex = 72
        Me.reg23_4.Text = "04: Kill mixer buffer"
        Me.reg23_4.UseVisualStyleBackColor = True
        '
        'reg23_3
        '
        Me.reg23_3.AutoSize = True
        Me.reg23_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_3.Location = New System.Drawing.Point(6, 58)
        Me.reg23_3.Name = "reg23_3"
        Me.reg23_3.Size = New System.Drawing.Size(135, 21)
        Me.reg23_3.TabIndex = 71
        Me.reg23_3.Text = "03: Kill RF buffer"
        Me.reg23_3.UseVisualStyleBackColor = True
        '
        'reg23_2
        '
        Me.reg23_2.AutoSize = True
        Me.reg23_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_2.Location = New System.Drawing.Point(6, 43)
        Me.reg23_2.Name = "reg23_2"
        Me.reg23_2.Size = New System.Drawing.Size(92, 21)
        Me.reg23_2.TabIndex = 70
        Me.reg23_2.Text = "02: Spare"
        Me.reg23_2.UseVisualStyleBackColor = True
        '
        'cmd_reg_23_write
        '
        Me.cmd_reg_23_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_23_write.Location = New System.Drawing.Point(155, 302)
        Me.cmd_reg_23_write.Name = "cmd_reg_23_write"
        Me.cmd_reg_23_write.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_23_write.TabIndex = 69
        Me.cmd_reg_23_write.Text = "Write"
        Me.cmd_reg_23_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_23_read
        '
        Me.cmd_reg_23_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_23_read.Location = New System.Drawing.Point(155, 277)
        Me.cmd_reg_23_read.Name = "cmd_reg_23_read"
        Me.cmd_reg_23_read.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_23_read.TabIndex = 68
        Me.cmd_reg_23_read.Text = "Read"
        Me.cmd_reg_23_read.UseVisualStyleBackColor = True
        '
        'reg23_1
        '
        Me.reg23_1.AutoSize = True
        Me.reg23_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_1.Location = New System.Drawing.Point(6, 28)
        Me.reg23_1.Name = "reg23_1"
        Me.reg23_1.Size = New System.Drawing.Size(175, 21)
        Me.reg23_1.TabIndex = 28
        Me.reg23_1.Text = "01: Mixer Out SE Mode"
        Me.reg23_1.UseVisualStyleBackColor = True
        '
        'reg23_0
        '
        Me.reg23_0.AutoSize = True
        Me.reg23_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_0.Location = New System.Drawing.Point(6, 14)
        Me.reg23_0.Name = "reg23_0"
        Me.reg23_0.Size = New System.Drawing.Size(160, 21)
        Me.reg23_0.TabIndex = 27
        Me.reg23_0.Text = "00: RF Out SE Mode"
        Me.reg23_0.UseVisualStyleBackColor = True
        '
        'TabPageReg16h
        '
        Me.TabPageReg16h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg16h.Controls.Add(Me.GroupBox21)
        Me.TabPageReg16h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg16h.Name = "TabPageReg16h"
        Me.TabPageReg16h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg16h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg16h.TabIndex = 16
        Me.TabPageReg16h.Text = "16h"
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
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(224, 181)
        Me.GroupBox21.TabIndex = 239
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Register 16H: VCO Divide Ratio/Gain"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(64, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 17)
        Me.Label37.TabIndex = 230
        Me.Label37.Text = "[10] Divider Stage HiGain"
        '
        'reg22_10
        '
        Me.reg22_10.FormattingEnabled = True
        Me.reg22_10.Items.AddRange(New Object() {"0: Min", "1: Max"})
        Me.reg22_10.Location = New System.Drawing.Point(6, 82)
        Me.reg22_10.Name = "reg22_10"
        Me.reg22_10.Size = New System.Drawing.Size(59, 25)
        Me.reg22_10.TabIndex = 229
        '
        'reg22_9_to_8
        '
        Me.reg22_9_to_8.FormattingEnabled = True
        Me.reg22_9_to_8.Items.AddRange(New Object() {"0: - 9dB", "1: - 6dB", "2: - 3dB", "4: Max Gain"})
        Me.reg22_9_to_8.Location = New System.Drawing.Point(6, 59)
        Me.reg22_9_to_8.Name = "reg22_9_to_8"
        Me.reg22_9_to_8.Size = New System.Drawing.Size(59, 25)
        Me.reg22_9_to_8.TabIndex = 228
        '
        'reg22_7_to_6
        '
        Me.reg22_7_to_6.FormattingEnabled = True
        Me.reg22_7_to_6.Items.AddRange(New Object() {"0: - 9dB", "1: - 6dB", "2: - 3dB", "4: Max"})
        Me.reg22_7_to_6.Location = New System.Drawing.Point(6, 36)
        Me.reg22_7_to_6.Name = "reg22_7_to_6"
        Me.reg22_7_to_6.Size = New System.Drawing.Size(59, 25)
        Me.reg22_7_to_6.TabIndex = 224
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(64, 61)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 15)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "[9:8] Mixer Power"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(64, 38)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(87, 15)
        Me.Label46.TabIndex = 225
        Me.Label46.Text = "[7:6] RF Power"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(64, 17)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(109, 17)
        Me.Label45.TabIndex = 220
        Me.Label45.Text = "[5:0] divide ratio"
        '
        'reg22_5_to_0
        '
        Me.reg22_5_to_0.Location = New System.Drawing.Point(6, 14)
        Me.reg22_5_to_0.Name = "reg22_5_to_0"
        Me.reg22_5_to_0.Size = New System.Drawing.Size(59, 23)
        Me.reg22_5_to_0.TabIndex = 219
        '
        'cmd_reg_22_write
        '
        Me.cmd_reg_22_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_22_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_22_write.Location = New System.Drawing.Point(170, 153)
        Me.cmd_reg_22_write.Name = "cmd_reg_22_write"
        Me.cmd_reg_22_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_22_write.TabIndex = 205
        Me.cmd_reg_22_write.Text = "Write"
        Me.cmd_reg_22_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_22_read
        '
        Me.cmd_reg_22_read.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_22_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_22_read.Location = New System.Drawing.Point(170, 125)
        Me.cmd_reg_22_read.Name = "cmd_reg_22_read"
        Me.cmd_reg_22_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_22_read.TabIndex = 204
        Me.cmd_reg_22_read.Text = "Read"
        Me.cmd_reg_22_read.UseVisualStyleBackColor = True
        '
        'TabPageReg15h
        '
        Me.TabPageReg15h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg15h.Controls.Add(Me.GroupBox20)
        Me.TabPageReg15h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg15h.Name = "TabPageReg15h"
        Me.TabPageReg15h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg15h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg15h.TabIndex = 15
        Me.TabPageReg15h.Text = "15h"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox20.Controls.Add(Me.Label42)
        Me.GroupBox20.Controls.Add(Me.reg21_8_to_6)
        Me.GroupBox20.Controls.Add(Me.reg21_9)
        Me.GroupBox20.Controls.Add(Me.Label43)
        Me.GroupBox20.Controls.Add(Me.reg21_5_to_1)
        Me.GroupBox20.Controls.Add(Me.reg21_0)
        Me.GroupBox20.Controls.Add(Me.cmd_reg_21_write)
        Me.GroupBox20.Controls.Add(Me.cmd_reg_21_read)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(219, 149)
        Me.GroupBox20.TabIndex = 238
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Register 15H: Manual Tuning Caps"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(71, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(117, 17)
        Me.Label42.TabIndex = 223
        Me.Label42.Text = "[8:6] Forced VCO"
        '
        'reg21_8_to_6
        '
        Me.reg21_8_to_6.FormattingEnabled = True
        Me.reg21_8_to_6.Items.AddRange(New Object() {"000: H", "001: H", "010: MH", "011: MH", "100: ML", "101: ML", "110: L", "111: L"})
        Me.reg21_8_to_6.Location = New System.Drawing.Point(6, 50)
        Me.reg21_8_to_6.Name = "reg21_8_to_6"
        Me.reg21_8_to_6.Size = New System.Drawing.Size(59, 25)
        Me.reg21_8_to_6.TabIndex = 222
        '
        'reg21_9
        '
        Me.reg21_9.AutoSize = True
        Me.reg21_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg21_9.Location = New System.Drawing.Point(6, 74)
        Me.reg21_9.Name = "reg21_9"
        Me.reg21_9.Size = New System.Drawing.Size(255, 21)
        Me.reg21_9.TabIndex = 221
        Me.reg21_9.Text = "9: Allow Forced Curves from reg15h"
        Me.reg21_9.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(69, 33)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(113, 17)
        Me.Label43.TabIndex = 220
        Me.Label43.Text = "[5:1] Forced Cap"
        '
        'reg21_5_to_1
        '
        Me.reg21_5_to_1.Location = New System.Drawing.Point(6, 29)
        Me.reg21_5_to_1.Name = "reg21_5_to_1"
        Me.reg21_5_to_1.Size = New System.Drawing.Size(59, 23)
        Me.reg21_5_to_1.TabIndex = 219
        '
        'reg21_0
        '
        Me.reg21_0.AutoSize = True
        Me.reg21_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg21_0.Location = New System.Drawing.Point(6, 13)
        Me.reg21_0.Name = "reg21_0"
        Me.reg21_0.Size = New System.Drawing.Size(147, 21)
        Me.reg21_0.TabIndex = 218
        Me.reg21_0.Text = "0: Force Cal En Bit"
        Me.reg21_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_21_write
        '
        Me.cmd_reg_21_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_21_write.Location = New System.Drawing.Point(169, 121)
        Me.cmd_reg_21_write.Name = "cmd_reg_21_write"
        Me.cmd_reg_21_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_21_write.TabIndex = 205
        Me.cmd_reg_21_write.Text = "Write"
        Me.cmd_reg_21_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_21_read
        '
        Me.cmd_reg_21_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_21_read.Location = New System.Drawing.Point(169, 97)
        Me.cmd_reg_21_read.Name = "cmd_reg_21_read"
        Me.cmd_reg_21_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_21_read.TabIndex = 204
        Me.cmd_reg_21_read.Text = "Read"
        Me.cmd_reg_21_read.UseVisualStyleBackColor = True
        '
        'TabPageReg14h
        '
        Me.TabPageReg14h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg14h.Controls.Add(Me.GroupBox19)
        Me.TabPageReg14h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg14h.Name = "TabPageReg14h"
        Me.TabPageReg14h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg14h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg14h.TabIndex = 14
        Me.TabPageReg14h.Text = "14h"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox19.Controls.Add(Me.reg20_4)
        Me.GroupBox19.Controls.Add(Me.Label40)
        Me.GroupBox19.Controls.Add(Me.reg20_3_to_1)
        Me.GroupBox19.Controls.Add(Me.reg20_0)
        Me.GroupBox19.Controls.Add(Me.reg20_6)
        Me.GroupBox19.Controls.Add(Me.reg20_5)
        Me.GroupBox19.Controls.Add(Me.cmd_reg_20_write)
        Me.GroupBox19.Controls.Add(Me.cmd_reg_20_read)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(219, 179)
        Me.GroupBox19.TabIndex = 237
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Register 14H: AUX SPI"
        '
        'reg20_4
        '
        Me.reg20_4.AutoSize = True
        Me.reg20_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_4.Location = New System.Drawing.Point(6, 52)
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
        Me.Label40.Location = New System.Drawing.Point(74, 31)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(115, 17)
        Me.Label40.TabIndex = 220
        Me.Label40.Text = "[3:1] Static Value"
        '
        'reg20_3_to_1
        '
        Me.reg20_3_to_1.Location = New System.Drawing.Point(14, 29)
        Me.reg20_3_to_1.Name = "reg20_3_to_1"
        Me.reg20_3_to_1.Size = New System.Drawing.Size(58, 23)
        Me.reg20_3_to_1.TabIndex = 219
        '
        'reg20_0
        '
        Me.reg20_0.AutoSize = True
        Me.reg20_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_0.Location = New System.Drawing.Point(6, 14)
        Me.reg20_0.Name = "reg20_0"
        Me.reg20_0.Size = New System.Drawing.Size(146, 21)
        Me.reg20_0.TabIndex = 218
        Me.reg20_0.Text = "0: SPI(1), Static(0)"
        Me.reg20_0.UseVisualStyleBackColor = True
        '
        'reg20_6
        '
        Me.reg20_6.AutoSize = True
        Me.reg20_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_6.Location = New System.Drawing.Point(6, 82)
        Me.reg20_6.Name = "reg20_6"
        Me.reg20_6.Size = New System.Drawing.Size(251, 21)
        Me.reg20_6.TabIndex = 214
        Me.reg20_6.Text = "6: Use CE to trig exact freq counter"
        Me.reg20_6.UseVisualStyleBackColor = True
        '
        'reg20_5
        '
        Me.reg20_5.AutoSize = True
        Me.reg20_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg20_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_5.Location = New System.Drawing.Point(6, 67)
        Me.reg20_5.Name = "reg20_5"
        Me.reg20_5.Size = New System.Drawing.Size(236, 21)
        Me.reg20_5.TabIndex = 213
        Me.reg20_5.Text = "5: Use PFD Ref clk for exact freq"
        Me.reg20_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_20_write
        '
        Me.cmd_reg_20_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_20_write.Location = New System.Drawing.Point(169, 145)
        Me.cmd_reg_20_write.Name = "cmd_reg_20_write"
        Me.cmd_reg_20_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_20_write.TabIndex = 205
        Me.cmd_reg_20_write.Text = "Write"
        Me.cmd_reg_20_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_20_read
        '
        Me.cmd_reg_20_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_20_read.Location = New System.Drawing.Point(169, 116)
        Me.cmd_reg_20_read.Name = "cmd_reg_20_read"
        Me.cmd_reg_20_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_20_read.TabIndex = 204
        Me.cmd_reg_20_read.Text = "Read"
        Me.cmd_reg_20_read.UseVisualStyleBackColor = True
        '
        'TabPageReg10h_13h
        '
        Me.TabPageReg10h_13h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg10h_13h.Controls.Add(Me.GroupBox17)
        Me.TabPageReg10h_13h.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageReg10h_13h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg10h_13h.Name = "TabPageReg10h_13h"
        Me.TabPageReg10h_13h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg10h_13h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg10h_13h.TabIndex = 13
        Me.TabPageReg10h_13h.Text = "10-13h"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox17.Controls.Add(Me.reg18_1)
        Me.GroupBox17.Controls.Add(Me.reg18_0)
        Me.GroupBox17.Controls.Add(Me.reg19_16)
        Me.GroupBox17.Controls.Add(Me.reg19_15_to_0)
        Me.GroupBox17.Controls.Add(Me.lblreg19_0xxx)
        Me.GroupBox17.Controls.Add(Me.reg17_19)
        Me.GroupBox17.Controls.Add(Me.reg17_18_to_0)
        Me.GroupBox17.Controls.Add(Me.Label9)
        Me.GroupBox17.Controls.Add(Me.reg16_8)
        Me.GroupBox17.Controls.Add(Me.reg16_7_to_0)
        Me.GroupBox17.Controls.Add(Me.cmd_reg_16_read)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(219, 219)
        Me.GroupBox17.TabIndex = 243
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Read Only Registers 10H-13H"
        '
        'reg18_1
        '
        Me.reg18_1.AutoSize = True
        Me.reg18_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg18_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg18_1.Location = New System.Drawing.Point(64, 113)
        Me.reg18_1.Name = "reg18_1"
        Me.reg18_1.Size = New System.Drawing.Size(172, 21)
        Me.reg18_1.TabIndex = 226
        Me.reg18_1.Text = "12h[1]: Lock Detect"
        Me.reg18_1.UseVisualStyleBackColor = True
        '
        'reg18_0
        '
        Me.reg18_0.AutoSize = True
        Me.reg18_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.reg18_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg18_0.Location = New System.Drawing.Point(64, 97)
        Me.reg18_0.Name = "reg18_0"
        Me.reg18_0.Size = New System.Drawing.Size(95, 19)
        Me.reg18_0.TabIndex = 225
        Me.reg18_0.Text = "12h[0]: GPO"
        Me.reg18_0.UseVisualStyleBackColor = True
        '
        'reg19_16
        '
        Me.reg19_16.AutoSize = True
        Me.reg19_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.reg19_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg19_16.Location = New System.Drawing.Point(64, 154)
        Me.reg19_16.Name = "reg19_16"
        Me.reg19_16.Size = New System.Drawing.Size(125, 19)
        Me.reg19_16.TabIndex = 224
        Me.reg19_16.Text = "13h[16]: Bist Busy"
        Me.reg19_16.UseVisualStyleBackColor = True
        '
        'reg19_15_to_0
        '
        Me.reg19_15_to_0.Location = New System.Drawing.Point(7, 133)
        Me.reg19_15_to_0.Name = "reg19_15_to_0"
        Me.reg19_15_to_0.Size = New System.Drawing.Size(70, 23)
        Me.reg19_15_to_0.TabIndex = 223
        '
        'lblreg19_0xxx
        '
        Me.lblreg19_0xxx.AutoSize = True
        Me.lblreg19_0xxx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.lblreg19_0xxx.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblreg19_0xxx.Location = New System.Drawing.Point(81, 137)
        Me.lblreg19_0xxx.Name = "lblreg19_0xxx"
        Me.lblreg19_0xxx.Size = New System.Drawing.Size(141, 15)
        Me.lblreg19_0xxx.TabIndex = 222
        Me.lblreg19_0xxx.Text = "13h[15:0] BIST signature"
        '
        'reg17_19
        '
        Me.reg17_19.AutoSize = True
        Me.reg17_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.reg17_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg17_19.Location = New System.Drawing.Point(64, 80)
        Me.reg17_19.Name = "reg17_19"
        Me.reg17_19.Size = New System.Drawing.Size(202, 19)
        Me.reg17_19.TabIndex = 221
        Me.reg17_19.Text = "11h[19]: SAR Error Sign (1 Neg)"
        Me.reg17_19.UseVisualStyleBackColor = True
        '
        'reg17_18_to_0
        '
        Me.reg17_18_to_0.Location = New System.Drawing.Point(7, 59)
        Me.reg17_18_to_0.Name = "reg17_18_to_0"
        Me.reg17_18_to_0.Size = New System.Drawing.Size(70, 23)
        Me.reg17_18_to_0.TabIndex = 220
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(81, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(164, 15)
        Me.Label9.TabIndex = 219
        Me.Label9.Text = "11h[18:0] SAR Error (Counts)"
        '
        'reg16_8
        '
        Me.reg16_8.AutoSize = True
        Me.reg16_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.reg16_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg16_8.Location = New System.Drawing.Point(64, 40)
        Me.reg16_8.Name = "reg16_8"
        Me.reg16_8.Size = New System.Drawing.Size(162, 19)
        Me.reg16_8.TabIndex = 218
        Me.reg16_8.Text = "10h[8]: VCO Tuning busy"
        Me.reg16_8.UseVisualStyleBackColor = True
        '
        'reg16_7_to_0
        '
        Me.reg16_7_to_0.Location = New System.Drawing.Point(7, 20)
        Me.reg16_7_to_0.Name = "reg16_7_to_0"
        Me.reg16_7_to_0.Size = New System.Drawing.Size(70, 23)
        Me.reg16_7_to_0.TabIndex = 95
        '
        'cmd_reg_16_read
        '
        Me.cmd_reg_16_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_16_read.Location = New System.Drawing.Point(157, 180)
        Me.cmd_reg_16_read.Name = "cmd_reg_16_read"
        Me.cmd_reg_16_read.Size = New System.Drawing.Size(56, 23)
        Me.cmd_reg_16_read.TabIndex = 94
        Me.cmd_reg_16_read.Text = "Read All"
        Me.cmd_reg_16_read.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(81, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "10h[7:0] VCO tune curve"
        '
        'TabPageReg0Fh
        '
        Me.TabPageReg0Fh.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg0Fh.Controls.Add(Me.GroupBox14)
        Me.TabPageReg0Fh.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg0Fh.Name = "TabPageReg0Fh"
        Me.TabPageReg0Fh.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg0Fh.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg0Fh.TabIndex = 12
        Me.TabPageReg0Fh.Text = "0Fh"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox14.Controls.Add(Me.reg15_9)
        Me.GroupBox14.Controls.Add(Me.reg15_8)
        Me.GroupBox14.Controls.Add(Me.reg15_7)
        Me.GroupBox14.Controls.Add(Me.reg15_6)
        Me.GroupBox14.Controls.Add(Me.reg15_5)
        Me.GroupBox14.Controls.Add(Me.Label20)
        Me.GroupBox14.Controls.Add(Me.reg13_12_to_11)
        Me.GroupBox14.Controls.Add(Me.reg13_10)
        Me.GroupBox14.Controls.Add(Me.cmd_reg_15_write)
        Me.GroupBox14.Controls.Add(Me.cmd_reg_15_read)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.reg15_4_to_0)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(3, 9)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(230, 235)
        Me.GroupBox14.TabIndex = 236
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Register 0FH: GPO/LDO/SDO Select"
        '
        'reg15_9
        '
        Me.reg15_9.AutoSize = True
        Me.reg15_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg15_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_9.Location = New System.Drawing.Point(110, 80)
        Me.reg15_9.Name = "reg15_9"
        Me.reg15_9.Size = New System.Drawing.Size(133, 21)
        Me.reg15_9.TabIndex = 217
        Me.reg15_9.Text = "9: Disable NFET"
        Me.reg15_9.UseVisualStyleBackColor = True
        '
        'reg15_8
        '
        Me.reg15_8.AutoSize = True
        Me.reg15_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg15_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_8.Location = New System.Drawing.Point(7, 80)
        Me.reg15_8.Name = "reg15_8"
        Me.reg15_8.Size = New System.Drawing.Size(132, 21)
        Me.reg15_8.TabIndex = 216
        Me.reg15_8.Text = "8: Disable PFET"
        Me.reg15_8.UseVisualStyleBackColor = True
        '
        'reg15_7
        '
        Me.reg15_7.AutoSize = True
        Me.reg15_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_7.Location = New System.Drawing.Point(7, 64)
        Me.reg15_7.Name = "reg15_7"
        Me.reg15_7.Size = New System.Drawing.Size(268, 21)
        Me.reg15_7.TabIndex = 215
        Me.reg15_7.Text = "7: Prevent chipId from disabling driver"
        Me.reg15_7.UseVisualStyleBackColor = True
        '
        'reg15_6
        '
        Me.reg15_6.AutoSize = True
        Me.reg15_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_6.Location = New System.Drawing.Point(7, 49)
        Me.reg15_6.Name = "reg15_6"
        Me.reg15_6.Size = New System.Drawing.Size(203, 21)
        Me.reg15_6.TabIndex = 214
        Me.reg15_6.Text = "6: Prevent Automux of SDO"
        Me.reg15_6.UseVisualStyleBackColor = True
        '
        'reg15_5
        '
        Me.reg15_5.AutoSize = True
        Me.reg15_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_5.Location = New System.Drawing.Point(7, 33)
        Me.reg15_5.Name = "reg15_5"
        Me.reg15_5.Size = New System.Drawing.Size(170, 21)
        Me.reg15_5.TabIndex = 213
        Me.reg15_5.Text = "5: GPO test data (1/0)"
        Me.reg15_5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(83, 122)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(182, 17)
        Me.Label20.TabIndex = 212
        Me.Label20.Text = "VTUN # Sar Bits [12:11]"
        '
        'reg13_12_to_11
        '
        Me.reg13_12_to_11.FormattingEnabled = True
        Me.reg13_12_to_11.Items.AddRange(New Object() {"0: 8", "1: 7", "2: 6", "3: 5"})
        Me.reg13_12_to_11.Location = New System.Drawing.Point(5, 120)
        Me.reg13_12_to_11.Name = "reg13_12_to_11"
        Me.reg13_12_to_11.Size = New System.Drawing.Size(72, 25)
        Me.reg13_12_to_11.TabIndex = 211
        '
        'reg13_10
        '
        Me.reg13_10.AutoSize = True
        Me.reg13_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg13_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_10.Location = New System.Drawing.Point(7, 99)
        Me.reg13_10.Name = "reg13_10"
        Me.reg13_10.Size = New System.Drawing.Size(157, 21)
        Me.reg13_10.TabIndex = 208
        Me.reg13_10.Text = "10: Bypass VTUN"
        Me.reg13_10.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_write
        '
        Me.cmd_reg_15_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_15_write.Location = New System.Drawing.Point(180, 199)
        Me.cmd_reg_15_write.Name = "cmd_reg_15_write"
        Me.cmd_reg_15_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_15_write.TabIndex = 205
        Me.cmd_reg_15_write.Text = "Write"
        Me.cmd_reg_15_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_read
        '
        Me.cmd_reg_15_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_15_read.Location = New System.Drawing.Point(180, 171)
        Me.cmd_reg_15_read.Name = "cmd_reg_15_read"
        Me.cmd_reg_15_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_15_read.TabIndex = 204
        Me.cmd_reg_15_read.Text = "Read"
        Me.cmd_reg_15_read.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(103, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 15)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "GPO Sel [4:0]"
        '
        'reg15_4_to_0
        '
        Me.reg15_4_to_0.FormattingEnabled = True
        Me.reg15_4_to_0.Items.AddRange(New Object() {"0: Static test", "1: Lock detect", "2: Oneshot trig", "3: Oneshot pulse", "4: RingOsc test", "5: Pullup Hard from FL", "6: Pulldn Hard from DL", "7: Vtune busy", "8: clk_xtal", "9: clk_rdiv", "10: clk_vdiv", "11: clk sd from vdiv", "12: clk aux", "13: spivco_clk", "14: spivco_ena", "15: spivco_dout", "16: pfd dn", "17: pfd up", "18: clk_sd3_dly", "19: clk_sd3_core", "20: autostr int", "21: autostr frac", "22: autostr vcospi", "23: SPI LE", "24: VDIV syncrst", "25: seed_load_str", "26: 0", "27: 0", "28: 0", "29: 0", "30: spi_outbuff_en", "31: soft_rstb", ""})
        Me.reg15_4_to_0.Location = New System.Drawing.Point(6, 14)
        Me.reg15_4_to_0.Name = "reg15_4_to_0"
        Me.reg15_4_to_0.Size = New System.Drawing.Size(91, 25)
        Me.reg15_4_to_0.TabIndex = 202
        '
        'TabPageReg0Ch
        '
        Me.TabPageReg0Ch.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg0Ch.Controls.Add(Me.GroupBox3)
        Me.TabPageReg0Ch.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg0Ch.Name = "TabPageReg0Ch"
        Me.TabPageReg0Ch.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg0Ch.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg0Ch.TabIndex = 11
        Me.TabPageReg0Ch.Text = "0Ch"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.reg12_13_to_0)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_read)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(214, 102)
        Me.GroupBox3.TabIndex = 241
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Register 0Ch: Channels/Ref"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(81, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 17)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "dec"
        '
        'reg12_13_to_0
        '
        Me.reg12_13_to_0.Location = New System.Drawing.Point(6, 21)
        Me.reg12_13_to_0.Name = "reg12_13_to_0"
        Me.reg12_13_to_0.Size = New System.Drawing.Size(73, 23)
        Me.reg12_13_to_0.TabIndex = 74
        '
        'cmd_reg_12_write
        '
        Me.cmd_reg_12_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_12_write.Location = New System.Drawing.Point(164, 73)
        Me.cmd_reg_12_write.Name = "cmd_reg_12_write"
        Me.cmd_reg_12_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_12_write.TabIndex = 69
        Me.cmd_reg_12_write.Text = "Write"
        Me.cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_12_read
        '
        Me.cmd_reg_12_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_12_read.Location = New System.Drawing.Point(164, 44)
        Me.cmd_reg_12_read.Name = "cmd_reg_12_read"
        Me.cmd_reg_12_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_12_read.TabIndex = 68
        Me.cmd_reg_12_read.Text = "Read"
        Me.cmd_reg_12_read.UseVisualStyleBackColor = True
        '
        'TabPageReg0Bh
        '
        Me.TabPageReg0Bh.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg0Bh.Controls.Add(Me.GroupBox1)
        Me.TabPageReg0Bh.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg0Bh.Name = "TabPageReg0Bh"
        Me.TabPageReg0Bh.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg0Bh.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg0Bh.TabIndex = 10
        Me.TabPageReg0Bh.Text = "0Bh"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.reg11_21_to_20)
        Me.GroupBox1.Controls.Add(Me.cmd_reg_11_write)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.reg11_18_to_17)
        Me.GroupBox1.Controls.Add(Me.reg11_16_to_15)
        Me.GroupBox1.Controls.Add(Me.reg11_14_to_12)
        Me.GroupBox1.Controls.Add(Me.reg11_10)
        Me.GroupBox1.Controls.Add(Me.reg11_11)
        Me.GroupBox1.Controls.Add(Me.reg11_9)
        Me.GroupBox1.Controls.Add(Me.reg11_4)
        Me.GroupBox1.Controls.Add(Me.reg11_3)
        Me.GroupBox1.Controls.Add(Me.cmd_reg_11_read)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.reg11_2_to_0)
        Me.GroupBox1.Controls.Add(Me.reg11_6)
        Me.GroupBox1.Controls.Add(Me.reg11_5)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(221, 260)
        Me.GroupBox1.TabIndex = 225
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Register 0Bh: PFD/CP Control"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(90, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 13)
        Me.Label7.TabIndex = 224
        Me.Label7.Text = "Divider Pulse Width [21:20]"
        '
        'reg11_21_to_20
        '
        Me.reg11_21_to_20.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_21_to_20.FormattingEnabled = True
        Me.reg11_21_to_20.Items.AddRange(New Object() {"00: Short (Default)", "01: Med", "10: Long", "11: Longest"})
        Me.reg11_21_to_20.Location = New System.Drawing.Point(4, 165)
        Me.reg11_21_to_20.Name = "reg11_21_to_20"
        Me.reg11_21_to_20.Size = New System.Drawing.Size(82, 25)
        Me.reg11_21_to_20.TabIndex = 223
        '
        'cmd_reg_11_write
        '
        Me.cmd_reg_11_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_11_write.Location = New System.Drawing.Point(173, 222)
        Me.cmd_reg_11_write.Name = "cmd_reg_11_write"
        Me.cmd_reg_11_write.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_11_write.TabIndex = 52
        Me.cmd_reg_11_write.Text = "Write"
        Me.cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(92, 145)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(117, 13)
        Me.Label34.TabIndex = 222
        Me.Label34.Text = "Mcnt Clk Gating [18:17]"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(93, 123)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 13)
        Me.Label33.TabIndex = 221
        Me.Label33.Text = "CP OpAmp Bias [16:15]"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(92, 101)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 13)
        Me.Label32.TabIndex = 220
        Me.Label32.Text = "PS Bias [14:12]"
        '
        'reg11_18_to_17
        '
        Me.reg11_18_to_17.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_18_to_17.FormattingEnabled = True
        Me.reg11_18_to_17.Items.AddRange(New Object() {"0: Mcounter off (N<31)", "1: N <128", "2: N <1023", "3: all clocks on"})
        Me.reg11_18_to_17.Location = New System.Drawing.Point(4, 142)
        Me.reg11_18_to_17.Name = "reg11_18_to_17"
        Me.reg11_18_to_17.Size = New System.Drawing.Size(82, 25)
        Me.reg11_18_to_17.TabIndex = 219
        '
        'reg11_16_to_15
        '
        Me.reg11_16_to_15.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_16_to_15.FormattingEnabled = True
        Me.reg11_16_to_15.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.reg11_16_to_15.Location = New System.Drawing.Point(4, 120)
        Me.reg11_16_to_15.Name = "reg11_16_to_15"
        Me.reg11_16_to_15.Size = New System.Drawing.Size(82, 25)
        Me.reg11_16_to_15.TabIndex = 218
        '
        'reg11_14_to_12
        '
        Me.reg11_14_to_12.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_14_to_12.FormattingEnabled = True
        Me.reg11_14_to_12.ItemHeight = 17
        Me.reg11_14_to_12.Items.AddRange(New Object() {"000: Nominal", "001: +20% RF buffer", "010: +25% ResyncLatch ", "011: ", "100: +50% 2/3s, rstLog, buffer", "101:", "110:", "111:"})
        Me.reg11_14_to_12.Location = New System.Drawing.Point(4, 98)
        Me.reg11_14_to_12.Name = "reg11_14_to_12"
        Me.reg11_14_to_12.Size = New System.Drawing.Size(82, 25)
        Me.reg11_14_to_12.TabIndex = 217
        '
        'reg11_10
        '
        Me.reg11_10.AutoSize = True
        Me.reg11_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_10.Location = New System.Drawing.Point(95, 66)
        Me.reg11_10.Name = "reg11_10"
        Me.reg11_10.Size = New System.Drawing.Size(134, 21)
        Me.reg11_10.TabIndex = 57
        Me.reg11_10.Text = "10: Force CP Dn"
        Me.reg11_10.UseVisualStyleBackColor = True
        '
        'reg11_11
        '
        Me.reg11_11.AutoSize = True
        Me.reg11_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_11.Location = New System.Drawing.Point(95, 83)
        Me.reg11_11.Name = "reg11_11"
        Me.reg11_11.Size = New System.Drawing.Size(138, 21)
        Me.reg11_11.TabIndex = 56
        Me.reg11_11.Text = "11: Force CP Mid"
        Me.reg11_11.UseVisualStyleBackColor = True
        '
        'reg11_9
        '
        Me.reg11_9.AutoSize = True
        Me.reg11_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_9.Location = New System.Drawing.Point(95, 49)
        Me.reg11_9.Name = "reg11_9"
        Me.reg11_9.Size = New System.Drawing.Size(126, 21)
        Me.reg11_9.TabIndex = 55
        Me.reg11_9.Text = "9: Force CP Up"
        Me.reg11_9.UseVisualStyleBackColor = True
        '
        'reg11_4
        '
        Me.reg11_4.AutoSize = True
        Me.reg11_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_4.Location = New System.Drawing.Point(6, 48)
        Me.reg11_4.Name = "reg11_4"
        Me.reg11_4.Size = New System.Drawing.Size(111, 21)
        Me.reg11_4.TabIndex = 54
        Me.reg11_4.Text = "4: PFD Swap"
        Me.reg11_4.UseVisualStyleBackColor = True
        '
        'reg11_3
        '
        Me.reg11_3.AutoSize = True
        Me.reg11_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg11_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_3.Location = New System.Drawing.Point(6, 32)
        Me.reg11_3.Name = "reg11_3"
        Me.reg11_3.Size = New System.Drawing.Size(122, 21)
        Me.reg11_3.TabIndex = 53
        Me.reg11_3.Text = "3: Short Inputs"
        Me.reg11_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        Me.cmd_reg_11_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_11_read.Location = New System.Drawing.Point(173, 197)
        Me.cmd_reg_11_read.Name = "cmd_reg_11_read"
        Me.cmd_reg_11_read.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_11_read.TabIndex = 51
        Me.cmd_reg_11_read.Text = "Read"
        Me.cmd_reg_11_read.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(64, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Delay [2:0]"
        '
        'reg11_2_to_0
        '
        Me.reg11_2_to_0.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_2_to_0.FormattingEnabled = True
        Me.reg11_2_to_0.Items.AddRange(New Object() {"0: ~1ns", "1: ~1.7ns", "2: ~2.4ns", "3: ~3ns ", "4: unused", "5: unused", "6: unused", "7: unused"})
        Me.reg11_2_to_0.Location = New System.Drawing.Point(4, 12)
        Me.reg11_2_to_0.Name = "reg11_2_to_0"
        Me.reg11_2_to_0.Size = New System.Drawing.Size(59, 25)
        Me.reg11_2_to_0.TabIndex = 49
        '
        'reg11_6
        '
        Me.reg11_6.AutoSize = True
        Me.reg11_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_6.Location = New System.Drawing.Point(6, 82)
        Me.reg11_6.Name = "reg11_6"
        Me.reg11_6.Size = New System.Drawing.Size(116, 21)
        Me.reg11_6.TabIndex = 48
        Me.reg11_6.Text = "6: PFD Dn En"
        Me.reg11_6.UseVisualStyleBackColor = True
        '
        'reg11_5
        '
        Me.reg11_5.AutoSize = True
        Me.reg11_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_5.Location = New System.Drawing.Point(6, 65)
        Me.reg11_5.Name = "reg11_5"
        Me.reg11_5.Size = New System.Drawing.Size(116, 21)
        Me.reg11_5.TabIndex = 47
        Me.reg11_5.Text = "5: PFD Up En"
        Me.reg11_5.UseVisualStyleBackColor = True
        '
        'TabPageReg0Ah
        '
        Me.TabPageReg0Ah.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg0Ah.Controls.Add(Me.GroupBox12)
        Me.TabPageReg0Ah.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg0Ah.Name = "TabPageReg0Ah"
        Me.TabPageReg0Ah.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg0Ah.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg0Ah.TabIndex = 9
        Me.TabPageReg0Ah.Text = "0Ah"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Controls.Add(Me.reg10_17)
        Me.GroupBox12.Controls.Add(Me.reg10_9_to_8)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.reg10_16)
        Me.GroupBox12.Controls.Add(Me.reg10_15)
        Me.GroupBox12.Controls.Add(Me.reg10_12)
        Me.GroupBox12.Controls.Add(Me.reg10_11)
        Me.GroupBox12.Controls.Add(Me.reg10_14_to_13)
        Me.GroupBox12.Controls.Add(Me.reg10_7_to_6)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.reg10_5_to_3)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.reg10_2_to_0)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_write)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_read)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(217, 302)
        Me.GroupBox12.TabIndex = 234
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Register 0AH: VTUNE Config"
        '
        'reg10_17
        '
        Me.reg10_17.AutoSize = True
        Me.reg10_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_17.Location = New System.Drawing.Point(6, 201)
        Me.reg10_17.Name = "reg10_17"
        Me.reg10_17.Size = New System.Drawing.Size(221, 21)
        Me.reg10_17.TabIndex = 215
        Me.reg10_17.Text = "17: LD Autocal when unlocked"
        Me.reg10_17.UseVisualStyleBackColor = True
        '
        'reg10_9_to_8
        '
        Me.reg10_9_to_8.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg10_9_to_8.FormattingEnabled = True
        Me.reg10_9_to_8.Items.AddRange(New Object() {"0: 8", "1: 7", "2: 6", "3: 5"})
        Me.reg10_9_to_8.Location = New System.Drawing.Point(6, 76)
        Me.reg10_9_to_8.Name = "reg10_9_to_8"
        Me.reg10_9_to_8.Size = New System.Drawing.Size(91, 25)
        Me.reg10_9_to_8.TabIndex = 214
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(100, 88)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(105, 13)
        Me.Label31.TabIndex = 213
        Me.Label31.Text = "VTUN # Sar Bits [9:8]"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(78, 143)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(148, 17)
        Me.Label30.TabIndex = 208
        Me.Label30.Text = "Aux Clk DivRat [14:13]"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(76, 74)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 17)
        Me.Label27.TabIndex = 207
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(99, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 13)
        Me.Label13.TabIndex = 206
        Me.Label13.Text = "Wait State Setup [7:6]"
        '
        'reg10_16
        '
        Me.reg10_16.AutoSize = True
        Me.reg10_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg10_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_16.Location = New System.Drawing.Point(6, 182)
        Me.reg10_16.Name = "reg10_16"
        Me.reg10_16.Size = New System.Drawing.Size(196, 21)
        Me.reg10_16.TabIndex = 205
        Me.reg10_16.Text = "16: Force Rdivider Bypass"
        Me.reg10_16.UseVisualStyleBackColor = True
        '
        'reg10_15
        '
        Me.reg10_15.AutoSize = True
        Me.reg10_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    End Sub

End Class
