Partial Class DetailedSettingsE9301

    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettingsE9301))
        Me.reg15_9.TabIndex = 217
        Me.reg15_9.Text = "9: Disable NFET"
        Me.reg15_9.UseVisualStyleBackColor = True
        '
        'reg15_8
        '
        Me.reg15_8.AutoSize = True
        Me.reg15_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg15_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_8.Location = New System.Drawing.Point(233, 889)
        Me.reg15_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_8.Name = "reg15_8"
        Me.reg15_8.Size = New System.Drawing.Size(132, 21)
        Me.reg15_8.TabIndex = 216
        Me.reg15_8.Text = "8: Disable PFET"
        Me.reg15_8.UseVisualStyleBackColor = True
        '
        'reg17_19
        '
        Me.reg17_19.AutoSize = True
        Me.reg17_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.reg17_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg17_19.Location = New System.Drawing.Point(327, 868)
        Me.reg17_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg17_19.Name = "reg17_19"
        Me.reg17_19.Size = New System.Drawing.Size(202, 19)
        Me.reg17_19.TabIndex = 221
        Me.reg17_19.Text = "11h[19]: SAR Error Sign (1 Neg)"
        Me.reg17_19.UseVisualStyleBackColor = True
        '
        'reg17_18_to_0
        '
        Me.reg17_18_to_0.Location = New System.Drawing.Point(251, 842)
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
        Me.Label9.Location = New System.Drawing.Point(349, 847)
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
        Me.reg16_8.Location = New System.Drawing.Point(327, 818)
        Me.reg16_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg16_8.Name = "reg16_8"
        Me.reg16_8.Size = New System.Drawing.Size(162, 19)
        Me.reg16_8.TabIndex = 218
        Me.reg16_8.Text = "10h[8]: VCO Tuning busy"
        Me.reg16_8.UseVisualStyleBackColor = True
        '
        'reg16_7_to_0
        '
        Me.reg16_7_to_0.Location = New System.Drawing.Point(251, 794)
        Me.reg16_7_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg16_7_to_0.Name = "reg16_7_to_0"
        Me.reg16_7_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg16_7_to_0.TabIndex = 95
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(349, 798)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "10h[7:0] VCO tune curve"
        '
        'label300
        '
        Me.label300.AutoSize = True
        Me.label300.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.label300.Location = New System.Drawing.Point(99, 878)
        Me.label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.reg07_18_to_16.Location = New System.Drawing.Point(8, 874)
        Me.reg07_18_to_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_18_to_16.Name = "reg07_18_to_16"
        Me.reg07_18_to_16.Size = New System.Drawing.Size(81, 24)
        Me.reg07_18_to_16.TabIndex = 200
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(92, 783)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(106, 17)
        Me.Label36.TabIndex = 197
        Me.Label36.Text = "DigLD Cyc [7:5]"
        '
        'reg07_7_to_5
        '
        Me.reg07_7_to_5.FormattingEnabled = True
        Me.reg07_7_to_5.Items.AddRange(New Object() {"000: 1/2 cycle", "001: 1 cycle", "010: 2 cycles", "011: 4 cycles", "100: 8 cycle", "101: 16 cycles", "110: 32 cycles", "111: 64 cycles"})
        Me.reg07_7_to_5.Location = New System.Drawing.Point(8, 779)
        Me.reg07_7_to_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_7_to_5.Name = "reg07_7_to_5"
        Me.reg07_7_to_5.Size = New System.Drawing.Size(80, 24)
        Me.reg07_7_to_5.TabIndex = 196
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(92, 816)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(108, 17)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "DigLD Spd [9:8]"
        '
        'reg07_9_to_8
        '
        Me.reg07_9_to_8.FormattingEnabled = True
        Me.reg07_9_to_8.Items.AddRange(New Object() {"0:  7 gates", "1:  9 gates", "2: 11 gates", "3: 13 gates"})
        Me.reg07_9_to_8.Location = New System.Drawing.Point(8, 812)
        Me.reg07_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_9_to_8.Name = "reg07_9_to_8"
        Me.reg07_9_to_8.Size = New System.Drawing.Size(80, 24)
        Me.reg07_9_to_8.TabIndex = 187
        Me.reg07_9_to_8.Visible = False
        '
        'GroupBoxRegisters
        '
        Me.GroupBoxRegisters.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBoxRegisters.Controls.Add(Me.LabelR1)
        Me.GroupBoxRegisters.Controls.Add(Me.Label75)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg13h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label74)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg12h)
        Me.GroupBoxRegisters.Controls.Add(Me.cmd_read_all)
        Me.GroupBoxRegisters.Controls.Add(Me.Label72)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg1Ah)
        Me.GroupBoxRegisters.Controls.Add(Me.Button_Clear_Reg_History)
        Me.GroupBoxRegisters.Controls.Add(Me.Label71)
        Me.GroupBoxRegisters.Controls.Add(Me.cmd_open_Main)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg19h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label6)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg17h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label69)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg16h)
        Me.GroupBoxRegisters.Controls.Add(Me.Label64)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg14h)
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
        Me.GroupBoxRegisters.Controls.Add(Me.Label17)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg4)
        Me.GroupBoxRegisters.Controls.Add(Me.Label16)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg3)
        Me.GroupBoxRegisters.Controls.Add(Me.Label15)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg2)
        Me.GroupBoxRegisters.Controls.Add(Me.LabelReg1)
        Me.GroupBoxRegisters.Controls.Add(Me.TextBoxReg1)
        Me.GroupBoxRegisters.Location = New System.Drawing.Point(360, 21)
        Me.GroupBoxRegisters.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBoxRegisters.Name = "GroupBoxRegisters"
        Me.GroupBoxRegisters.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBoxRegisters.Size = New System.Drawing.Size(421, 738)
        Me.GroupBoxRegisters.TabIndex = 249
        Me.GroupBoxRegisters.TabStop = False
        Me.GroupBoxRegisters.Text = "Registers"
        '
        'LabelR1
        '
        Me.LabelR1.AutoSize = True
        Me.LabelR1.Location = New System.Drawing.Point(300, 14)
        Me.LabelR1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelR1.Name = "LabelR1"
        Me.LabelR1.Size = New System.Drawing.Size(32, 17)
        Me.LabelR1.TabIndex = 298
        Me.LabelR1.Text = "Hex"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(13, 399)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(264, 17)
        Me.Label75.TabIndex = 295
        Me.Label75.Text = "Registers 13h: BIST Register (read only)"
        '
        'TextBoxReg13h
        '
        Me.TextBoxReg13h.Location = New System.Drawing.Point(295, 393)
        Me.TextBoxReg13h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg13h.Name = "TextBoxReg13h"
        Me.TextBoxReg13h.ReadOnly = True
        Me.TextBoxReg13h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg13h.TabIndex = 17
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(13, 370)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(273, 17)
        Me.Label74.TabIndex = 293
        Me.Label74.Text = "Registers 12h: GPO2 Register (read only)"
        '
        'TextBoxReg12h
        '
        Me.TextBoxReg12h.Location = New System.Drawing.Point(295, 364)
        Me.TextBoxReg12h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg12h.Name = "TextBoxReg12h"
        Me.TextBoxReg12h.ReadOnly = True
        Me.TextBoxReg12h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg12h.TabIndex = 16
        '
        'cmd_read_all
        '
        Me.cmd_read_all.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_read_all.Location = New System.Drawing.Point(288, 656)
        Me.cmd_read_all.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.Size = New System.Drawing.Size(127, 43)
        Me.cmd_read_all.TabIndex = 230
        Me.cmd_read_all.Text = "Read All Registers"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(13, 533)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(171, 17)
        Me.Label72.TabIndex = 288
        Me.Label72.Text = "Register 1Ah: 24-bit Seed"
        '
        'TextBoxReg1Ah
        '
        Me.TextBoxReg1Ah.Location = New System.Drawing.Point(295, 530)
        Me.TextBoxReg1Ah.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg1Ah.Name = "TextBoxReg1Ah"
        Me.TextBoxReg1Ah.ReadOnly = True
        Me.TextBoxReg1Ah.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg1Ah.TabIndex = 24
        '
        'Button_Clear_Reg_History
        '
        Me.Button_Clear_Reg_History.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(151, 655)
        Me.Button_Clear_Reg_History.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(127, 43)
        Me.Button_Clear_Reg_History.TabIndex = 240
        Me.Button_Clear_Reg_History.Text = "Clear Register History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(13, 506)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(260, 17)
        Me.Label71.TabIndex = 286
        Me.Label71.Text = "Register 19h: RF Output configuration 2"
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_open_Main.Location = New System.Drawing.Point(9, 655)
        Me.cmd_open_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(127, 43)
        Me.cmd_open_Main.TabIndex = 238
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
        '
        'TextBoxReg19h
        '
        Me.TextBoxReg19h.Location = New System.Drawing.Point(295, 503)
        Me.TextBoxReg19h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg19h.Name = "TextBoxReg19h"
        Me.TextBoxReg19h.ReadOnly = True
        Me.TextBoxReg19h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg19h.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 480)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(262, 17)
        Me.Label6.TabIndex = 282
        Me.Label6.Text = "Register 17h: RF Output Configuration 1"
        '
        'TextBoxReg17h
        '
        Me.TextBoxReg17h.Location = New System.Drawing.Point(295, 474)
        Me.TextBoxReg17h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg17h.Name = "TextBoxReg17h"
        Me.TextBoxReg17h.ReadOnly = True
        Me.TextBoxReg17h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg17h.TabIndex = 21
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(13, 453)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(276, 17)
        Me.Label69.TabIndex = 280
        Me.Label69.Text = "Register 16h: RF Output Divide Ratio/Gain"
        '
        'TextBoxReg16h
        '
        Me.TextBoxReg16h.Location = New System.Drawing.Point(295, 447)
        Me.TextBoxReg16h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg16h.Name = "TextBoxReg16h"
        Me.TextBoxReg16h.ReadOnly = True
        Me.TextBoxReg16h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg16h.TabIndex = 20
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(13, 427)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(275, 17)
        Me.Label64.TabIndex = 276
        Me.Label64.Text = "Register 14h: Reference Prescaler Divider"
        '
        'TextBoxReg14h
        '
        Me.TextBoxReg14h.Location = New System.Drawing.Point(295, 421)
        Me.TextBoxReg14h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg14h.Name = "TextBoxReg14h"
        Me.TextBoxReg14h.ReadOnly = True
        Me.TextBoxReg14h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg14h.TabIndex = 18
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(13, 341)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(238, 17)
        Me.Label57.TabIndex = 272
        Me.Label57.Text = "Register 0Fh: GPO/LDO/SDO Select"
        '
        'TextBoxReg0Fh
        '
        Me.TextBoxReg0Fh.Location = New System.Drawing.Point(295, 335)
        Me.TextBoxReg0Fh.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg0Fh.Name = "TextBoxReg0Fh"
        Me.TextBoxReg0Fh.ReadOnly = True
        Me.TextBoxReg0Fh.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg0Fh.TabIndex = 13
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(13, 311)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(203, 17)
        Me.Label55.TabIndex = 270
        Me.Label55.Text = "Register 0Ch: Exact Frequency"
        '
        'TextBoxReg0Ch
        '
        Me.TextBoxReg0Ch.Location = New System.Drawing.Point(295, 306)
        Me.TextBoxReg0Ch.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg0Ch.Name = "TextBoxReg0Ch"
        Me.TextBoxReg0Ch.ReadOnly = True
        Me.TextBoxReg0Ch.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg0Ch.TabIndex = 12
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(13, 282)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(196, 17)
        Me.Label44.TabIndex = 268
        Me.Label44.Text = "Register 0Bh: PFD/CP Control"
        '
        'TextBoxReg0Bh
        '
        Me.TextBoxReg0Bh.Location = New System.Drawing.Point(295, 279)
        Me.TextBoxReg0Bh.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg0Bh.Name = "TextBoxReg0Bh"
        Me.TextBoxReg0Bh.ReadOnly = True
        Me.TextBoxReg0Bh.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg0Bh.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(13, 255)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(159, 17)
        Me.Label39.TabIndex = 266
        Me.Label39.Text = "Register 0Ah: Reserved"
        '
        'TextBoxReg0Ah
        '
        Me.TextBoxReg0Ah.Location = New System.Drawing.Point(295, 252)
        Me.TextBoxReg0Ah.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg0Ah.Name = "TextBoxReg0Ah"
        Me.TextBoxReg0Ah.ReadOnly = True
        Me.TextBoxReg0Ah.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg0Ah.TabIndex = 10
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(13, 228)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(183, 17)
        Me.Label35.TabIndex = 264
        Me.Label35.Text = "Register 09h: Charge Pump"
        '
        'TextBoxReg9
        '
        Me.TextBoxReg9.Location = New System.Drawing.Point(295, 225)
        Me.TextBoxReg9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg9.Name = "TextBoxReg9"
        Me.TextBoxReg9.ReadOnly = True
        Me.TextBoxReg9.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg9.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(13, 201)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(189, 17)
        Me.Label26.TabIndex = 262
        Me.Label26.Text = "Register 08h: Analog Enable"
        '
        'TextBoxReg8
        '
        Me.TextBoxReg8.Location = New System.Drawing.Point(295, 198)
        Me.TextBoxReg8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg8.Name = "TextBoxReg8"
        Me.TextBoxReg8.ReadOnly = True
        Me.TextBoxReg8.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg8.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 172)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(172, 17)
        Me.Label22.TabIndex = 260
        Me.Label22.Text = "Register 07h: Lock Detect"
        '
        'TextBoxReg7
        '
        Me.TextBoxReg7.Location = New System.Drawing.Point(295, 170)
        Me.TextBoxReg7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg7.Name = "TextBoxReg7"
        Me.TextBoxReg7.ReadOnly = True
        Me.TextBoxReg7.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg7.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 143)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 17)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "Register 06h SD CFG"
        '
        'TextBoxReg6
        '
        Me.TextBoxReg6.Location = New System.Drawing.Point(295, 143)
        Me.TextBoxReg6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg6.Name = "TextBoxReg6"
        Me.TextBoxReg6.ReadOnly = True
        Me.TextBoxReg6.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg6.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 116)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(227, 17)
        Me.Label17.TabIndex = 254
        Me.Label17.Text = "Register 04h: 24-bit N Frac Divider"
        '
        'TextBoxReg4
        '
        Me.TextBoxReg4.Location = New System.Drawing.Point(295, 113)
        Me.TextBoxReg4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg4.Name = "TextBoxReg4"
        Me.TextBoxReg4.ReadOnly = True
        Me.TextBoxReg4.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg4.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 89)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(219, 17)
        Me.Label16.TabIndex = 252
        Me.Label16.Text = "Register 03h: 19-bit N Div Integer"
        '
        'TextBoxReg3
        '
        Me.TextBoxReg3.Location = New System.Drawing.Point(295, 86)
        Me.TextBoxReg3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg3.Name = "TextBoxReg3"
        Me.TextBoxReg3.ReadOnly = True
        Me.TextBoxReg3.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg3.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 65)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(227, 17)
        Me.Label15.TabIndex = 250
        Me.Label15.Text = "Register 02h: 14-bit Reference Div"
        '
        'TextBoxReg2
        '
        Me.TextBoxReg2.Location = New System.Drawing.Point(295, 60)
        Me.TextBoxReg2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg2.Name = "TextBoxReg2"
        Me.TextBoxReg2.ReadOnly = True
        Me.TextBoxReg2.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg2.TabIndex = 2
        '
        'LabelReg1
        '
        Me.LabelReg1.AutoSize = True
        Me.LabelReg1.Location = New System.Drawing.Point(13, 43)
        Me.LabelReg1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelReg1.Name = "LabelReg1"
        Me.LabelReg1.Size = New System.Drawing.Size(148, 17)
        Me.LabelReg1.TabIndex = 246
        Me.LabelReg1.Text = "Register 01h: Enables"
        '
        'TextBoxReg1
        '
        Me.TextBoxReg1.Location = New System.Drawing.Point(295, 34)
        Me.TextBoxReg1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg1.Name = "TextBoxReg1"
        Me.TextBoxReg1.ReadOnly = True
        Me.TextBoxReg1.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg1.TabIndex = 1
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(497, 830)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(167, 17)
        Me.Label73.TabIndex = 291
        Me.Label73.Text = "Read Only Registers 11h"
        '
        'TextBoxReg11h
        '
        Me.TextBoxReg11h.Location = New System.Drawing.Point(771, 826)
        Me.TextBoxReg11h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg11h.Name = "TextBoxReg11h"
        Me.TextBoxReg11h.ReadOnly = True
        Me.TextBoxReg11h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg11h.TabIndex = 15
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(504, 890)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(120, 17)
        Me.Label70.TabIndex = 284
        Me.Label70.Text = "Register 18h Bias"
        '
        'TextBoxReg18h
        '
        Me.TextBoxReg18h.Location = New System.Drawing.Point(777, 886)
        Me.TextBoxReg18h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg18h.Name = "TextBoxReg18h"
        Me.TextBoxReg18h.ReadOnly = True
        Me.TextBoxReg18h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg18h.TabIndex = 22
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(504, 862)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(227, 17)
        Me.Label68.TabIndex = 278
        Me.Label68.Text = "Register 15h: Manual Tuning Caps"
        '
        'TextBoxReg15h
        '
        Me.TextBoxReg15h.Location = New System.Drawing.Point(777, 858)
        Me.TextBoxReg15h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg15h.Name = "TextBoxReg15h"
        Me.TextBoxReg15h.ReadOnly = True
        Me.TextBoxReg15h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg15h.TabIndex = 19
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(497, 802)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(167, 17)
        Me.Label59.TabIndex = 274
        Me.Label59.Text = "Read Only Registers 10h"
        '
        'TextBoxReg10h
        '
        Me.TextBoxReg10h.Location = New System.Drawing.Point(771, 799)
        Me.TextBoxReg10h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg10h.Name = "TextBoxReg10h"
        Me.TextBoxReg10h.ReadOnly = True
        Me.TextBoxReg10h.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg10h.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(480, 770)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 17)
        Me.Label18.TabIndex = 256
        Me.Label18.Text = "Register 05h: Aux SPI Packet"
        '
        'TextBoxReg5
        '
        Me.TextBoxReg5.Location = New System.Drawing.Point(804, 770)
        Me.TextBoxReg5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBoxReg5.Name = "TextBoxReg5"
        Me.TextBoxReg5.ReadOnly = True
        Me.TextBoxReg5.Size = New System.Drawing.Size(124, 22)
        Me.TextBoxReg5.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.reg00_5)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_00_write)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 21)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(333, 48)
        Me.GroupBox2.TabIndex = 248
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Register 00h: Strobe Register"
        '
        'reg00_5
        '
        Me.reg00_5.AutoSize = True
        Me.reg00_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg00_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg00_5.Location = New System.Drawing.Point(19, 23)
        Me.reg00_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg00_5.Name = "reg00_5"
        Me.reg00_5.Size = New System.Drawing.Size(120, 21)
        Me.reg00_5.TabIndex = 91
        Me.reg00_5.Text = "05: Soft Reset"
        Me.reg00_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_00_write
        '
        Me.cmd_reg_00_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_00_write.Location = New System.Drawing.Point(205, 16)
        Me.cmd_reg_00_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_00_write.Name = "cmd_reg_00_write"
        Me.cmd_reg_00_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_00_write.TabIndex = 88
        Me.cmd_reg_00_write.Text = "Write"
        Me.cmd_reg_00_write.UseVisualStyleBackColor = True
        '
        'DetailedSettingsE9301
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(791, 770)
        Me.Controls.Add(Me.reg23_6)
        Me.Controls.Add(Me.reg23_17)
        Me.Controls.Add(Me.reg15_9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.reg13_12_to_11)
        Me.Controls.Add(Me.reg23_15)
        Me.Controls.Add(Me.reg22_9_to_8)
        Me.Controls.Add(Me.reg23_14)
        Me.Controls.Add(Me.reg23_7)
        Me.Controls.Add(Me.reg13_10)
        Me.Controls.Add(Me.reg23_5)
        Me.Controls.Add(Me.reg01_15)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.reg01_14)
        Me.Controls.Add(Me.reg23_3)
        Me.Controls.Add(Me.reg01_13)
        Me.Controls.Add(Me.reg23_13)
        Me.Controls.Add(Me.reg01_12)
        Me.Controls.Add(Me.reg23_2)
        Me.Controls.Add(Me.reg01_11)
        Me.Controls.Add(Me.reg01_10)
        Me.Controls.Add(Me.reg22_7_to_6)
        Me.Controls.Add(Me.reg23_12)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.reg15_8)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.GroupBoxRegisters)
        Me.Controls.Add(Me.reg23_11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.reg23_10)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.label300)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.reg17_19)
        Me.Controls.Add(Me.TextBoxReg11h)
        Me.Controls.Add(Me.reg07_18_to_16)
        Me.Controls.Add(Me.reg17_18_to_0)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.reg07_9_to_8)
        Me.Controls.Add(Me.TextBoxReg18h)
        Me.Controls.Add(Me.reg16_8)
        Me.Controls.Add(Me.reg16_7_to_0)
        Me.Controls.Add(Me.reg07_7_to_5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.TextBoxReg15h)
        Me.Controls.Add(Me.TextBoxReg5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBoxReg10h)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "DetailedSettingsE9301"
        Me.Text = "DetailedSettingsE9301"
        Me.GroupBox11.ResumeLayout(False)
        Me.TabControlAllReg.ResumeLayout(False)
        Me.TabPageReg1.ResumeLayout(False)
        Me.group_reg01.ResumeLayout(False)
        Me.group_reg01.PerformLayout()
        Me.TabPageReg2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPageReg3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPageReg4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPageReg6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPageReg7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPageReg8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPageReg9.ResumeLayout(False)
        Me.group_reg09.ResumeLayout(False)
        Me.group_reg09.PerformLayout()
        Me.TabPageReg0Ah.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPageReg0Bh.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPageReg0Ch.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPageReg0Fh.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPageReg10h_13h.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPageReg14h.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPageReg16h.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPageReg17h.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPageReg19h.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPageReg1Ah.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBoxRegisters.ResumeLayout(False)
        Me.GroupBoxRegisters.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
