Partial Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettingsC1201))
        '
        'reg03_18_to_0
        '
        Me.reg03_18_to_0.Location = New System.Drawing.Point(9, 17)
        Me.reg03_18_to_0.Name = "reg03_18_to_0"
        Me.reg03_18_to_0.Size = New System.Drawing.Size(74, 23)
        Me.reg03_18_to_0.TabIndex = 74
        '
        'cmd_reg_03_write
        '
        Me.cmd_reg_03_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_03_write.Location = New System.Drawing.Point(161, 97)
        Me.cmd_reg_03_write.Name = "cmd_reg_03_write"
        Me.cmd_reg_03_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_03_write.TabIndex = 69
        Me.cmd_reg_03_write.Text = "Write"
        Me.cmd_reg_03_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_03_read
        '
        Me.cmd_reg_03_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_03_read.Location = New System.Drawing.Point(161, 72)
        Me.cmd_reg_03_read.Name = "cmd_reg_03_read"
        Me.cmd_reg_03_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_03_read.TabIndex = 68
        Me.cmd_reg_03_read.Text = "Read"
        Me.cmd_reg_03_read.UseVisualStyleBackColor = True
        '
        'TabPageReg2
        '
        Me.TabPageReg2.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg2.Controls.Add(Me.GroupBox9)
        Me.TabPageReg2.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg2.Name = "TabPageReg2"
        Me.TabPageReg2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg2.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg2.TabIndex = 1
        Me.TabPageReg2.Text = "02h"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Controls.Add(Me.reg02_13_to_0)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_write)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_read)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(214, 108)
        Me.GroupBox9.TabIndex = 229
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Register 02: 14-bit Reference Div (dec)"
        '
        'reg02_13_to_0
        '
        Me.reg02_13_to_0.Location = New System.Drawing.Point(8, 17)
        Me.reg02_13_to_0.Name = "reg02_13_to_0"
        Me.reg02_13_to_0.Size = New System.Drawing.Size(76, 23)
        Me.reg02_13_to_0.TabIndex = 74
        '
        'cmd_reg_02_write
        '
        Me.cmd_reg_02_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_02_write.Location = New System.Drawing.Point(162, 76)
        Me.cmd_reg_02_write.Name = "cmd_reg_02_write"
        Me.cmd_reg_02_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_02_write.TabIndex = 69
        Me.cmd_reg_02_write.Text = "Write"
        Me.cmd_reg_02_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_02_read
        '
        Me.cmd_reg_02_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_02_read.Location = New System.Drawing.Point(162, 52)
        Me.cmd_reg_02_read.Name = "cmd_reg_02_read"
        Me.cmd_reg_02_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_02_read.TabIndex = 68
        Me.cmd_reg_02_read.Text = "Read"
        Me.cmd_reg_02_read.UseVisualStyleBackColor = True
        '
        'TabPageReg1
        '
        Me.TabPageReg1.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg1.Controls.Add(Me.group_reg01)
        Me.TabPageReg1.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg1.Name = "TabPageReg1"
        Me.TabPageReg1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg1.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg1.TabIndex = 0
        Me.TabPageReg1.Text = "01h"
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
        Me.group_reg01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_reg01.Location = New System.Drawing.Point(3, 6)
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.Size = New System.Drawing.Size(222, 219)
        Me.group_reg01.TabIndex = 223
        Me.group_reg01.TabStop = False
        Me.group_reg01.Text = "Register 01h: Enables"
        '
        'cmd_reg_01_write
        '
        Me.cmd_reg_01_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_01_write.Location = New System.Drawing.Point(175, 191)
        Me.cmd_reg_01_write.Name = "cmd_reg_01_write"
        Me.cmd_reg_01_write.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_01_write.TabIndex = 50
        Me.cmd_reg_01_write.Text = "Write"
        Me.cmd_reg_01_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_01_read
        '
        Me.cmd_reg_01_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_01_read.Location = New System.Drawing.Point(175, 167)
        Me.cmd_reg_01_read.Name = "cmd_reg_01_read"
        Me.cmd_reg_01_read.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_01_read.TabIndex = 49
        Me.cmd_reg_01_read.Text = "Read"
        Me.cmd_reg_01_read.UseVisualStyleBackColor = True
        '
        'reg01_23
        '
        Me.reg01_23.AutoSize = True
        Me.reg01_23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_23.Location = New System.Drawing.Point(14, 537)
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
        Me.reg01_22.Location = New System.Drawing.Point(14, 514)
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
        Me.reg01_21.Location = New System.Drawing.Point(14, 491)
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
        Me.reg01_20.Location = New System.Drawing.Point(14, 468)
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
        Me.reg01_19.Location = New System.Drawing.Point(14, 443)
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
        Me.reg01_18.Location = New System.Drawing.Point(14, 420)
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
        Me.reg01_17.Location = New System.Drawing.Point(14, 397)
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
        Me.reg01_16.Location = New System.Drawing.Point(14, 374)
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
        Me.reg01_15.Location = New System.Drawing.Point(14, 351)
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
        Me.reg01_14.Location = New System.Drawing.Point(14, 327)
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
        Me.reg01_13.Location = New System.Drawing.Point(14, 304)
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
        Me.reg01_12.Location = New System.Drawing.Point(14, 281)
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
        Me.reg01_11.Location = New System.Drawing.Point(14, 268)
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
        Me.reg01_10.Location = New System.Drawing.Point(10, 245)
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
        Me.reg01_8.Location = New System.Drawing.Point(20, 142)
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
        Me.reg01_0.Location = New System.Drawing.Point(9, 15)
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
        Me.reg01_1.Location = New System.Drawing.Point(9, 30)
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
        Me.reg01_7.Location = New System.Drawing.Point(20, 126)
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
        Me.reg01_6.Location = New System.Drawing.Point(20, 110)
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
        Me.reg01_5.Location = New System.Drawing.Point(20, 93)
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
        Me.reg01_4.Location = New System.Drawing.Point(20, 77)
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
        Me.reg01_3.Location = New System.Drawing.Point(20, 61)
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
        Me.reg01_2.Location = New System.Drawing.Point(20, 45)
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.Size = New System.Drawing.Size(135, 21)
        Me.reg01_2.TabIndex = 25
        Me.reg01_2.Text = "02: keep bias on"
        Me.reg01_2.UseVisualStyleBackColor = True
        '
        'TabControlAllReg
        '
        Me.TabControlAllReg.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg1)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg2)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg3)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg4)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg5)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg6)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg7)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg8)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg9)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg0Ah)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg0Bh)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg0Ch)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg0Fh)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg10h_13h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg14h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg15h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg16h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg17h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg18h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg19h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg1Ah)
        Me.TabControlAllReg.ItemSize = New System.Drawing.Size(57, 23)
        Me.TabControlAllReg.Location = New System.Drawing.Point(6, 20)
        Me.TabControlAllReg.Multiline = True
        Me.TabControlAllReg.Name = "TabControlAllReg"
        Me.TabControlAllReg.SelectedIndex = 0
        Me.TabControlAllReg.Size = New System.Drawing.Size(244, 518)
        Me.TabControlAllReg.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlAllReg.TabIndex = 244
        '
        'GroupBoxRegisters
        '
        Me.GroupBoxRegisters.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBoxRegisters.Controls.Add(Me.LabelR1)
        Me.GroupBoxRegisters.Controls.Add(Me.Label75)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg13h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label74)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg12h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label73)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg11h)
        Me.GroupBoxRegisters.Controls.Add(Me.cmd_read_all)
        Me.GroupBoxRegisters.Controls.Add(Me.Label72)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg1Ah)
        Me.GroupBoxRegisters.Controls.Add(Me.Button_Clear_Reg_History)
        Me.GroupBoxRegisters.Controls.Add(Me.Label71)
        Me.GroupBoxRegisters.Controls.Add(Me.cmd_open_Main)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg19h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label70)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg18h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label6)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg17h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label69)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg16h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label68)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg15h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label64)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg14h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label59)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg10h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label57)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg0Fh)
        Me.GroupBoxRegisters.Controls.Add(Me.Label55)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg0Ch)
        Me.GroupBoxRegisters.Controls.Add(Me.Label44)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg0Bh)
        Me.GroupBoxRegisters.Controls.Add(Me.Label39)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg0Ah)
        Me.GroupBoxRegisters.Controls.Add(Me.Label35)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg9)
        Me.GroupBoxRegisters.Controls.Add(Me.Label26)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg8)
        Me.GroupBoxRegisters.Controls.Add(Me.Label22)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg7)
        Me.GroupBoxRegisters.Controls.Add(Me.Label19)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg6)
        Me.GroupBoxRegisters.Controls.Add(Me.Label18)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg5)
        Me.GroupBoxRegisters.Controls.Add(Me.Label17)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg4)
        Me.GroupBoxRegisters.Controls.Add(Me.Label16)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg3)
        Me.GroupBoxRegisters.Controls.Add(Me.Label15)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg2)
        Me.GroupBoxRegisters.Controls.Add(Me.LabelReg1)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg1)
        Me.GroupBoxRegisters.Location = New System.Drawing.Point(268, 4)
        Me.GroupBoxRegisters.Name = "GroupBoxRegisters"
        Me.GroupBoxRegisters.Size = New System.Drawing.Size(324, 600)
        Me.GroupBoxRegisters.TabIndex = 246
        Me.GroupBoxRegisters.TabStop = False
        Me.GroupBoxRegisters.Text = "Registers"
        '
        'LabelR1
        '
        Me.LabelR1.AutoSize = True
        Me.LabelR1.Location = New System.Drawing.Point(225, 11)
        Me.LabelR1.Name = "LabelR1"
        Me.LabelR1.Size = New System.Drawing.Size(32, 17)
        Me.LabelR1.TabIndex = 298
        Me.LabelR1.Text = "Hex"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(16, 382)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(167, 17)
        Me.Label75.TabIndex = 295
        Me.Label75.Text = "Read Only Registers 13h"
        '
        'TextBoxReg13h
        '
        Me.TextBoxReg13h.Location = New System.Drawing.Point(221, 379)
        Me.TextBoxReg13h.Name = "TextBoxReg13h"
        Me.TextBoxReg13h.ReadOnly = True
        Me.TextBoxReg13h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg13h.TabIndex = 17
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(16, 359)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(167, 17)
        Me.Label74.TabIndex = 293
        Me.Label74.Text = "Read Only Registers 12h"
        '
        'TextBoxReg12h
        '
        Me.TextBoxReg12h.Location = New System.Drawing.Point(221, 356)
        Me.TextBoxReg12h.Name = "TextBoxReg12h"
        Me.TextBoxReg12h.ReadOnly = True
        Me.TextBoxReg12h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg12h.TabIndex = 16
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(16, 336)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(167, 17)
        Me.Label73.TabIndex = 291
        Me.Label73.Text = "Read Only Registers 11h"
        '
        'TextBoxReg11h
        '
        Me.TextBoxReg11h.Location = New System.Drawing.Point(221, 333)
        Me.TextBoxReg11h.Name = "TextBoxReg11h"
        Me.TextBoxReg11h.ReadOnly = True
        Me.TextBoxReg11h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg11h.TabIndex = 15
        '
        'cmd_read_all
        '
        Me.cmd_read_all.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_read_all.Location = New System.Drawing.Point(221, 560)
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.Size = New System.Drawing.Size(95, 35)
        Me.cmd_read_all.TabIndex = 230
        Me.cmd_read_all.Text = "Read All Registers"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(16, 537)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(171, 17)
        Me.Label72.TabIndex = 288
        Me.Label72.Text = "Register 1Ah: 24-bit Seed"
        '
        'TextBoxReg1Ah
        '
        Me.TextBoxReg1Ah.Location = New System.Drawing.Point(221, 534)
        Me.TextBoxReg1Ah.Name = "TextBoxReg1Ah"
        Me.TextBoxReg1Ah.ReadOnly = True
        Me.TextBoxReg1Ah.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg1Ah.TabIndex = 24
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(16, 515)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(120, 17)
        Me.Label71.TabIndex = 286
        Me.Label71.Text = "Register 19h Cals"
        '
        'TextBoxReg19h
        '
        Me.TextBoxReg19h.Location = New System.Drawing.Point(221, 512)
        Me.TextBoxReg19h.Name = "TextBoxReg19h"
        Me.TextBoxReg19h.ReadOnly = True
        Me.TextBoxReg19h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg19h.TabIndex = 23
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(16, 494)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(120, 17)
        Me.Label70.TabIndex = 284
        Me.Label70.Text = "Register 18h Bias"
        '
        'TextBoxReg18h
        '
        Me.TextBoxReg18h.Location = New System.Drawing.Point(221, 491)
        Me.TextBoxReg18h.Name = "TextBoxReg18h"
        Me.TextBoxReg18h.ReadOnly = True
        Me.TextBoxReg18h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg18h.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 472)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(190, 17)
        Me.Label6.TabIndex = 282
        Me.Label6.Text = "Register 17h: VCO IO Modes"
        '
        'TextBoxReg17h
        '
        Me.TextBoxReg17h.Location = New System.Drawing.Point(221, 469)
        Me.TextBoxReg17h.Name = "TextBoxReg17h"
        Me.TextBoxReg17h.ReadOnly = True
        Me.TextBoxReg17h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg17h.TabIndex = 21
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(16, 450)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(240, 17)
        Me.Label69.TabIndex = 280
        Me.Label69.Text = "Register 16h: VCO Divide Ratio/Gain"
        '
        'TextBoxReg16h
        '
        Me.TextBoxReg16h.Location = New System.Drawing.Point(221, 447)
        Me.TextBoxReg16h.Name = "TextBoxReg16h"
        Me.TextBoxReg16h.ReadOnly = True
        Me.TextBoxReg16h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg16h.TabIndex = 20
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(16, 427)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(227, 17)
        Me.Label68.TabIndex = 278
        Me.Label68.Text = "Register 15h: Manual Tuning Caps"
        '
        'TextBoxReg15h
        '
        Me.TextBoxReg15h.Location = New System.Drawing.Point(221, 424)
        Me.TextBoxReg15h.Name = "TextBoxReg15h"
        Me.TextBoxReg15h.ReadOnly = True
        Me.TextBoxReg15h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg15h.TabIndex = 19
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(16, 405)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(150, 17)
        Me.Label64.TabIndex = 276
        Me.Label64.Text = "Register 14h: AUX SPI"
        '
        'TextBoxReg14h
        '
        Me.TextBoxReg14h.Location = New System.Drawing.Point(221, 402)
        Me.TextBoxReg14h.Name = "TextBoxReg14h"
        Me.TextBoxReg14h.ReadOnly = True
        Me.TextBoxReg14h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg14h.TabIndex = 18
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(16, 314)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(167, 17)
        Me.Label59.TabIndex = 274
        Me.Label59.Text = "Read Only Registers 10h"
        '
        'TextBoxReg10h
        '
        Me.TextBoxReg10h.Location = New System.Drawing.Point(221, 311)
        Me.TextBoxReg10h.Name = "TextBoxReg10h"
        Me.TextBoxReg10h.ReadOnly = True
        Me.TextBoxReg10h.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg10h.TabIndex = 14
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(16, 293)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(238, 17)
        Me.Label57.TabIndex = 272
        Me.Label57.Text = "Register 0Fh: GPO/LDO/SDO Select"
        '
        'TextBoxReg0Fh
        '
        Me.TextBoxReg0Fh.Location = New System.Drawing.Point(221, 290)
        Me.TextBoxReg0Fh.Name = "TextBoxReg0Fh"
        Me.TextBoxReg0Fh.ReadOnly = True
        Me.TextBoxReg0Fh.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg0Fh.TabIndex = 13
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(16, 272)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(183, 17)
        Me.Label55.TabIndex = 270
        Me.Label55.Text = "Register 0Ch: Channels/Ref"
        '
        'TextBoxReg0Ch
        '
        Me.TextBoxReg0Ch.Location = New System.Drawing.Point(221, 269)
        Me.TextBoxReg0Ch.Name = "TextBoxReg0Ch"
        Me.TextBoxReg0Ch.ReadOnly = True
        Me.TextBoxReg0Ch.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg0Ch.TabIndex = 12
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(16, 250)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(196, 17)
        Me.Label44.TabIndex = 268
        Me.Label44.Text = "Register 0Bh: PFD/CP Control"
        '
        'TextBoxReg0Bh
        '
        Me.TextBoxReg0Bh.Location = New System.Drawing.Point(221, 247)
        Me.TextBoxReg0Bh.Name = "TextBoxReg0Bh"
        Me.TextBoxReg0Bh.ReadOnly = True
        Me.TextBoxReg0Bh.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg0Bh.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 228)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(189, 17)
        Me.Label39.TabIndex = 266
        Me.Label39.Text = "Register 0Ah: VTUNE Config"
        '
        'TextBoxReg0Ah
        '
        Me.TextBoxReg0Ah.Location = New System.Drawing.Point(221, 225)
        Me.TextBoxReg0Ah.Name = "TextBoxReg0Ah"
        Me.TextBoxReg0Ah.ReadOnly = True
        Me.TextBoxReg0Ah.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg0Ah.TabIndex = 10
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 206)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(243, 17)
        Me.Label35.TabIndex = 264
        Me.Label35.Text = "Register 09h: CP Currents / Bist VDIV"
        '
        'TextBoxReg9
        '
        Me.TextBoxReg9.Location = New System.Drawing.Point(221, 203)
        Me.TextBoxReg9.Name = "TextBoxReg9"
        Me.TextBoxReg9.ReadOnly = True
        Me.TextBoxReg9.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg9.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(189, 17)
        Me.Label26.TabIndex = 262
        Me.Label26.Text = "Register 08h: Analog Enable"
        '
        'TextBoxReg8
        '
        Me.TextBoxReg8.Location = New System.Drawing.Point(221, 181)
        Me.TextBoxReg8.Name = "TextBoxReg8"
        Me.TextBoxReg8.ReadOnly = True
        Me.TextBoxReg8.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg8.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 161)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(172, 17)
        Me.Label22.TabIndex = 260
        Me.Label22.Text = "Register 07h: Lock Detect"
        '
        'TextBoxReg7
        '
        Me.TextBoxReg7.Location = New System.Drawing.Point(221, 158)
        Me.TextBoxReg7.Name = "TextBoxReg7"
        Me.TextBoxReg7.ReadOnly = True
        Me.TextBoxReg7.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg7.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 139)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 17)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "Register 06h SD CFG"
        '
        'TextBoxReg6
        '
        Me.TextBoxReg6.Location = New System.Drawing.Point(221, 136)
        Me.TextBoxReg6.Name = "TextBoxReg6"
        Me.TextBoxReg6.ReadOnly = True
        Me.TextBoxReg6.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg6.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 117)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 17)
        Me.Label18.TabIndex = 256
        Me.Label18.Text = "Register 05h: Aux SPI Packet"
        '
        'TextBoxReg5
        '
        Me.TextBoxReg5.Location = New System.Drawing.Point(221, 114)
        Me.TextBoxReg5.Name = "TextBoxReg5"
        Me.TextBoxReg5.ReadOnly = True
        Me.TextBoxReg5.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg5.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 95)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(227, 17)
        Me.Label17.TabIndex = 254
        Me.Label17.Text = "Register 04h: 24-bit N Frac Divider"
        '
        'TextBoxReg4
        '
        Me.TextBoxReg4.Location = New System.Drawing.Point(221, 92)
        Me.TextBoxReg4.Name = "TextBoxReg4"
        Me.TextBoxReg4.ReadOnly = True
        Me.TextBoxReg4.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg4.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 73)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(219, 17)
        Me.Label16.TabIndex = 252
        Me.Label16.Text = "Register 03h: 19-bit N Div Integer"
        '
        'TextBoxReg3
        '
        Me.TextBoxReg3.Location = New System.Drawing.Point(221, 70)
        Me.TextBoxReg3.Name = "TextBoxReg3"
        Me.TextBoxReg3.ReadOnly = True
        Me.TextBoxReg3.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg3.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(227, 17)
        Me.Label15.TabIndex = 250
        Me.Label15.Text = "Register 02h: 14-bit Reference Div"
        '
        'TextBoxReg2
        '
        Me.TextBoxReg2.Location = New System.Drawing.Point(221, 49)
        Me.TextBoxReg2.Name = "TextBoxReg2"
        Me.TextBoxReg2.ReadOnly = True
        Me.TextBoxReg2.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg2.TabIndex = 2
        '
        'LabelReg1
        '
        Me.LabelReg1.AutoSize = True
        Me.LabelReg1.Location = New System.Drawing.Point(16, 35)
        Me.LabelReg1.Name = "LabelReg1"
        Me.LabelReg1.Size = New System.Drawing.Size(148, 17)
        Me.LabelReg1.TabIndex = 246
        Me.LabelReg1.Text = "Register 01h: Enables"
        '
        'TextBoxReg1
        '
        Me.TextBoxReg1.Location = New System.Drawing.Point(221, 28)
        Me.TextBoxReg1.Name = "TextBoxReg1"
        Me.TextBoxReg1.ReadOnly = True
        Me.TextBoxReg1.Size = New System.Drawing.Size(94, 23)
        Me.TextBoxReg1.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TabControlAllReg)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(2, 46)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(260, 558)
        Me.GroupBox11.TabIndex = 247
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Register Tabs"
        '
        'DetailedSettingsC1201
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(600, 612)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBoxRegisters)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DetailedSettingsC1201"
        Me.Text = " "
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPageReg1Ah.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.TabPageReg19h.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPageReg18h.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPageReg17h.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPageReg16h.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPageReg15h.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPageReg14h.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPageReg10h_13h.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPageReg0Fh.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPageReg0Ch.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPageReg0Bh.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPageReg0Ah.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPageReg9.ResumeLayout(False)
        Me.group_reg09.ResumeLayout(False)
        Me.group_reg09.PerformLayout()
        Me.TabPageReg8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPageReg7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPageReg6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPageReg5.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPageReg4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPageReg3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPageReg2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPageReg1.ResumeLayout(False)
        Me.group_reg01.ResumeLayout(False)
        Me.group_reg01.PerformLayout()
        Me.TabControlAllReg.ResumeLayout(False)
        Me.GroupBoxRegisters.ResumeLayout(False)
        Me.GroupBoxRegisters.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
