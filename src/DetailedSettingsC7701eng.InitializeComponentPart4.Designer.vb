Partial Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettingsC7701eng))
        Me.GroupBox24.Controls.Add(Me.reg25_7)
        Me.GroupBox24.Controls.Add(Me.Label60)
        Me.GroupBox24.Controls.Add(Me.Label61)
        Me.GroupBox24.Controls.Add(Me.reg25_3_to_2)
        Me.GroupBox24.Controls.Add(Me.cmd_reg_25_write)
        Me.GroupBox24.Controls.Add(Me.cmd_reg_25_read)
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox24.Location = New System.Drawing.Point(1171, 672)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox24.Size = New System.Drawing.Size(271, 165)
        Me.GroupBox24.TabIndex = 241
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Register 19 Cals"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label35.Location = New System.Drawing.Point(49, 116)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 13)
        Me.Label35.TabIndex = 281
        Me.Label35.Text = "[21:20] MH"
        '
        'reg25_20
        '
        Me.reg25_20.AutoSize = True
        Me.reg25_20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_20.Location = New System.Drawing.Point(75, 135)
        Me.reg25_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_20.Name = "reg25_20"
        Me.reg25_20.Size = New System.Drawing.Size(18, 17)
        Me.reg25_20.TabIndex = 280
        Me.reg25_20.UseVisualStyleBackColor = True
        '
        'reg25_21
        '
        Me.reg25_21.AutoSize = True
        Me.reg25_21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_21.Location = New System.Drawing.Point(59, 135)
        Me.reg25_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_21.Name = "reg25_21"
        Me.reg25_21.Size = New System.Drawing.Size(18, 17)
        Me.reg25_21.TabIndex = 279
        Me.reg25_21.UseVisualStyleBackColor = True
        '
        'reg25_22
        '
        Me.reg25_22.AutoSize = True
        Me.reg25_22.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_22.Location = New System.Drawing.Point(32, 135)
        Me.reg25_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_22.Name = "reg25_22"
        Me.reg25_22.Size = New System.Drawing.Size(18, 17)
        Me.reg25_22.TabIndex = 278
        Me.reg25_22.UseVisualStyleBackColor = True
        '
        'reg25_23
        '
        Me.reg25_23.AutoSize = True
        Me.reg25_23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_23.Location = New System.Drawing.Point(16, 135)
        Me.reg25_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_23.Name = "reg25_23"
        Me.reg25_23.Size = New System.Drawing.Size(18, 17)
        Me.reg25_23.TabIndex = 277
        Me.reg25_23.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label39.Location = New System.Drawing.Point(7, 116)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(47, 13)
        Me.Label39.TabIndex = 276
        Me.Label39.Text = "[23:22]H"
        '
        'reg25_16
        '
        Me.reg25_16.AutoSize = True
        Me.reg25_16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_16.Location = New System.Drawing.Point(157, 137)
        Me.reg25_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_16.Name = "reg25_16"
        Me.reg25_16.Size = New System.Drawing.Size(18, 17)
        Me.reg25_16.TabIndex = 275
        Me.reg25_16.UseVisualStyleBackColor = True
        '
        'reg25_17
        '
        Me.reg25_17.AutoSize = True
        Me.reg25_17.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_17.Location = New System.Drawing.Point(143, 137)
        Me.reg25_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_17.Name = "reg25_17"
        Me.reg25_17.Size = New System.Drawing.Size(18, 17)
        Me.reg25_17.TabIndex = 274
        Me.reg25_17.UseVisualStyleBackColor = True
        '
        'reg25_18
        '
        Me.reg25_18.AutoSize = True
        Me.reg25_18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_18.Location = New System.Drawing.Point(117, 137)
        Me.reg25_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_18.Name = "reg25_18"
        Me.reg25_18.Size = New System.Drawing.Size(18, 17)
        Me.reg25_18.TabIndex = 273
        Me.reg25_18.UseVisualStyleBackColor = True
        '
        'reg25_19
        '
        Me.reg25_19.AutoSize = True
        Me.reg25_19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_19.Location = New System.Drawing.Point(103, 137)
        Me.reg25_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_19.Name = "reg25_19"
        Me.reg25_19.Size = New System.Drawing.Size(18, 17)
        Me.reg25_19.TabIndex = 272
        Me.reg25_19.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label44.Location = New System.Drawing.Point(92, 116)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(57, 13)
        Me.Label44.TabIndex = 271
        Me.Label44.Text = "[19:18] CH"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label55.Location = New System.Drawing.Point(136, 117)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(56, 13)
        Me.Label55.TabIndex = 270
        Me.Label55.Text = "[17:16] CL"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label62.Location = New System.Drawing.Point(11, 91)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(113, 17)
        Me.Label62.TabIndex = 269
        Me.Label62.Text = "VCO MSB Adjust"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label63.Location = New System.Drawing.Point(48, 49)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(47, 13)
        Me.Label63.TabIndex = 268
        Me.Label63.Text = "[9:8] MH"
        '
        'reg25_8
        '
        Me.reg25_8.AutoSize = True
        Me.reg25_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_8.Location = New System.Drawing.Point(73, 69)
        Me.reg25_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_8.Name = "reg25_8"
        Me.reg25_8.Size = New System.Drawing.Size(18, 17)
        Me.reg25_8.TabIndex = 267
        Me.reg25_8.UseVisualStyleBackColor = True
        '
        'reg25_9
        '
        Me.reg25_9.AutoSize = True
        Me.reg25_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_9.Location = New System.Drawing.Point(57, 69)
        Me.reg25_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_9.Name = "reg25_9"
        Me.reg25_9.Size = New System.Drawing.Size(18, 17)
        Me.reg25_9.TabIndex = 266
        Me.reg25_9.UseVisualStyleBackColor = True
        '
        'reg25_10
        '
        Me.reg25_10.AutoSize = True
        Me.reg25_10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_10.Location = New System.Drawing.Point(31, 69)
        Me.reg25_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_10.Name = "reg25_10"
        Me.reg25_10.Size = New System.Drawing.Size(18, 17)
        Me.reg25_10.TabIndex = 265
        Me.reg25_10.UseVisualStyleBackColor = True
        '
        'reg25_11
        '
        Me.reg25_11.AutoSize = True
        Me.reg25_11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_11.Location = New System.Drawing.Point(15, 69)
        Me.reg25_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_11.Name = "reg25_11"
        Me.reg25_11.Size = New System.Drawing.Size(18, 17)
        Me.reg25_11.TabIndex = 264
        Me.reg25_11.UseVisualStyleBackColor = True
        '
        'reg25_12
        '
        Me.reg25_12.AutoSize = True
        Me.reg25_12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_12.Location = New System.Drawing.Point(244, 137)
        Me.reg25_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_12.Name = "reg25_12"
        Me.reg25_12.Size = New System.Drawing.Size(18, 17)
        Me.reg25_12.TabIndex = 263
        Me.reg25_12.UseVisualStyleBackColor = True
        '
        'reg25_13
        '
        Me.reg25_13.AutoSize = True
        Me.reg25_13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_13.Location = New System.Drawing.Point(229, 137)
        Me.reg25_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_13.Name = "reg25_13"
        Me.reg25_13.Size = New System.Drawing.Size(18, 17)
        Me.reg25_13.TabIndex = 262
        Me.reg25_13.UseVisualStyleBackColor = True
        '
        'reg25_14
        '
        Me.reg25_14.AutoSize = True
        Me.reg25_14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_14.Location = New System.Drawing.Point(204, 137)
        Me.reg25_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_14.Name = "reg25_14"
        Me.reg25_14.Size = New System.Drawing.Size(18, 17)
        Me.reg25_14.TabIndex = 261
        Me.reg25_14.UseVisualStyleBackColor = True
        '
        'reg25_15
        '
        Me.reg25_15.AutoSize = True
        Me.reg25_15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_15.Location = New System.Drawing.Point(189, 137)
        Me.reg25_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_15.Name = "reg25_15"
        Me.reg25_15.Size = New System.Drawing.Size(18, 17)
        Me.reg25_15.TabIndex = 260
        Me.reg25_15.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label65.Location = New System.Drawing.Point(177, 116)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 13)
        Me.Label65.TabIndex = 259
        Me.Label65.Text = "[15:14]ML"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label66.Location = New System.Drawing.Point(217, 116)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(46, 13)
        Me.Label66.TabIndex = 258
        Me.Label66.Text = "[13:12]L"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label67.Location = New System.Drawing.Point(5, 49)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(47, 13)
        Me.Label67.TabIndex = 257
        Me.Label67.Text = "[11:10]H"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label41.Location = New System.Drawing.Point(11, 26)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 17)
        Me.Label41.TabIndex = 256
        Me.Label41.Text = "VCO Centre Ad"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label38.Location = New System.Drawing.Point(235, 53)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 13)
        Me.Label38.TabIndex = 255
        Me.Label38.Text = "[1:0] L"
        '
        'reg25_0
        '
        Me.reg25_0.AutoSize = True
        Me.reg25_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_0.Location = New System.Drawing.Point(245, 70)
        Me.reg25_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_0.Name = "reg25_0"
        Me.reg25_0.Size = New System.Drawing.Size(18, 17)
        Me.reg25_0.TabIndex = 254
        Me.reg25_0.UseVisualStyleBackColor = True
        '
        'reg25_1
        '
        Me.reg25_1.AutoSize = True
        Me.reg25_1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_1.Location = New System.Drawing.Point(229, 70)
        Me.reg25_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_1.Name = "reg25_1"
        Me.reg25_1.Size = New System.Drawing.Size(18, 17)
        Me.reg25_1.TabIndex = 253
        Me.reg25_1.UseVisualStyleBackColor = True
        '
        'reg25_2
        '
        Me.reg25_2.AutoSize = True
        Me.reg25_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_2.Location = New System.Drawing.Point(200, 70)
        Me.reg25_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_2.Name = "reg25_2"
        Me.reg25_2.Size = New System.Drawing.Size(18, 17)
        Me.reg25_2.TabIndex = 252
        Me.reg25_2.UseVisualStyleBackColor = True
        '
        'reg25_3
        '
        Me.reg25_3.AutoSize = True
        Me.reg25_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_3.Location = New System.Drawing.Point(184, 70)
        Me.reg25_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_3.Name = "reg25_3"
        Me.reg25_3.Size = New System.Drawing.Size(18, 17)
        Me.reg25_3.TabIndex = 251
        Me.reg25_3.UseVisualStyleBackColor = True
        '
        'reg25_4
        '
        Me.reg25_4.AutoSize = True
        Me.reg25_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_4.Location = New System.Drawing.Point(156, 70)
        Me.reg25_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_4.Name = "reg25_4"
        Me.reg25_4.Size = New System.Drawing.Size(18, 17)
        Me.reg25_4.TabIndex = 250
        Me.reg25_4.UseVisualStyleBackColor = True
        '
        'reg25_5
        '
        Me.reg25_5.AutoSize = True
        Me.reg25_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_5.Location = New System.Drawing.Point(141, 70)
        Me.reg25_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_5.Name = "reg25_5"
        Me.reg25_5.Size = New System.Drawing.Size(18, 17)
        Me.reg25_5.TabIndex = 249
        Me.reg25_5.UseVisualStyleBackColor = True
        '
        'reg25_6
        '
        Me.reg25_6.AutoSize = True
        Me.reg25_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_6.Location = New System.Drawing.Point(116, 70)
        Me.reg25_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_6.Name = "reg25_6"
        Me.reg25_6.Size = New System.Drawing.Size(18, 17)
        Me.reg25_6.TabIndex = 248
        Me.reg25_6.UseVisualStyleBackColor = True
        '
        'reg25_7
        '
        Me.reg25_7.AutoSize = True
        Me.reg25_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_7.Location = New System.Drawing.Point(101, 70)
        Me.reg25_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_7.Name = "reg25_7"
        Me.reg25_7.Size = New System.Drawing.Size(18, 17)
        Me.reg25_7.TabIndex = 247
        Me.reg25_7.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label60.Location = New System.Drawing.Point(91, 49)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 13)
        Me.Label60.TabIndex = 229
        Me.Label60.Text = "[7:6] CH"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label61.Location = New System.Drawing.Point(135, 50)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 13)
        Me.Label61.TabIndex = 227
        Me.Label61.Text = "[5:4] CL"
        '
        'reg25_3_to_2
        '
        Me.reg25_3_to_2.AutoSize = True
        Me.reg25_3_to_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg25_3_to_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_3_to_2.Location = New System.Drawing.Point(184, 52)
        Me.reg25_3_to_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg25_3_to_2.Name = "reg25_3_to_2"
        Me.reg25_3_to_2.Size = New System.Drawing.Size(46, 13)
        Me.reg25_3_to_2.TabIndex = 225
        Me.reg25_3_to_2.Text = "[3:2] ML"
        '
        'cmd_reg_25_write
        '
        Me.cmd_reg_25_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_25_write.Location = New System.Drawing.Point(187, 20)
        Me.cmd_reg_25_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_25_write.Name = "cmd_reg_25_write"
        Me.cmd_reg_25_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_25_write.TabIndex = 205
        Me.cmd_reg_25_write.Text = "Write"
        Me.cmd_reg_25_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_25_read
        '
        Me.cmd_reg_25_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_25_read.Location = New System.Drawing.Point(120, 20)
        Me.cmd_reg_25_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_25_read.Name = "cmd_reg_25_read"
        Me.cmd_reg_25_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_25_read.TabIndex = 204
        Me.cmd_reg_25_read.Text = "Read"
        Me.cmd_reg_25_read.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox25.Controls.Add(Me.reg26_23_to_0)
        Me.GroupBox25.Controls.Add(Me.cmd_reg_26_write)
        Me.GroupBox25.Controls.Add(Me.cmd_reg_26_read)
        Me.GroupBox25.Location = New System.Drawing.Point(8, 695)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox25.Size = New System.Drawing.Size(283, 55)
        Me.GroupBox25.TabIndex = 242
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Register 1Ah: 24-bit Seed (hex)"
        '
        'reg26_23_to_0
        '
        Me.reg26_23_to_0.Location = New System.Drawing.Point(8, 25)
        Me.reg26_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg26_23_to_0.Name = "reg26_23_to_0"
        Me.reg26_23_to_0.Size = New System.Drawing.Size(103, 22)
        Me.reg26_23_to_0.TabIndex = 219
        '
        'cmd_reg_26_write
        '
        Me.cmd_reg_26_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_26_write.Location = New System.Drawing.Point(208, 22)
        Me.cmd_reg_26_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_26_write.Name = "cmd_reg_26_write"
        Me.cmd_reg_26_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_26_write.TabIndex = 205
        Me.cmd_reg_26_write.Text = "Write"
        Me.cmd_reg_26_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_26_read
        '
        Me.cmd_reg_26_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_26_read.Location = New System.Drawing.Point(128, 22)
        Me.cmd_reg_26_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_26_read.Name = "cmd_reg_26_read"
        Me.cmd_reg_26_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_26_read.TabIndex = 204
        Me.cmd_reg_26_read.Text = "Read"
        Me.cmd_reg_26_read.UseVisualStyleBackColor = True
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
        Me.GroupBox17.Location = New System.Drawing.Point(877, 626)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(292, 213)
        Me.GroupBox17.TabIndex = 243
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Read Only Registers 10H-13H"
        '
        'reg18_1
        '
        Me.reg18_1.AutoSize = True
        Me.reg18_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg18_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg18_1.Location = New System.Drawing.Point(85, 139)
        Me.reg18_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg18_0.Location = New System.Drawing.Point(85, 119)
        Me.reg18_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg19_16.Location = New System.Drawing.Point(85, 186)
        Me.reg19_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_16.Name = "reg19_16"
        Me.reg19_16.Size = New System.Drawing.Size(125, 19)
        Me.reg19_16.TabIndex = 224
        Me.reg19_16.Text = "13h[16]: Bist Busy"
        Me.reg19_16.UseVisualStyleBackColor = True
        '
        'reg19_15_to_0
        '
        Me.reg19_15_to_0.Location = New System.Drawing.Point(9, 158)
        Me.reg19_15_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_15_to_0.Name = "reg19_15_to_0"
        Me.reg19_15_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg19_15_to_0.TabIndex = 223
        '
        'lblreg19_0xxx
        '
        Me.lblreg19_0xxx.AutoSize = True
        Me.lblreg19_0xxx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.lblreg19_0xxx.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblreg19_0xxx.Location = New System.Drawing.Point(108, 161)
        Me.lblreg19_0xxx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.reg17_19.Location = New System.Drawing.Point(85, 98)
        Me.reg17_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg17_19.Name = "reg17_19"
        Me.reg17_19.Size = New System.Drawing.Size(202, 19)
        Me.reg17_19.TabIndex = 221
        Me.reg17_19.Text = "11h[19]: SAR Error Sign (1 Neg)"
        Me.reg17_19.UseVisualStyleBackColor = True
        '
        'reg17_18_to_0
        '
        Me.reg17_18_to_0.Location = New System.Drawing.Point(9, 73)
        Me.reg17_18_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg17_18_to_0.Name = "reg17_18_to_0"
        Me.reg17_18_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg17_18_to_0.TabIndex = 220
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(108, 78)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.reg16_8.Location = New System.Drawing.Point(85, 49)
        Me.reg16_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg16_8.Name = "reg16_8"
        Me.reg16_8.Size = New System.Drawing.Size(162, 19)
        Me.reg16_8.TabIndex = 218
        Me.reg16_8.Text = "10h[8]: VCO Tuning busy"
        Me.reg16_8.UseVisualStyleBackColor = True
        '
        'reg16_7_to_0
        '
        Me.reg16_7_to_0.Location = New System.Drawing.Point(9, 25)
        Me.reg16_7_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg16_7_to_0.Name = "reg16_7_to_0"
        Me.reg16_7_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg16_7_to_0.TabIndex = 95
        '
        'cmd_reg_16_read
        '
        Me.cmd_reg_16_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_16_read.Location = New System.Drawing.Point(211, 4)
        Me.cmd_reg_16_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_16_read.Name = "cmd_reg_16_read"
        Me.cmd_reg_16_read.Size = New System.Drawing.Size(75, 28)
        Me.cmd_reg_16_read.TabIndex = 94
        Me.cmd_reg_16_read.Text = "Read All"
        Me.cmd_reg_16_read.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(108, 28)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "10h[7:0] VCO tune curve"
        '
        'reg23_0
        '
        Me.reg23_0.AutoSize = True
        Me.reg23_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_0.Location = New System.Drawing.Point(8, 17)
        Me.reg23_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_0.Name = "reg23_0"
        Me.reg23_0.Size = New System.Drawing.Size(140, 21)
        Me.reg23_0.TabIndex = 27
        Me.reg23_0.Text = "00: Master RF En"
        Me.reg23_0.UseVisualStyleBackColor = True
        '
        'reg23_1
        '
        Me.reg23_1.AutoSize = True
        Me.reg23_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_1.Location = New System.Drawing.Point(8, 34)
        Me.reg23_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_1.Name = "reg23_1"
        Me.reg23_1.Size = New System.Drawing.Size(133, 21)
        Me.reg23_1.TabIndex = 28
        Me.reg23_1.Text = "01: RF VCOs En"
        Me.reg23_1.UseVisualStyleBackColor = True
        '
        'cmd_reg_23_read
        '
        Me.cmd_reg_23_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_23_read.Location = New System.Drawing.Point(203, 25)
        Me.cmd_reg_23_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_23_read.Name = "cmd_reg_23_read"
        Me.cmd_reg_23_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_23_read.TabIndex = 68
        Me.cmd_reg_23_read.Text = "Read"
        Me.cmd_reg_23_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_23_write
        '
        Me.cmd_reg_23_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_23_write.Location = New System.Drawing.Point(203, 57)
        Me.cmd_reg_23_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_23_write.Name = "cmd_reg_23_write"
        Me.cmd_reg_23_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_23_write.TabIndex = 69
        Me.cmd_reg_23_write.Text = "Write"
        Me.cmd_reg_23_write.UseVisualStyleBackColor = True
        '
        'reg23_2
        '
        Me.reg23_2.AutoSize = True
        Me.reg23_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_2.Location = New System.Drawing.Point(8, 53)
        Me.reg23_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_2.Name = "reg23_2"
        Me.reg23_2.Size = New System.Drawing.Size(126, 21)
        Me.reg23_2.TabIndex = 70
        Me.reg23_2.Text = "02: ExtInBuf En"
        Me.reg23_2.UseVisualStyleBackColor = True
        '
        'reg23_3
        '
        Me.reg23_3.AutoSize = True
        Me.reg23_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_3.Location = New System.Drawing.Point(8, 71)
        Me.reg23_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_3.Name = "reg23_3"
        Me.reg23_3.Size = New System.Drawing.Size(170, 21)
        Me.reg23_3.TabIndex = 71
        Me.reg23_3.Text = "03: VCO to PLLBuf En"
        Me.reg23_3.UseVisualStyleBackColor = True
        '
        'reg23_4
        '
        Me.reg23_4.AutoSize = True
        Me.reg23_4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_4.Location = New System.Drawing.Point(8, 90)
        Me.reg23_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_4.Name = "reg23_4"
        Me.reg23_4.Size = New System.Drawing.Size(145, 21)
        Me.reg23_4.TabIndex = 72
        Me.reg23_4.Text = "04: RF Out Buf En"
        Me.reg23_4.UseVisualStyleBackColor = True
        '
        'reg23_5
        '
        Me.reg23_5.AutoSize = True
        Me.reg23_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_5.Location = New System.Drawing.Point(8, 107)
        Me.reg23_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_5.Name = "reg23_5"
        Me.reg23_5.Size = New System.Drawing.Size(138, 21)
        Me.reg23_5.TabIndex = 73
        Me.reg23_5.Text = "05: RF MixBuf En"
        Me.reg23_5.UseVisualStyleBackColor = True
        '
        'reg23_7
        '
        Me.reg23_7.AutoSize = True
        Me.reg23_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_7.Location = New System.Drawing.Point(8, 146)
        Me.reg23_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_7.Name = "reg23_7"
        Me.reg23_7.Size = New System.Drawing.Size(205, 21)
        Me.reg23_7.TabIndex = 75
        Me.reg23_7.Text = "07: RF Mute when unlocked"
        Me.reg23_7.UseVisualStyleBackColor = True
        '
        'reg23_8
        '
        Me.reg23_8.AutoSize = True
        Me.reg23_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_8.Location = New System.Drawing.Point(8, 169)
        Me.reg23_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_8.Name = "reg23_8"
        Me.reg23_8.Size = New System.Drawing.Size(181, 21)
        Me.reg23_8.TabIndex = 76
        Me.reg23_8.Text = "08: RF OutBuf SE Mode"
        Me.reg23_8.UseVisualStyleBackColor = True
        '
        'reg23_9
        '
        Me.reg23_9.AutoSize = True
        Me.reg23_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_9.Location = New System.Drawing.Point(9, 190)
        Me.reg23_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_9.Name = "reg23_9"
        Me.reg23_9.Size = New System.Drawing.Size(178, 21)
        Me.reg23_9.TabIndex = 77
        Me.reg23_9.Text = "09: RF MixBuf SE Mode"
        Me.reg23_9.UseVisualStyleBackColor = True
        '
        'reg23_10
        '
        Me.reg23_10.AutoSize = True
        Me.reg23_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_10.Location = New System.Drawing.Point(9, 212)
        Me.reg23_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_10.Name = "reg23_10"
        Me.reg23_10.Size = New System.Drawing.Size(205, 21)
        Me.reg23_10.TabIndex = 78
        Me.reg23_10.Text = "10: RF Buffer Uses ExtLoad"
        Me.reg23_10.UseVisualStyleBackColor = True
        '
        'reg23_11
        '
        Me.reg23_11.AutoSize = True
        Me.reg23_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_11.Location = New System.Drawing.Point(9, 233)
        Me.reg23_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_11.Name = "reg23_11"
        Me.reg23_11.Size = New System.Drawing.Size(192, 21)
        Me.reg23_11.TabIndex = 79
        Me.reg23_11.Text = "11: Charge-Pump Aux Sel"
        Me.reg23_11.UseVisualStyleBackColor = True
        '
        'reg23_6
        '
        Me.reg23_6.AutoSize = True
        Me.reg23_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_6.Location = New System.Drawing.Point(8, 128)
        Me.reg23_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_6.Name = "reg23_6"
        Me.reg23_6.Size = New System.Drawing.Size(152, 21)
        Me.reg23_6.TabIndex = 92
        Me.reg23_6.Text = "06: ExtIO Switch En"
        Me.reg23_6.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox22.Controls.Add(Me.reg23_6)
        Me.GroupBox22.Controls.Add(Me.reg23_11)
        Me.GroupBox22.Controls.Add(Me.reg23_10)
        Me.GroupBox22.Controls.Add(Me.reg23_9)
        Me.GroupBox22.Controls.Add(Me.reg23_8)
        Me.GroupBox22.Controls.Add(Me.reg23_7)
        Me.GroupBox22.Controls.Add(Me.reg23_5)
        Me.GroupBox22.Controls.Add(Me.reg23_4)
        Me.GroupBox22.Controls.Add(Me.reg23_3)
        Me.GroupBox22.Controls.Add(Me.reg23_2)
        Me.GroupBox22.Controls.Add(Me.cmd_reg_23_write)
        Me.GroupBox22.Controls.Add(Me.cmd_reg_23_read)
        Me.GroupBox22.Controls.Add(Me.reg23_1)
        Me.GroupBox22.Controls.Add(Me.reg23_0)
        Me.GroupBox22.Location = New System.Drawing.Point(1449, 578)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox22.Size = New System.Drawing.Size(271, 258)
        Me.GroupBox22.TabIndex = 234
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Register 17h: VCO IO Modes"
        '
        'DetailedSettingsC7701eng
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1708, 841)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.GroupBox24)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button_Clear_Reg_History)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.cmd_open_Main)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_read_all)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.group_reg09)
        Me.Controls.Add(Me.group_reg01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "DetailedSettingsC7701eng"
        Me.Text = " "
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox14.ResumeLayout(false)
        Me.GroupBox14.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.GroupBox12.ResumeLayout(false)
        Me.GroupBox12.PerformLayout
        Me.GroupBox10.ResumeLayout(false)
        Me.GroupBox10.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupBox9.ResumeLayout(false)
        Me.GroupBox9.PerformLayout
        Me.GroupBox8.ResumeLayout(false)
        Me.GroupBox8.PerformLayout
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox7.ResumeLayout(false)
        Me.GroupBox7.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.group_reg09.ResumeLayout(false)
        Me.group_reg09.PerformLayout
        Me.group_reg01.ResumeLayout(false)
        Me.group_reg01.PerformLayout
        Me.GroupBox19.ResumeLayout(false)
        Me.GroupBox19.PerformLayout
        Me.GroupBox20.ResumeLayout(false)
        Me.GroupBox20.PerformLayout
        Me.GroupBox21.ResumeLayout(false)
        Me.GroupBox21.PerformLayout
        Me.GroupBox23.ResumeLayout(false)
        Me.GroupBox23.PerformLayout
        Me.GroupBox24.ResumeLayout(false)
        Me.GroupBox24.PerformLayout
        Me.GroupBox25.ResumeLayout(false)
        Me.GroupBox25.PerformLayout
        Me.GroupBox17.ResumeLayout(false)
        Me.GroupBox17.PerformLayout
        Me.GroupBox22.ResumeLayout(false)
        Me.GroupBox22.PerformLayout
        Me.ResumeLayout(false)

End Sub

End Class
