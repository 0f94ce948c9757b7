Partial Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'reg10_15
        '
        Me.reg10_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_15.Location = New System.Drawing.Point(6, 165)
        Me.reg10_15.Name = "reg10_15"
        Me.reg10_15.Size = New System.Drawing.Size(209, 21)
        Me.reg10_15.TabIndex = 204
        Me.reg10_15.Text = "15: Use FE of Xtal for Auxclk"
        Me.reg10_15.UseVisualStyleBackColor = True
        '
        'reg10_12
        '
        Me.reg10_12.AutoSize = True
        Me.reg10_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_12.Location = New System.Drawing.Point(6, 119)
        Me.reg10_12.Name = "reg10_12"
        Me.reg10_12.Size = New System.Drawing.Size(264, 21)
        Me.reg10_12.TabIndex = 203
        Me.reg10_12.Text = "12: Don't trigger Aux SPI on Reg5 Wr"
        Me.reg10_12.UseVisualStyleBackColor = True
        '
        'reg10_11
        '
        Me.reg10_11.AutoSize = True
        Me.reg10_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_11.Location = New System.Drawing.Point(6, 102)
        Me.reg10_11.Name = "reg10_11"
        Me.reg10_11.Size = New System.Drawing.Size(181, 21)
        Me.reg10_11.TabIndex = 202
        Me.reg10_11.Text = "11: Bypass VCO Tuning"
        Me.reg10_11.UseVisualStyleBackColor = True
        '
        'reg10_14_to_13
        '
        Me.reg10_14_to_13.FormattingEnabled = True
        Me.reg10_14_to_13.Items.AddRange(New Object() {"0: xtal", "1: xtal/4", "2: xtal/16", "3: xtal/32"})
        Me.reg10_14_to_13.Location = New System.Drawing.Point(6, 138)
        Me.reg10_14_to_13.Name = "reg10_14_to_13"
        Me.reg10_14_to_13.Size = New System.Drawing.Size(72, 25)
        Me.reg10_14_to_13.TabIndex = 200
        '
        'reg10_7_to_6
        '
        Me.reg10_7_to_6.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg10_7_to_6.FormattingEnabled = True
        Me.reg10_7_to_6.Items.AddRange(New Object() {"0: only @ start (128 fsm clks)", "1: between 1-2 also", "2: between 1-2-3", "3: between 1-2-3-4", ""})
        Me.reg10_7_to_6.Location = New System.Drawing.Point(6, 53)
        Me.reg10_7_to_6.Name = "reg10_7_to_6"
        Me.reg10_7_to_6.Size = New System.Drawing.Size(91, 25)
        Me.reg10_7_to_6.TabIndex = 198
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(99, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 13)
        Me.Label25.TabIndex = 197
        Me.Label25.Text = "+ - Curve Adj [5:3]"
        '
        'reg10_5_to_3
        '
        Me.reg10_5_to_3.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg10_5_to_3.FormattingEnabled = True
        Me.reg10_5_to_3.Items.AddRange(New Object() {"000: Disabled", "001: +1 curve", "010: +2 curve", "011: +3 curve", "100: -4 curve", "101: -3 curve", "110: -2 curve", "111: -1 curve"})
        Me.reg10_5_to_3.Location = New System.Drawing.Point(6, 32)
        Me.reg10_5_to_3.Name = "reg10_5_to_3"
        Me.reg10_5_to_3.Size = New System.Drawing.Size(91, 25)
        Me.reg10_5_to_3.TabIndex = 196
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(99, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 195
        Me.Label10.Text = " Vtun Resol. [2:0]"
        '
        'reg10_2_to_0
        '
        Me.reg10_2_to_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.reg10_2_to_0.FormattingEnabled = True
        Me.reg10_2_to_0.Items.AddRange(New Object() {"0: 1 rdiv", "1: 2 rdiv", "2: 4 rdiv", "3: 8 rdiv", "4: 32 rdiv", "5: 64 rdiv", "6:128 rdiv", "7: 256 rdiv", "8+: unused"})
        Me.reg10_2_to_0.Location = New System.Drawing.Point(6, 12)
        Me.reg10_2_to_0.Name = "reg10_2_to_0"
        Me.reg10_2_to_0.Size = New System.Drawing.Size(91, 25)
        Me.reg10_2_to_0.TabIndex = 194
        '
        'cmd_reg_10_write
        '
        Me.cmd_reg_10_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_10_write.Location = New System.Drawing.Point(167, 269)
        Me.cmd_reg_10_write.Name = "cmd_reg_10_write"
        Me.cmd_reg_10_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_10_write.TabIndex = 69
        Me.cmd_reg_10_write.Text = "Write"
        Me.cmd_reg_10_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_read
        '
        Me.cmd_reg_10_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_10_read.Location = New System.Drawing.Point(167, 241)
        Me.cmd_reg_10_read.Name = "cmd_reg_10_read"
        Me.cmd_reg_10_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_10_read.TabIndex = 68
        Me.cmd_reg_10_read.Text = "Read"
        Me.cmd_reg_10_read.UseVisualStyleBackColor = True
        '
        'TabPageReg9
        '
        Me.TabPageReg9.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg9.Controls.Add(Me.group_reg09)
        Me.TabPageReg9.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg9.Name = "TabPageReg9"
        Me.TabPageReg9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg9.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg9.TabIndex = 8
        Me.TabPageReg9.Text = "09h"
        '
        'group_reg09
        '
        Me.group_reg09.BackColor = System.Drawing.Color.LightGray
        Me.group_reg09.Controls.Add(Me.reg09_23)
        Me.group_reg09.Controls.Add(Me.reg09_22)
        Me.group_reg09.Controls.Add(Me.reg09_21)
        Me.group_reg09.Controls.Add(Me.cmd_reg_09_write)
        Me.group_reg09.Controls.Add(Me.cmd_reg_09_read)
        Me.group_reg09.Controls.Add(Me.reg09_6_to_0)
        Me.group_reg09.Controls.Add(Me.reg09_13_to_7)
        Me.group_reg09.Controls.Add(Me.reg09_20_to_14)
        Me.group_reg09.Controls.Add(Me.Label4)
        Me.group_reg09.Controls.Add(Me.Label2)
        Me.group_reg09.Controls.Add(Me.Label1)
        Me.group_reg09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_reg09.Location = New System.Drawing.Point(6, 6)
        Me.group_reg09.Name = "group_reg09"
        Me.group_reg09.Size = New System.Drawing.Size(220, 215)
        Me.group_reg09.TabIndex = 224
        Me.group_reg09.TabStop = False
        Me.group_reg09.Text = "Register 09h: CP Currents / Bist VDIV"
        '
        'reg09_23
        '
        Me.reg09_23.AutoSize = True
        Me.reg09_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg09_23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg09_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg09_23.Location = New System.Drawing.Point(113, 95)
        Me.reg09_23.Name = "reg09_23"
        Me.reg09_23.Size = New System.Drawing.Size(91, 21)
        Me.reg09_23.TabIndex = 86
        Me.reg09_23.Text = "23: HiKcp"
        Me.reg09_23.UseVisualStyleBackColor = True
        '
        'reg09_22
        '
        Me.reg09_22.AutoSize = True
        Me.reg09_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg09_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg09_22.Location = New System.Drawing.Point(9, 98)
        Me.reg09_22.Name = "reg09_22"
        Me.reg09_22.Size = New System.Drawing.Size(109, 21)
        Me.reg09_22.TabIndex = 85
        Me.reg09_22.Text = "22: Leak DN"
        Me.reg09_22.UseVisualStyleBackColor = True
        '
        'reg09_21
        '
        Me.reg09_21.AutoSize = True
        Me.reg09_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg09_21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg09_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg09_21.Location = New System.Drawing.Point(9, 84)
        Me.reg09_21.Name = "reg09_21"
        Me.reg09_21.Size = New System.Drawing.Size(108, 21)
        Me.reg09_21.TabIndex = 84
        Me.reg09_21.Text = "21: Leak UP"
        Me.reg09_21.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_write
        '
        Me.cmd_reg_09_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_09_write.Location = New System.Drawing.Point(172, 174)
        Me.cmd_reg_09_write.Name = "cmd_reg_09_write"
        Me.cmd_reg_09_write.Size = New System.Drawing.Size(42, 24)
        Me.cmd_reg_09_write.TabIndex = 52
        Me.cmd_reg_09_write.Text = "Write"
        Me.cmd_reg_09_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_read
        '
        Me.cmd_reg_09_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_09_read.Location = New System.Drawing.Point(172, 146)
        Me.cmd_reg_09_read.Name = "cmd_reg_09_read"
        Me.cmd_reg_09_read.Size = New System.Drawing.Size(42, 24)
        Me.cmd_reg_09_read.TabIndex = 51
        Me.cmd_reg_09_read.Text = "Read"
        Me.cmd_reg_09_read.UseVisualStyleBackColor = True
        '
        'reg09_6_to_0
        '
        Me.reg09_6_to_0.FormattingEnabled = True
        Me.reg09_6_to_0.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        Me.reg09_6_to_0.Location = New System.Drawing.Point(6, 19)
        Me.reg09_6_to_0.Name = "reg09_6_to_0"
        Me.reg09_6_to_0.Size = New System.Drawing.Size(86, 25)
        Me.reg09_6_to_0.TabIndex = 13
        '
        'reg09_13_to_7
        '
        Me.reg09_13_to_7.FormattingEnabled = True
        Me.reg09_13_to_7.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        Me.reg09_13_to_7.Location = New System.Drawing.Point(6, 40)
        Me.reg09_13_to_7.Name = "reg09_13_to_7"
        Me.reg09_13_to_7.Size = New System.Drawing.Size(86, 25)
        Me.reg09_13_to_7.TabIndex = 12
        '
        'reg09_20_to_14
        '
        Me.reg09_20_to_14.FormattingEnabled = True
        Me.reg09_20_to_14.Items.AddRange(New Object() {"0: 0 mA", "1: 0.005 mA", "2: 0.01 mA", "3: 0.015 mA", "4: 0.02 mA", "5: 0.025 mA", "6: 0.03 mA", "7: 0.035 mA", "8: 0.04 mA", "9: 0.045 mA", "10: 0.05 mA", "11: 0.055 mA", "12: 0.06 mA", "13: 0.065 mA", "14: 0.07 mA", "15: 0.075 mA", "16: 0.08 mA", "17: 0.085 mA", "18: 0.09 mA", "19: 0.095 mA", "20: 0.1 mA", "21: 0.105 mA", "22: 0.11 mA", "23: 0.115 mA", "24: 0.12 mA", "25: 0.125 mA", "26: 0.13 mA", "27: 0.135 mA", "28: 0.14 mA", "29: 0.145 mA", "30: 0.15 mA", "31: 0.155 mA", "32: 0.16 mA", "33: 0.165 mA", "34: 0.17 mA", "35: 0.175 mA", "36: 0.18 mA", "37: 0.185 mA", "38: 0.19 mA", "39: 0.195 mA", "40: 0.2 mA", "41: 0.205 mA", "42: 0.21 mA", "43: 0.215 mA", "44: 0.22 mA", "45: 0.225 mA", "46: 0.23 mA", "47: 0.235 mA", "48: 0.24 mA", "49: 0.245 mA", "50: 0.25 mA", "51: 0.255 mA", "52: 0.26 mA", "53: 0.265 mA", "54: 0.27 mA", "55: 0.275 mA", "56: 0.28 mA", "57: 0.285 mA", "58: 0.29 mA", "59: 0.295 mA", "60: 0.3 mA", "61: 0.305 mA", "62: 0.31 mA", "63: 0.315 mA", "64: 0.32 mA", "65: 0.325 mA", "66: 0.33 mA", "67: 0.335 mA", "68: 0.34 mA", "69: 0.345 mA", "70: 0.35 mA", "71: 0.355 mA", "72: 0.36 mA", "73: 0.365 mA", "74: 0.37 mA", "75: 0.375 mA", "76: 0.38 mA", "77: 0.385 mA", "78: 0.39 mA", "79: 0.395 mA", "80: 0.4 mA", "81: 0.405 mA", "82: 0.41 mA", "83: 0.415 mA", "84: 0.42 mA", "85: 0.425 mA", "86: 0.43 mA", "87: 0.435 mA", "88: 0.44 mA", "89: 0.445 mA", "90: 0.45 mA", "91: 0.455 mA", "92: 0.46 mA", "93: 0.465 mA", "94: 0.47 mA", "95: 0.475 mA", "96: 0.48 mA", "97: 0.485 mA", "98: 0.49 mA", "99: 0.495 mA", "100: 0.5 mA", "101: 0.505 mA", "102: 0.51 mA", "103: 0.515 mA", "104: 0.52 mA", "105: 0.525 mA", "106: 0.53 mA", "107: 0.535 mA", "108: 0.54 mA", "109: 0.545 mA", "110: 0.55 mA", "111: 0.555 mA", "112: 0.56 mA", "113: 0.565 mA", "114: 0.57 mA", "115: 0.575 mA", "116: 0.58 mA", "117: 0.585 mA", "118: 0.59 mA", "119: 0.595 mA", "120: 0.6 mA", "121: 0.605 mA", "122: 0.61 mA", "123: 0.615 mA", "124: 0.62 mA", "125: 0.625 mA", "126: 0.63 mA", "127: 0.635 mA"})
        Me.reg09_20_to_14.Location = New System.Drawing.Point(6, 61)
        Me.reg09_20_to_14.Name = "reg09_20_to_14"
        Me.reg09_20_to_14.Size = New System.Drawing.Size(86, 25)
        Me.reg09_20_to_14.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(89, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Leak Mag x5uA [20:14]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(89, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "UP x20uA[13:7]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(88, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "DN x20uA[6:0]"
        '
        'TabPageReg8
        '
        Me.TabPageReg8.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg8.Controls.Add(Me.GroupBox10)
        Me.TabPageReg8.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg8.Name = "TabPageReg8"
        Me.TabPageReg8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg8.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg8.TabIndex = 7
        Me.TabPageReg8.Text = "08h"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Controls.Add(Me.reg08_23)
        Me.GroupBox10.Controls.Add(Me.reg08_22)
        Me.GroupBox10.Controls.Add(Me.reg08_21)
        Me.GroupBox10.Controls.Add(Me.reg08_20)
        Me.GroupBox10.Controls.Add(Me.reg08_18)
        Me.GroupBox10.Controls.Add(Me.reg08_19)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.reg08_17_to_15)
        Me.GroupBox10.Controls.Add(Me.reg08_14_to_12)
        Me.GroupBox10.Controls.Add(Me.reg08_11)
        Me.GroupBox10.Controls.Add(Me.reg08_10)
        Me.GroupBox10.Controls.Add(Me.reg08_9)
        Me.GroupBox10.Controls.Add(Me.reg08_8)
        Me.GroupBox10.Controls.Add(Me.reg08_7)
        Me.GroupBox10.Controls.Add(Me.reg08_6)
        Me.GroupBox10.Controls.Add(Me.reg08_5)
        Me.GroupBox10.Controls.Add(Me.reg08_4)
        Me.GroupBox10.Controls.Add(Me.reg08_3)
        Me.GroupBox10.Controls.Add(Me.reg08_2)
        Me.GroupBox10.Controls.Add(Me.cmd_reg_08_write)
        Me.GroupBox10.Controls.Add(Me.cmd_reg_08_read)
        Me.GroupBox10.Controls.Add(Me.reg08_1)
        Me.GroupBox10.Controls.Add(Me.reg08_0)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(219, 336)
        Me.GroupBox10.TabIndex = 233
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Register 08h: Analog Enable"
        '
        'reg08_23
        '
        Me.reg08_23.AutoSize = True
        Me.reg08_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_23.Location = New System.Drawing.Point(6, 318)
        Me.reg08_23.Name = "reg08_23"
        Me.reg08_23.Size = New System.Drawing.Size(119, 21)
        Me.reg08_23.TabIndex = 91
        Me.reg08_23.Text = "23: PTAT_CPI"
        Me.reg08_23.UseVisualStyleBackColor = True
        '
        'reg08_22
        '
        Me.reg08_22.AutoSize = True
        Me.reg08_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_22.Location = New System.Drawing.Point(6, 301)
        Me.reg08_22.Name = "reg08_22"
        Me.reg08_22.Size = New System.Drawing.Size(217, 21)
        Me.reg08_22.TabIndex = 90
        Me.reg08_22.Text = "22: 3.3V I/O (1) or 1.8V IO (0)"
        Me.reg08_22.UseVisualStyleBackColor = True
        '
        'reg08_21
        '
        Me.reg08_21.AutoSize = True
        Me.reg08_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_21.Location = New System.Drawing.Point(6, 284)
        Me.reg08_21.Name = "reg08_21"
        Me.reg08_21.Size = New System.Drawing.Size(219, 21)
        Me.reg08_21.TabIndex = 89
        Me.reg08_21.Text = "21: High Frequency reference"
        Me.reg08_21.UseVisualStyleBackColor = True
        '
        'reg08_20
        '
        Me.reg08_20.AutoSize = True
        Me.reg08_20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg08_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_20.Location = New System.Drawing.Point(6, 269)
        Me.reg08_20.Name = "reg08_20"
        Me.reg08_20.Size = New System.Drawing.Size(119, 21)
        Me.reg08_20.TabIndex = 88
        Me.reg08_20.Text = "20: Reserved "
        Me.reg08_20.UseVisualStyleBackColor = True
        '
        'reg08_18
        '
        Me.reg08_18.AutoSize = True
        Me.reg08_18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg08_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_18.Location = New System.Drawing.Point(6, 240)
        Me.reg08_18.Name = "reg08_18"
        Me.reg08_18.Size = New System.Drawing.Size(119, 21)
        Me.reg08_18.TabIndex = 87
        Me.reg08_18.Text = "18: Reserved "
        Me.reg08_18.UseVisualStyleBackColor = True
        '
        'reg08_19
        '
        Me.reg08_19.AutoSize = True
        Me.reg08_19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_19.Location = New System.Drawing.Point(6, 255)
        Me.reg08_19.Name = "reg08_19"
        Me.reg08_19.Size = New System.Drawing.Size(258, 21)
        Me.reg08_19.TabIndex = 86
        Me.reg08_19.Text = "19: Front End Div2 En (if applicable)"
        Me.reg08_19.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(82, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 17)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "DivRsyc En/bias[17:15]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(81, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "RF Buf En/bias[14:12]"
        '
        'reg08_17_to_15
        '
        Me.reg08_17_to_15.FormattingEnabled = True
        Me.reg08_17_to_15.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        Me.reg08_17_to_15.Location = New System.Drawing.Point(6, 218)
        Me.reg08_17_to_15.Name = "reg08_17_to_15"
        Me.reg08_17_to_15.Size = New System.Drawing.Size(69, 25)
        Me.reg08_17_to_15.TabIndex = 81
        '
        'reg08_14_to_12
        '
        Me.reg08_14_to_12.FormattingEnabled = True
        Me.reg08_14_to_12.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        Me.reg08_14_to_12.Location = New System.Drawing.Point(6, 197)
        Me.reg08_14_to_12.Name = "reg08_14_to_12"
        Me.reg08_14_to_12.Size = New System.Drawing.Size(69, 25)
        Me.reg08_14_to_12.TabIndex = 80
        '
        'reg08_11
        '
        Me.reg08_11.AutoSize = True
        Me.reg08_11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_11.Location = New System.Drawing.Point(6, 180)
        Me.reg08_11.Name = "reg08_11"
        Me.reg08_11.Size = New System.Drawing.Size(170, 21)
        Me.reg08_11.TabIndex = 79
        Me.reg08_11.Text = "11: CP Opamp Enable"
        Me.reg08_11.UseVisualStyleBackColor = True
        '
        'reg08_10
        '
        Me.reg08_10.AutoSize = True
        Me.reg08_10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_10.Location = New System.Drawing.Point(6, 165)
        Me.reg08_10.Name = "reg08_10"
        Me.reg08_10.Size = New System.Drawing.Size(251, 21)
        Me.reg08_10.TabIndex = 78
        Me.reg08_10.Text = "10: VCO Side (Buf/PS) Bias Enable"
        Me.reg08_10.UseVisualStyleBackColor = True
        '
        'reg08_9
        '
        Me.reg08_9.AutoSize = True
        Me.reg08_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_9.Location = New System.Drawing.Point(6, 150)
        Me.reg08_9.Name = "reg08_9"
        Me.reg08_9.Size = New System.Drawing.Size(162, 21)
        Me.reg08_9.TabIndex = 77
        Me.reg08_9.Text = "09: Prescaler Enable"
        Me.reg08_9.UseVisualStyleBackColor = True
        '
        'reg08_8
        '
        Me.reg08_8.AutoSize = True
        Me.reg08_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_8.Location = New System.Drawing.Point(6, 135)
        Me.reg08_8.Name = "reg08_8"
        Me.reg08_8.Size = New System.Drawing.Size(208, 21)
        Me.reg08_8.TabIndex = 76
        Me.reg08_8.Text = "08: Bypass Div Synch Reset"
        Me.reg08_8.UseVisualStyleBackColor = True
        '
        'reg08_7
        '
        Me.reg08_7.AutoSize = True
        Me.reg08_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_7.Location = New System.Drawing.Point(6, 119)
        Me.reg08_7.Name = "reg08_7"
        Me.reg08_7.Size = New System.Drawing.Size(185, 21)
        Me.reg08_7.TabIndex = 75
        Me.reg08_7.Text = "07: PS/Mcnt Logic RSTB"
        Me.reg08_7.UseVisualStyleBackColor = True
        '
        'reg08_6
        '
        Me.reg08_6.AutoSize = True
        Me.reg08_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_6.Location = New System.Drawing.Point(6, 103)
        Me.reg08_6.Name = "reg08_6"
        Me.reg08_6.Size = New System.Drawing.Size(137, 21)
        Me.reg08_6.TabIndex = 74
        Me.reg08_6.Text = "06: Reserved (1)"
        Me.reg08_6.UseVisualStyleBackColor = True
        '
        'reg08_5
        '
        Me.reg08_5.AutoSize = True
        Me.reg08_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_5.Location = New System.Drawing.Point(6, 87)
        Me.reg08_5.Name = "reg08_5"
        Me.reg08_5.Size = New System.Drawing.Size(227, 21)
        Me.reg08_5.TabIndex = 73
        Me.reg08_5.Text = "05: GPO/LDO/SDO pad enable"
        Me.reg08_5.UseVisualStyleBackColor = True
        '
        'reg08_4
        '
        Me.reg08_4.AutoSize = True
        Me.reg08_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_4.Location = New System.Drawing.Point(6, 73)
        Me.reg08_4.Name = "reg08_4"
        Me.reg08_4.Size = New System.Drawing.Size(226, 21)
        Me.reg08_4.TabIndex = 72
        Me.reg08_4.Text = "04: VCO Path RF buffer enable"
        Me.reg08_4.UseVisualStyleBackColor = True
        '
        'reg08_3
        '
        Me.reg08_3.AutoSize = True
        Me.reg08_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_3.Location = New System.Drawing.Point(6, 58)
        Me.reg08_3.Name = "reg08_3"
        Me.reg08_3.Size = New System.Drawing.Size(182, 21)
        Me.reg08_3.TabIndex = 71
        Me.reg08_3.Text = "03: ref path  buff enable"
        Me.reg08_3.UseVisualStyleBackColor = True
        '
        'reg08_2
        '
        Me.reg08_2.AutoSize = True
        Me.reg08_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_2.Location = New System.Drawing.Point(6, 43)
        Me.reg08_2.Name = "reg08_2"
        Me.reg08_2.Size = New System.Drawing.Size(128, 21)
        Me.reg08_2.TabIndex = 70
        Me.reg08_2.Text = "02: PFD enable"
        Me.reg08_2.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_write
        '
        Me.cmd_reg_08_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_08_write.Location = New System.Drawing.Point(173, 306)
        Me.cmd_reg_08_write.Name = "cmd_reg_08_write"
        Me.cmd_reg_08_write.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_08_write.TabIndex = 69
        Me.cmd_reg_08_write.Text = "Write"
        Me.cmd_reg_08_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_read
        '
        Me.cmd_reg_08_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_08_read.Location = New System.Drawing.Point(173, 282)
        Me.cmd_reg_08_read.Name = "cmd_reg_08_read"
        Me.cmd_reg_08_read.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_08_read.TabIndex = 68
        Me.cmd_reg_08_read.Text = "Read"
        Me.cmd_reg_08_read.UseVisualStyleBackColor = True
        '
        'reg08_1
        '
        Me.reg08_1.AutoSize = True
        Me.reg08_1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_1.Location = New System.Drawing.Point(6, 28)
        Me.reg08_1.Name = "reg08_1"
        Me.reg08_1.Size = New System.Drawing.Size(119, 21)
        Me.reg08_1.TabIndex = 28
        Me.reg08_1.Text = "01: CP enable"
        Me.reg08_1.UseVisualStyleBackColor = True
        '
        'reg08_0
        '
        Me.reg08_0.AutoSize = True
        Me.reg08_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg08_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_0.Location = New System.Drawing.Point(6, 14)
        Me.reg08_0.Name = "reg08_0"
        Me.reg08_0.Size = New System.Drawing.Size(127, 21)
        Me.reg08_0.TabIndex = 27
        Me.reg08_0.Text = "00: bias enable"
        Me.reg08_0.UseVisualStyleBackColor = True
        '
        'TabPageReg7
        '
        Me.TabPageReg7.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg7.Controls.Add(Me.GroupBox4)
        Me.TabPageReg7.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg7.Name = "TabPageReg7"
        Me.TabPageReg7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg7.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg7.TabIndex = 6
        Me.TabPageReg7.Text = "07h"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Controls.Add(Me.reg07_10)
        Me.GroupBox4.Controls.Add(Me.reg07_21)
        Me.GroupBox4.Controls.Add(Me.reg07_20)
        Me.GroupBox4.Controls.Add(Me.reg07_19)
        Me.GroupBox4.Controls.Add(Me.label300)
        Me.GroupBox4.Controls.Add(Me.reg07_18_to_16)
        Me.GroupBox4.Controls.Add(Me.label299)
        Me.GroupBox4.Controls.Add(Me.reg07_13_to_12)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.reg07_7_to_5)
        Me.GroupBox4.Controls.Add(Me.reg07_11)
        Me.GroupBox4.Controls.Add(Me.reg07_2_to_0)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_write)
        Me.GroupBox4.Controls.Add(Me.reg07_15)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_read)
        Me.GroupBox4.Controls.Add(Me.reg07_14)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.reg07_9_to_8)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(212, 322)
        Me.GroupBox4.TabIndex = 232
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Register 07h: Lock Detect"
        '
        'reg07_10
        '
        Me.reg07_10.AutoSize = True
        Me.reg07_10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg07_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_10.Location = New System.Drawing.Point(7, 84)
        Me.reg07_10.Name = "reg07_10"
        Me.reg07_10.Size = New System.Drawing.Size(180, 21)
        Me.reg07_10.TabIndex = 205
        Me.reg07_10.Text = "10:  Process Test Mode"
        Me.reg07_10.UseVisualStyleBackColor = True
        '
        'reg07_21
        '
        Me.reg07_21.AutoSize = True
        Me.reg07_21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg07_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_21.Location = New System.Drawing.Point(18, 230)
        Me.reg07_21.Name = "reg07_21"
        Me.reg07_21.Size = New System.Drawing.Size(196, 21)
        Me.reg07_21.TabIndex = 204
        Me.reg07_21.Text = "21: Use Conservative CSP"
        Me.reg07_21.UseVisualStyleBackColor = True
        '
        'reg07_20
        '
        Me.reg07_20.AutoSize = True
        Me.reg07_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_20.Location = New System.Drawing.Point(18, 213)
        Me.reg07_20.Name = "reg07_20"
        Me.reg07_20.Size = New System.Drawing.Size(175, 21)
        Me.reg07_20.TabIndex = 203
        Me.reg07_20.Text = "20: Train DLLLD Timer"
        Me.reg07_20.UseVisualStyleBackColor = True
        '
        'reg07_19
        '
        Me.reg07_19.AutoSize = True
        Me.reg07_19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg07_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_19.Location = New System.Drawing.Point(18, 196)
        Me.reg07_19.Name = "reg07_19"
        Me.reg07_19.Size = New System.Drawing.Size(183, 21)
        Me.reg07_19.TabIndex = 202
        Me.reg07_19.Text = "19: Force Speed Enable"
        Me.reg07_19.UseVisualStyleBackColor = True
        '
        'label300
        '
        Me.label300.AutoSize = True
        Me.label300.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.label300.Location = New System.Drawing.Point(87, 178)
        Me.label300.Name = "label300"
        Me.label300.Size = New System.Drawing.Size(137, 17)
        Me.label300.TabIndex = 201
        Me.label300.Text = "Force Speed [18:16]"
        '
        'reg07_18_to_16
        '
        Me.reg07_18_to_16.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg07_18_to_16.FormattingEnabled = True
        Me.reg07_18_to_16.Items.AddRange(New Object() {"0:", "1:", "2:", "3:", "4:", "5:", "6:", "7:"})
        Me.reg07_18_to_16.Location = New System.Drawing.Point(19, 175)
        Me.reg07_18_to_16.Name = "reg07_18_to_16"
        Me.reg07_18_to_16.Size = New System.Drawing.Size(62, 25)
        Me.reg07_18_to_16.TabIndex = 200
        '
        'label299
        '
        Me.label299.AutoSize = True
        Me.label299.Location = New System.Drawing.Point(68, 123)
        Me.label299.Name = "label299"
        Me.label299.Size = New System.Drawing.Size(171, 17)
        Me.label299.TabIndex = 199
        Me.label299.Text = "Lock Accelleration [13:12]"
        '
        'reg07_13_to_12
        '
        Me.reg07_13_to_12.FormattingEnabled = True
        Me.reg07_13_to_12.Items.AddRange(New Object() {"0: dis", "1: >2ns", "2:", "3: > 10ns"})
        Me.reg07_13_to_12.Location = New System.Drawing.Point(6, 118)
        Me.reg07_13_to_12.Name = "reg07_13_to_12"
        Me.reg07_13_to_12.Size = New System.Drawing.Size(56, 25)
        Me.reg07_13_to_12.TabIndex = 198
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(77, 47)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(106, 17)
        Me.Label36.TabIndex = 197
        Me.Label36.Text = "DigLD Cyc [7:5]"
        '
        'reg07_7_to_5
        '
        Me.reg07_7_to_5.FormattingEnabled = True
        Me.reg07_7_to_5.Items.AddRange(New Object() {"000: 1/2 cycle", "001: 1 cycle", "010: 2 cycles", "011: 4 cycles", "100: 8 cycle", "101: 16 cycles", "110: 32 cycles", "111: 64 cycles"})
        Me.reg07_7_to_5.Location = New System.Drawing.Point(7, 44)
        Me.reg07_7_to_5.Name = "reg07_7_to_5"
        Me.reg07_7_to_5.Size = New System.Drawing.Size(61, 25)
        Me.reg07_7_to_5.TabIndex = 196
        '
        'reg07_11
        '
        Me.reg07_11.AutoSize = True
        Me.reg07_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_11.Location = New System.Drawing.Point(6, 101)
        Me.reg07_11.Name = "reg07_11"
        Me.reg07_11.Size = New System.Drawing.Size(124, 21)
        Me.reg07_11.TabIndex = 195
        Me.reg07_11.Text = "11:  LD Enable"
        Me.reg07_11.UseVisualStyleBackColor = True
        '
        'reg07_2_to_0
        '
        Me.reg07_2_to_0.FormattingEnabled = True
        Me.reg07_2_to_0.Items.AddRange(New Object() {"0: 5", "1: 32", "2: 96", "3: 256", "4: 512", "5: 2048", "6: 8192", "7: 65535"})
        Me.reg07_2_to_0.Location = New System.Drawing.Point(6, 15)
        Me.reg07_2_to_0.Name = "reg07_2_to_0"
        Me.reg07_2_to_0.Size = New System.Drawing.Size(62, 25)
        Me.reg07_2_to_0.TabIndex = 194
        '
        'cmd_reg_07_write
        '
        Me.cmd_reg_07_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_07_write.Location = New System.Drawing.Point(155, 287)
        Me.cmd_reg_07_write.Name = "cmd_reg_07_write"
        Me.cmd_reg_07_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_07_write.TabIndex = 190
        Me.cmd_reg_07_write.Text = "Write"
        Me.cmd_reg_07_write.UseVisualStyleBackColor = True
        '
        'reg07_15
        '
        Me.reg07_15.AutoSize = True
        Me.reg07_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_15.Location = New System.Drawing.Point(18, 158)
        Me.reg07_15.Name = "reg07_15"
        Me.reg07_15.Size = New System.Drawing.Size(226, 21)
        Me.reg07_15.TabIndex = 189
        Me.reg07_15.Text = "15: Use DLLLD Timer for Accel"
        Me.reg07_15.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(74, 17)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(106, 17)
        Me.Label56.TabIndex = 186
        Me.Label56.Text = "LD Counts [2:0]"
        '
        'cmd_reg_07_read
        '
        Me.cmd_reg_07_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_07_read.Location = New System.Drawing.Point(155, 262)
        Me.cmd_reg_07_read.Name = "cmd_reg_07_read"
        Me.cmd_reg_07_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_07_read.TabIndex = 68
        Me.cmd_reg_07_read.Text = "Read"
        Me.cmd_reg_07_read.UseVisualStyleBackColor = True
        '
        'reg07_14
        '
        Me.reg07_14.AutoSize = True
        Me.reg07_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_14.Location = New System.Drawing.Point(6, 142)
        Me.reg07_14.Name = "reg07_14"
        Me.reg07_14.Size = New System.Drawing.Size(242, 21)
        Me.reg07_14.TabIndex = 188
        Me.reg07_14.Text = "14: LD Mode (1-DLLLD, 0-DigLD)"
        Me.reg07_14.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(76, 68)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(108, 17)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "DigLD Spd [9:8]"
        '
        'reg07_9_to_8
        '
        Me.reg07_9_to_8.FormattingEnabled = True
        Me.reg07_9_to_8.Items.AddRange(New Object() {"0:  7 gates", "1:  9 gates", "2: 11 gates", "3: 13 gates"})
        Me.reg07_9_to_8.Location = New System.Drawing.Point(7, 65)
        Me.reg07_9_to_8.Name = "reg07_9_to_8"
        Me.reg07_9_to_8.Size = New System.Drawing.Size(61, 25)
        Me.reg07_9_to_8.TabIndex = 187
        '
        'TabPageReg6
        '
        Me.TabPageReg6.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg6.Controls.Add(Me.GroupBox5)
        Me.TabPageReg6.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg6.Name = "TabPageReg6"
        Me.TabPageReg6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg6.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg6.TabIndex = 5
        Me.TabPageReg6.Text = "06h"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.reg06_4)
        Me.GroupBox5.Controls.Add(Me.reg06_22)
        Me.GroupBox5.Controls.Add(Me.reg06_21)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.reg06_20_to_19)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.reg06_17_to_16)
        Me.GroupBox5.Controls.Add(Me.reg06_18)
        Me.GroupBox5.Controls.Add(Me.reg06_11)
        Me.GroupBox5.Controls.Add(Me.reg06_10)
        Me.GroupBox5.Controls.Add(Me.reg06_9)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_write)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_read)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.reg06_3_to_2)
        Me.GroupBox5.Controls.Add(Me.reg06_8)
        Me.GroupBox5.Controls.Add(Me.reg06_7)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(215, 288)
        Me.GroupBox5.TabIndex = 226
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Register 06h SD CFG"
        '
        'reg06_4
        '
        Me.reg06_4.AutoSize = True
        Me.reg06_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_4.Location = New System.Drawing.Point(6, 38)
        Me.reg06_4.Name = "reg06_4"
        Me.reg06_4.Size = New System.Drawing.Size(174, 21)
        Me.reg06_4.TabIndex = 93
        Me.reg06_4.Text = "4: En Synch SPI Loads"
        Me.reg06_4.UseVisualStyleBackColor = True
        '
        'reg06_22
        '
        Me.reg06_22.AutoSize = True
        Me.reg06_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_22.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg06_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_22.Location = New System.Drawing.Point(5, 208)
        Me.reg06_22.Name = "reg06_22"
        Me.reg06_22.Size = New System.Drawing.Size(185, 21)
        Me.reg06_22.TabIndex = 92
        Me.reg06_22.Text = "22: Invert Clk to SD Core"
        Me.reg06_22.UseVisualStyleBackColor = True
        '
        'reg06_21
        '
        Me.reg06_21.AutoSize = True
        Me.reg06_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_21.Location = New System.Drawing.Point(5, 193)
        Me.reg06_21.Name = "reg06_21"
        Me.reg06_21.Size = New System.Drawing.Size(146, 21)
        Me.reg06_21.TabIndex = 91
        Me.reg06_21.Text = "21: AutoClk Config"
        Me.reg06_21.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(70, 171)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 17)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "RDiv BIST cycles [20:19]"
        '
        'reg06_20_to_19
        '
        Me.reg06_20_to_19.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg06_20_to_19.FormattingEnabled = True
        Me.reg06_20_to_19.Items.AddRange(New Object() {"00: 1023", "01: 2047", "10: 3071", "11: 4095"})
        Me.reg06_20_to_19.Location = New System.Drawing.Point(5, 168)
        Me.reg06_20_to_19.Name = "reg06_20_to_19"
        Me.reg06_20_to_19.Size = New System.Drawing.Size(60, 25)
        Me.reg06_20_to_19.TabIndex = 89
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(70, 134)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(179, 17)
        Me.Label23.TabIndex = 88
        Me.Label23.Text = "Dropped LSBs in 3ff[17:16]"
        '
        'reg06_17_to_16
        '
        Me.reg06_17_to_16.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg06_17_to_16.FormattingEnabled = True
        Me.reg06_17_to_16.Items.AddRange(New Object() {"00: no drops", "01: drop 8", "10: drop 16", "11: drop 16"})
        Me.reg06_17_to_16.Location = New System.Drawing.Point(5, 130)
        Me.reg06_17_to_16.Name = "reg06_17_to_16"
        Me.reg06_17_to_16.Size = New System.Drawing.Size(60, 25)
        Me.reg06_17_to_16.TabIndex = 87
        '
        'reg06_18
        '
        Me.reg06_18.AutoSize = True
        Me.reg06_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg06_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_18.Location = New System.Drawing.Point(5, 153)
        Me.reg06_18.Name = "reg06_18"
        Me.reg06_18.Size = New System.Drawing.Size(132, 21)
        Me.reg06_18.TabIndex = 76
        Me.reg06_18.Text = "18: BIST Enable"
        Me.reg06_18.UseVisualStyleBackColor = True
        '
        'reg06_11
        '
        Me.reg06_11.AutoSize = True
        Me.reg06_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_11.Location = New System.Drawing.Point(5, 114)
        Me.reg06_11.Name = "reg06_11"
        Me.reg06_11.Size = New System.Drawing.Size(202, 21)
        Me.reg06_11.TabIndex = 72
        Me.reg06_11.Text = "11: DSM Enable (0 kills clk)"
        Me.reg06_11.UseVisualStyleBackColor = True
        '
        'reg06_10
        '
        Me.reg06_10.AutoSize = True
        Me.reg06_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_10.Location = New System.Drawing.Point(5, 98)
        Me.reg06_10.Name = "reg06_10"
        Me.reg06_10.Size = New System.Drawing.Size(271, 21)
        Me.reg06_10.TabIndex = 71
        Me.reg06_10.Text = "10: SDauxclk (0) or SD dly (1) for core"
        Me.reg06_10.UseVisualStyleBackColor = True
        '
        'reg06_9
        '
        Me.reg06_9.AutoSize = True
        Me.reg06_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg06_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_9.Location = New System.Drawing.Point(5, 82)
        Me.reg06_9.Name = "reg06_9"
        Me.reg06_9.Size = New System.Drawing.Size(227, 21)
        Me.reg06_9.TabIndex = 70
        Me.reg06_9.Text = "9: Vdiv (1) or Rdiv for SDauxclk"
        Me.reg06_9.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_write
        '
        Me.cmd_reg_06_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_06_write.Location = New System.Drawing.Point(167, 259)
        Me.cmd_reg_06_write.Name = "cmd_reg_06_write"
        Me.cmd_reg_06_write.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_06_write.TabIndex = 69
        Me.cmd_reg_06_write.Text = "Write"
        Me.cmd_reg_06_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_read
        '
        Me.cmd_reg_06_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_06_read.Location = New System.Drawing.Point(167, 233)
        Me.cmd_reg_06_read.Name = "cmd_reg_06_read"
        Me.cmd_reg_06_read.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_06_read.TabIndex = 68
        Me.cmd_reg_06_read.Text = "Read"
        Me.cmd_reg_06_read.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(64, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 17)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "DSM Type [3:2]"
        '
        'reg06_3_to_2
        '
        Me.reg06_3_to_2.FormattingEnabled = True
        Me.reg06_3_to_2.Items.AddRange(New Object() {"00: 1st order fb", "01: 2nd order fb", "10: 3rd order fb", "11: 3rd order ff"})
        Me.reg06_3_to_2.Location = New System.Drawing.Point(4, 15)
        Me.reg06_3_to_2.Name = "reg06_3_to_2"
        Me.reg06_3_to_2.Size = New System.Drawing.Size(58, 25)
        Me.reg06_3_to_2.TabIndex = 30
        '
        'reg06_8
        '
        Me.reg06_8.AutoSize = True
        Me.reg06_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_8.Location = New System.Drawing.Point(5, 68)
        Me.reg06_8.Name = "reg06_8"
        Me.reg06_8.Size = New System.Drawing.Size(161, 21)
        Me.reg06_8.TabIndex = 28
        Me.reg06_8.Text = "8: Autoseed DSM En"
        Me.reg06_8.UseVisualStyleBackColor = True
        '
        'reg06_7
        '
        Me.reg06_7.AutoSize = True
        Me.reg06_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_7.Location = New System.Drawing.Point(5, 54)
        Me.reg06_7.Name = "reg06_7"
        Me.reg06_7.Size = New System.Drawing.Size(126, 21)
        Me.reg06_7.TabIndex = 27
        Me.reg06_7.Text = "7: Bypass DSM"
        Me.reg06_7.UseVisualStyleBackColor = True
        '
        'TabPageReg5
        '
        Me.TabPageReg5.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg5.Controls.Add(Me.GroupBox13)
        Me.TabPageReg5.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg5.Name = "TabPageReg5"
        Me.TabPageReg5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg5.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg5.TabIndex = 4
        Me.TabPageReg5.Text = "05h"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox13.Controls.Add(Me.reg5_15_to_0)
        Me.GroupBox13.Controls.Add(Me.reg05_15_to_0)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_05_write)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_05_read)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GroupBox13.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(214, 77)
        Me.GroupBox13.TabIndex = 235
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Register 05: Aux SPI Packet (hex)"
        '
        'reg5_15_to_0
        '
        Me.reg5_15_to_0.Location = New System.Drawing.Point(9, 19)
        Me.reg5_15_to_0.Name = "reg5_15_to_0"
        Me.reg5_15_to_0.Size = New System.Drawing.Size(89, 24)
        Me.reg5_15_to_0.TabIndex = 220
        '
        'reg05_15_to_0
        '
        Me.reg05_15_to_0.Location = New System.Drawing.Point(1076, 290)
        Me.reg05_15_to_0.Name = "reg05_15_to_0"
        Me.reg05_15_to_0.Size = New System.Drawing.Size(100, 24)
        Me.reg05_15_to_0.TabIndex = 70
        '
        'cmd_reg_05_write
        '
        Me.cmd_reg_05_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_05_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_05_write.Location = New System.Drawing.Point(164, 48)
        Me.cmd_reg_05_write.Name = "cmd_reg_05_write"
        Me.cmd_reg_05_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_05_write.TabIndex = 69
        Me.cmd_reg_05_write.Text = "Write"
        Me.cmd_reg_05_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_read
        '
        Me.cmd_reg_05_read.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_05_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_05_read.Location = New System.Drawing.Point(164, 18)
        Me.cmd_reg_05_read.Name = "cmd_reg_05_read"
        Me.cmd_reg_05_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_05_read.TabIndex = 68
        Me.cmd_reg_05_read.Text = "Read"
        Me.cmd_reg_05_read.UseVisualStyleBackColor = True
        '
        'TabPageReg4
        '
        Me.TabPageReg4.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg4.Controls.Add(Me.GroupBox6)
        Me.TabPageReg4.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg4.Name = "TabPageReg4"
        Me.TabPageReg4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg4.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg4.TabIndex = 3
        Me.TabPageReg4.Text = "04h"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_write)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_read)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(224, 191)
        Me.GroupBox6.TabIndex = 227
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Register 04h: 24-bit N Frac Divider"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0frac)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_hextofrac)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_fractohex)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(158, 93)
        Me.GroupBox7.TabIndex = 70
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Calculator"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(120, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 17)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "frac"
        '
        'reg04_23_to_0frac
        '
        Me.reg04_23_to_0frac.Location = New System.Drawing.Point(6, 66)
        Me.reg04_23_to_0frac.Name = "reg04_23_to_0frac"
        Me.reg04_23_to_0frac.Size = New System.Drawing.Size(112, 23)
        Me.reg04_23_to_0frac.TabIndex = 75
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(118, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 17)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "hex"
        '
        'reg04_23_to_0
        '
        Me.reg04_23_to_0.Location = New System.Drawing.Point(4, 16)
        Me.reg04_23_to_0.Name = "reg04_23_to_0"
        Me.reg04_23_to_0.Size = New System.Drawing.Size(112, 23)
        Me.reg04_23_to_0.TabIndex = 73
        '
        'cmd_reg_04_hextofrac
        '
        Me.cmd_reg_04_hextofrac.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_hextofrac.Location = New System.Drawing.Point(65, 39)
        Me.cmd_reg_04_hextofrac.Name = "cmd_reg_04_hextofrac"
        Me.cmd_reg_04_hextofrac.Size = New System.Drawing.Size(54, 23)
        Me.cmd_reg_04_hextofrac.TabIndex = 72
        Me.cmd_reg_04_hextofrac.Text = "To Frac"
        Me.cmd_reg_04_hextofrac.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_fractohex
        '
        Me.cmd_reg_04_fractohex.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_fractohex.Location = New System.Drawing.Point(4, 39)
        Me.cmd_reg_04_fractohex.Name = "cmd_reg_04_fractohex"
        Me.cmd_reg_04_fractohex.Size = New System.Drawing.Size(58, 23)
        Me.cmd_reg_04_fractohex.TabIndex = 71
        Me.cmd_reg_04_fractohex.Text = "To Hex"
        Me.cmd_reg_04_fractohex.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_write
        '
        Me.cmd_reg_04_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_write.Location = New System.Drawing.Point(163, 160)
        Me.cmd_reg_04_write.Name = "cmd_reg_04_write"
        Me.cmd_reg_04_write.Size = New System.Drawing.Size(55, 23)
        Me.cmd_reg_04_write.TabIndex = 69
        Me.cmd_reg_04_write.Text = "Write"
        Me.cmd_reg_04_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_read
        '
        Me.cmd_reg_04_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_read.Location = New System.Drawing.Point(163, 132)
        Me.cmd_reg_04_read.Name = "cmd_reg_04_read"
        Me.cmd_reg_04_read.Size = New System.Drawing.Size(55, 23)
        Me.cmd_reg_04_read.TabIndex = 68
        Me.cmd_reg_04_read.Text = "Read"
        Me.cmd_reg_04_read.UseVisualStyleBackColor = True
        '
        'TabPageReg3
        '
        Me.TabPageReg3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPageReg3.Controls.Add(Me.GroupBox8)
        Me.TabPageReg3.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg3.Name = "TabPageReg3"
        Me.TabPageReg3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg3.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg3.TabIndex = 2
        Me.TabPageReg3.Text = "03h"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Controls.Add(Me.reg03_18_to_0)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_write)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_read)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(214, 129)
        Me.GroupBox8.TabIndex = 228
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Register 03: 19-bit N Div Integer (dec)"
    End Sub
End Class
