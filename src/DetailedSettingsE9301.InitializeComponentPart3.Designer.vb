Partial Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TabPageReg0Fh.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg0Fh.TabIndex = 12
        Me.TabPageReg0Fh.Text = "0Fh"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox14.Controls.Add(Me.reg15_7)
        Me.GroupBox14.Controls.Add(Me.reg15_6)
        Me.GroupBox14.Controls.Add(Me.reg15_5)
        Me.GroupBox14.Controls.Add(Me.cmd_reg_15_write)
        Me.GroupBox14.Controls.Add(Me.cmd_reg_15_read)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.reg15_4_to_0)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(4, 11)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(307, 223)
        Me.GroupBox14.TabIndex = 236
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Register 0FH: GPO/LDO/SDO Select"
        '
        'reg15_7
        '
        Me.reg15_7.AutoSize = True
        Me.reg15_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_7.Location = New System.Drawing.Point(11, 82)
        Me.reg15_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_7.Name = "reg15_7"
        Me.reg15_7.Size = New System.Drawing.Size(195, 38)
        Me.reg15_7.TabIndex = 215
        Me.reg15_7.Text = "07: Prevent Chip Address " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from disabling SDO driver"
        Me.reg15_7.UseVisualStyleBackColor = True
        '
        'reg15_6
        '
        Me.reg15_6.AutoSize = True
        Me.reg15_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_6.Location = New System.Drawing.Point(9, 60)
        Me.reg15_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_6.Name = "reg15_6"
        Me.reg15_6.Size = New System.Drawing.Size(211, 21)
        Me.reg15_6.TabIndex = 214
        Me.reg15_6.Text = "06: Prevent Automux of SDO"
        Me.reg15_6.UseVisualStyleBackColor = True
        '
        'reg15_5
        '
        Me.reg15_5.AutoSize = True
        Me.reg15_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_5.Location = New System.Drawing.Point(9, 41)
        Me.reg15_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_5.Name = "reg15_5"
        Me.reg15_5.Size = New System.Drawing.Size(178, 21)
        Me.reg15_5.TabIndex = 213
        Me.reg15_5.Text = "05: GPO test data (1/0)"
        Me.reg15_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_write
        '
        Me.cmd_reg_15_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_15_write.Location = New System.Drawing.Point(236, 181)
        Me.cmd_reg_15_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_write.Name = "cmd_reg_15_write"
        Me.cmd_reg_15_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_15_write.TabIndex = 205
        Me.cmd_reg_15_write.Text = "Write"
        Me.cmd_reg_15_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_read
        '
        Me.cmd_reg_15_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_15_read.Location = New System.Drawing.Point(236, 149)
        Me.cmd_reg_15_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_read.Name = "cmd_reg_15_read"
        Me.cmd_reg_15_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_15_read.TabIndex = 204
        Me.cmd_reg_15_read.Text = "Read"
        Me.cmd_reg_15_read.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(137, 22)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 15)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "GPO Sel [4:0]"
        '
        'reg15_4_to_0
        '
        Me.reg15_4_to_0.FormattingEnabled = True
        Me.reg15_4_to_0.Items.AddRange(New Object() {"0: Static test", "1: Lock detect", "2: Oneshot trig", "3: Oneshot pulse", "4: RingOsc test", "5: Pullup Hard from FL", "6: Pulldn Hard from DL", "7: Vtune busy", "8: clk_xtal", "9: clk_rdiv", "10: clk_vdiv", "11: clk sd from vdiv", "12: clk aux", "13: spivco_clk", "14: spivco_ena", "15: spivco_dout", "16: pfd dn", "17: pfd up", "18: clk_sd3_dly", "19: clk_sd3_core", "20: autostr int", "21: autostr frac", "22: autostr vcospi", "23: SPI LE", "24: VDIV syncrst", "25: seed_load_str", "26: 0", "27: 0", "28: 0", "29: 0", "30: spi_outbuff_en", "31: soft_rstb", ""})
        Me.reg15_4_to_0.Location = New System.Drawing.Point(8, 17)
        Me.reg15_4_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_4_to_0.Name = "reg15_4_to_0"
        Me.reg15_4_to_0.Size = New System.Drawing.Size(120, 25)
        Me.reg15_4_to_0.TabIndex = 202
        '
        'TabPageReg10h_13h
        '
        Me.TabPageReg10h_13h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg10h_13h.Controls.Add(Me.GroupBox17)
        Me.TabPageReg10h_13h.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageReg10h_13h.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg10h_13h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg10h_13h.Name = "TabPageReg10h_13h"
        Me.TabPageReg10h_13h.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg10h_13h.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg10h_13h.TabIndex = 13
        Me.TabPageReg10h_13h.Text = "12-13h"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox17.Controls.Add(Me.reg18_1)
        Me.GroupBox17.Controls.Add(Me.reg18_0)
        Me.GroupBox17.Controls.Add(Me.reg19_16)
        Me.GroupBox17.Controls.Add(Me.reg19_15_to_0)
        Me.GroupBox17.Controls.Add(Me.lblreg19_0xxx)
        Me.GroupBox17.Controls.Add(Me.cmd_reg_16_read)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(285, 158)
        Me.GroupBox17.TabIndex = 243
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Read Only Registers 10H-13H"
        '
        'reg18_1
        '
        Me.reg18_1.AutoSize = True
        Me.reg18_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg18_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg18_1.Location = New System.Drawing.Point(11, 50)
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
        Me.reg18_0.Location = New System.Drawing.Point(11, 31)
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
        Me.reg19_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg19_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg19_16.Location = New System.Drawing.Point(9, 101)
        Me.reg19_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_16.Name = "reg19_16"
        Me.reg19_16.Size = New System.Drawing.Size(151, 21)
        Me.reg19_16.TabIndex = 224
        Me.reg19_16.Text = "13h[16]: BIST Busy"
        Me.reg19_16.UseVisualStyleBackColor = True
        '
        'reg19_15_to_0
        '
        Me.reg19_15_to_0.Location = New System.Drawing.Point(9, 75)
        Me.reg19_15_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_15_to_0.Name = "reg19_15_to_0"
        Me.reg19_15_to_0.Size = New System.Drawing.Size(92, 23)
        Me.reg19_15_to_0.TabIndex = 223
        '
        'lblreg19_0xxx
        '
        Me.lblreg19_0xxx.AutoSize = True
        Me.lblreg19_0xxx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreg19_0xxx.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblreg19_0xxx.Location = New System.Drawing.Point(108, 80)
        Me.lblreg19_0xxx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblreg19_0xxx.Name = "lblreg19_0xxx"
        Me.lblreg19_0xxx.Size = New System.Drawing.Size(165, 17)
        Me.lblreg19_0xxx.TabIndex = 222
        Me.lblreg19_0xxx.Text = "13h[15:0] BIST signature"
        '
        'cmd_reg_16_read
        '
        Me.cmd_reg_16_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_16_read.Location = New System.Drawing.Point(209, 116)
        Me.cmd_reg_16_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_16_read.Name = "cmd_reg_16_read"
        Me.cmd_reg_16_read.Size = New System.Drawing.Size(75, 28)
        Me.cmd_reg_16_read.TabIndex = 94
        Me.cmd_reg_16_read.Text = "Read All"
        Me.cmd_reg_16_read.UseVisualStyleBackColor = True
        '
        'TabPageReg14h
        '
        Me.TabPageReg14h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg14h.Controls.Add(Me.GroupBox19)
        Me.TabPageReg14h.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg14h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg14h.Name = "TabPageReg14h"
        Me.TabPageReg14h.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg14h.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg14h.TabIndex = 14
        Me.TabPageReg14h.Text = "14h"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox19.Controls.Add(Me.reg20_3)
        Me.GroupBox19.Controls.Add(Me.reg20_2)
        Me.GroupBox19.Controls.Add(Me.reg20_1)
        Me.GroupBox19.Controls.Add(Me.Label_reg20_10_7)
        Me.GroupBox19.Controls.Add(Me.reg20_10_to_7)
        Me.GroupBox19.Controls.Add(Me.reg20_4)
        Me.GroupBox19.Controls.Add(Me.reg20_0)
        Me.GroupBox19.Controls.Add(Me.reg20_6)
        Me.GroupBox19.Controls.Add(Me.reg20_5)
        Me.GroupBox19.Controls.Add(Me.cmd_reg_20_write)
        Me.GroupBox19.Controls.Add(Me.cmd_reg_20_read)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(303, 382)
        Me.GroupBox19.TabIndex = 237
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Register 14H: Reference Prescaler’"
        '
        'reg20_3
        '
        Me.reg20_3.AutoSize = True
        Me.reg20_3.Location = New System.Drawing.Point(8, 81)
        Me.reg20_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_3.Name = "reg20_3"
        Me.reg20_3.Size = New System.Drawing.Size(193, 21)
        Me.reg20_3.TabIndex = 301
        Me.reg20_3.Text = "03: Reserved – Program 0"
        Me.reg20_3.UseVisualStyleBackColor = True
        '
        'reg20_2
        '
        Me.reg20_2.AutoSize = True
        Me.reg20_2.Location = New System.Drawing.Point(8, 59)
        Me.reg20_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_2.Name = "reg20_2"
        Me.reg20_2.Size = New System.Drawing.Size(193, 21)
        Me.reg20_2.TabIndex = 300
        Me.reg20_2.Text = "02: Reserved – Program 0"
        Me.reg20_2.UseVisualStyleBackColor = True
        '
        'reg20_1
        '
        Me.reg20_1.AutoSize = True
        Me.reg20_1.Location = New System.Drawing.Point(8, 38)
        Me.reg20_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_1.Name = "reg20_1"
        Me.reg20_1.Size = New System.Drawing.Size(193, 21)
        Me.reg20_1.TabIndex = 299
        Me.reg20_1.Text = "01: Reserved – Program 0"
        Me.reg20_1.UseVisualStyleBackColor = True
        '
        'Label_reg20_10_7
        '
        Me.Label_reg20_10_7.AutoSize = True
        Me.Label_reg20_10_7.Location = New System.Drawing.Point(71, 171)
        Me.Label_reg20_10_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_reg20_10_7.Name = "Label_reg20_10_7"
        Me.Label_reg20_10_7.Size = New System.Drawing.Size(226, 17)
        Me.Label_reg20_10_7.TabIndex = 299
        Me.Label_reg20_10_7.Text = "[10:7] Reference Prescaler Divider"
        '
        'reg20_10_to_7
        '
        Me.reg20_10_to_7.Location = New System.Drawing.Point(8, 169)
        Me.reg20_10_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_10_to_7.Name = "reg20_10_to_7"
        Me.reg20_10_to_7.Size = New System.Drawing.Size(61, 23)
        Me.reg20_10_to_7.TabIndex = 299
        '
        'reg20_4
        '
        Me.reg20_4.AutoSize = True
        Me.reg20_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_4.Location = New System.Drawing.Point(8, 102)
        Me.reg20_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_4.Name = "reg20_4"
        Me.reg20_4.Size = New System.Drawing.Size(193, 21)
        Me.reg20_4.TabIndex = 221
        Me.reg20_4.Text = "04: Reserved – Program 0"
        Me.reg20_4.UseVisualStyleBackColor = True
        '
        'reg20_0
        '
        Me.reg20_0.AutoSize = True
        Me.reg20_0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg20_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_0.Location = New System.Drawing.Point(8, 17)
        Me.reg20_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_0.Name = "reg20_0"
        Me.reg20_0.Size = New System.Drawing.Size(193, 21)
        Me.reg20_0.TabIndex = 218
        Me.reg20_0.Text = "00: Reserved – Program 0"
        Me.reg20_0.UseVisualStyleBackColor = True
        '
        'reg20_6
        '
        Me.reg20_6.AutoSize = True
        Me.reg20_6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg20_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_6.Location = New System.Drawing.Point(8, 142)
        Me.reg20_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_6.Name = "reg20_6"
        Me.reg20_6.Size = New System.Drawing.Size(193, 21)
        Me.reg20_6.TabIndex = 214
        Me.reg20_6.Text = "06: Reserved – Program 0"
        Me.reg20_6.UseVisualStyleBackColor = True
        '
        'reg20_5
        '
        Me.reg20_5.AutoSize = True
        Me.reg20_5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg20_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_5.Location = New System.Drawing.Point(8, 123)
        Me.reg20_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_5.Name = "reg20_5"
        Me.reg20_5.Size = New System.Drawing.Size(193, 21)
        Me.reg20_5.TabIndex = 213
        Me.reg20_5.Text = "05: Reserved – Program 1"
        Me.reg20_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_20_write
        '
        Me.cmd_reg_20_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_20_write.Location = New System.Drawing.Point(232, 336)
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
        Me.cmd_reg_20_read.Location = New System.Drawing.Point(232, 304)
        Me.cmd_reg_20_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_20_read.Name = "cmd_reg_20_read"
        Me.cmd_reg_20_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_20_read.TabIndex = 204
        Me.cmd_reg_20_read.Text = "Read"
        Me.cmd_reg_20_read.UseVisualStyleBackColor = True
        '
        'TabPageReg16h
        '
        Me.TabPageReg16h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg16h.Controls.Add(Me.GroupBox21)
        Me.TabPageReg16h.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg16h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg16h.Name = "TabPageReg16h"
        Me.TabPageReg16h.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg16h.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg16h.TabIndex = 16
        Me.TabPageReg16h.Text = "16h"
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox21.Controls.Add(Me.reg22_10)
        Me.GroupBox21.Controls.Add(Me.Label45)
        Me.GroupBox21.Controls.Add(Me.reg22_5_to_0)
        Me.GroupBox21.Controls.Add(Me.cmd_reg_22_write)
        Me.GroupBox21.Controls.Add(Me.cmd_reg_22_read)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox21.Size = New System.Drawing.Size(299, 223)
        Me.GroupBox21.TabIndex = 239
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Register 16H: RF Output Divide Ratio"
        '
        'reg22_10
        '
        Me.reg22_10.AutoSize = True
        Me.reg22_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg22_10.Location = New System.Drawing.Point(8, 47)
        Me.reg22_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_10.Name = "reg22_10"
        Me.reg22_10.Size = New System.Drawing.Size(264, 19)
        Me.reg22_10.TabIndex = 299
        Me.reg22_10.Text = "[10] Enable Unmute Transient Suppression"
        Me.reg22_10.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(85, 21)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(185, 17)
        Me.Label45.TabIndex = 220
        Me.Label45.Text = "[5:0] RF Output Divide Ratio"
        '
        'reg22_5_to_0
        '
        Me.reg22_5_to_0.Location = New System.Drawing.Point(8, 17)
        Me.reg22_5_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_5_to_0.Name = "reg22_5_to_0"
        Me.reg22_5_to_0.Size = New System.Drawing.Size(77, 23)
        Me.reg22_5_to_0.TabIndex = 219
        '
        'cmd_reg_22_write
        '
        Me.cmd_reg_22_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_22_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_22_write.Location = New System.Drawing.Point(227, 188)
        Me.cmd_reg_22_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_22_write.Name = "cmd_reg_22_write"
        Me.cmd_reg_22_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_22_write.TabIndex = 205
        Me.cmd_reg_22_write.Text = "Write"
        Me.cmd_reg_22_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_22_read
        '
        Me.cmd_reg_22_read.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_22_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_22_read.Location = New System.Drawing.Point(227, 154)
        Me.cmd_reg_22_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_22_read.Name = "cmd_reg_22_read"
        Me.cmd_reg_22_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_22_read.TabIndex = 204
        Me.cmd_reg_22_read.Text = "Read"
        Me.cmd_reg_22_read.UseVisualStyleBackColor = True
        '
        'TabPageReg17h
        '
        Me.TabPageReg17h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg17h.Controls.Add(Me.GroupBox22)
        Me.TabPageReg17h.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg17h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg17h.Name = "TabPageReg17h"
        Me.TabPageReg17h.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg17h.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg17h.TabIndex = 17
        Me.TabPageReg17h.Text = "17h"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox22.Controls.Add(Me.reg23_18)
        Me.GroupBox22.Controls.Add(Me.reg23_16)
        Me.GroupBox22.Controls.Add(Me.reg23_9)
        Me.GroupBox22.Controls.Add(Me.reg23_8)
        Me.GroupBox22.Controls.Add(Me.reg23_4)
        Me.GroupBox22.Controls.Add(Me.cmd_reg_23_write)
        Me.GroupBox22.Controls.Add(Me.cmd_reg_23_read)
        Me.GroupBox22.Controls.Add(Me.reg23_1)
        Me.GroupBox22.Controls.Add(Me.reg23_0)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(7, 11)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox22.Size = New System.Drawing.Size(299, 279)
        Me.GroupBox22.TabIndex = 234
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Register 17h: RF Output Configuration 1 "
        '
        'reg23_18
        '
        Me.reg23_18.AutoSize = True
        Me.reg23_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_18.Location = New System.Drawing.Point(25, 148)
        Me.reg23_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_18.Name = "reg23_18"
        Me.reg23_18.Size = New System.Drawing.Size(255, 38)
        Me.reg23_18.TabIndex = 89
        Me.reg23_18.Text = "18: RF Output divider Enable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when in Manual Force Enable Mode"
        Me.reg23_18.UseVisualStyleBackColor = True
        '
        'reg23_16
        '
        Me.reg23_16.AutoSize = True
        Me.reg23_16.BackColor = System.Drawing.Color.LightGray
        Me.reg23_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_16.Location = New System.Drawing.Point(25, 130)
        Me.reg23_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_16.Name = "reg23_16"
        Me.reg23_16.Size = New System.Drawing.Size(187, 21)
        Me.reg23_16.TabIndex = 86
        Me.reg23_16.Text = "16: Output Buffer Enable"
        Me.reg23_16.UseVisualStyleBackColor = False
        '
        'reg23_9
        '
        Me.reg23_9.AutoSize = True
        Me.reg23_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_9.Location = New System.Drawing.Point(25, 106)
        Me.reg23_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_9.Name = "reg23_9"
        Me.reg23_9.Size = New System.Drawing.Size(185, 21)
        Me.reg23_9.TabIndex = 77
        Me.reg23_9.Text = "09: Reserved Program 1"
        Me.reg23_9.UseVisualStyleBackColor = True
        '
        'reg23_8
        '
        Me.reg23_8.AutoSize = True
        Me.reg23_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_8.Location = New System.Drawing.Point(8, 85)
        Me.reg23_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_8.Name = "reg23_8"
        Me.reg23_8.Size = New System.Drawing.Size(190, 21)
        Me.reg23_8.TabIndex = 76
        Me.reg23_8.Text = "08: Manual forces enable"
        Me.reg23_8.UseVisualStyleBackColor = True
        '
        'reg23_4
        '
        Me.reg23_4.AutoSize = True
        Me.reg23_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg23_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_4.Location = New System.Drawing.Point(8, 62)
        Me.reg23_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_4.Name = "reg23_4"
        Me.reg23_4.Size = New System.Drawing.Size(212, 21)
        Me.reg23_4.TabIndex = 72
        Me.reg23_4.Text = "04: Disable RF Output Buffer"
        Me.reg23_4.UseVisualStyleBackColor = True
        '
        'cmd_reg_23_write
        '
        Me.cmd_reg_23_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_23_write.Location = New System.Drawing.Point(220, 241)
        Me.cmd_reg_23_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_23_write.Name = "cmd_reg_23_write"
        Me.cmd_reg_23_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_23_write.TabIndex = 69
        Me.cmd_reg_23_write.Text = "Write"
        Me.cmd_reg_23_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_23_read
        '
        Me.cmd_reg_23_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_23_read.Location = New System.Drawing.Point(220, 210)
        Me.cmd_reg_23_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_23_read.Name = "cmd_reg_23_read"
        Me.cmd_reg_23_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_23_read.TabIndex = 68
        Me.cmd_reg_23_read.Text = "Read"
        Me.cmd_reg_23_read.UseVisualStyleBackColor = True
        '
        'reg23_1
        '
        Me.reg23_1.AutoSize = True
        Me.reg23_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_1.Location = New System.Drawing.Point(8, 39)
        Me.reg23_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_1.Name = "reg23_1"
        Me.reg23_1.Size = New System.Drawing.Size(195, 21)
        Me.reg23_1.TabIndex = 28
        Me.reg23_1.Text = "01: RF Output Power Step"
        Me.reg23_1.UseVisualStyleBackColor = True
        '
        'reg23_0
        '
        Me.reg23_0.AutoSize = True
        Me.reg23_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_0.Location = New System.Drawing.Point(8, 17)
        Me.reg23_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_0.Name = "reg23_0"
        Me.reg23_0.Size = New System.Drawing.Size(169, 21)
        Me.reg23_0.TabIndex = 27
        Me.reg23_0.Text = "00: Div Current Boost "
        Me.reg23_0.UseVisualStyleBackColor = True
        '
        'TabPageReg19h
        '
        Me.TabPageReg19h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg19h.Controls.Add(Me.GroupBox24)
        Me.TabPageReg19h.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg19h.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg19h.Name = "TabPageReg19h"
        Me.TabPageReg19h.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg19h.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg19h.TabIndex = 19
        Me.TabPageReg19h.Text = "19h"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox24.Controls.Add(Me.Label27)
        Me.GroupBox24.Controls.Add(Me.reg25_13_to_12)
        Me.GroupBox24.Controls.Add(Me.Label13)
        Me.GroupBox24.Controls.Add(Me.reg25_9_to_8)
        Me.GroupBox24.Controls.Add(Me.reg25_11_to_10)
        Me.GroupBox24.Controls.Add(Me.reg25_14)
        Me.GroupBox24.Controls.Add(Me.reg25_15)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Controls.Add(Me.reg25_0)
        Me.GroupBox24.Controls.Add(Me.reg25_1)
        Me.GroupBox24.Controls.Add(Me.reg25_2)
        Me.GroupBox24.Controls.Add(Me.reg25_3)
        Me.GroupBox24.Controls.Add(Me.reg25_4)
        Me.GroupBox24.Controls.Add(Me.reg25_5)
        Me.GroupBox24.Controls.Add(Me.reg25_6)
        Me.GroupBox24.Controls.Add(Me.reg25_7)
        Me.GroupBox24.Controls.Add(Me.cmd_reg_25_write)
        Me.GroupBox24.Controls.Add(Me.cmd_reg_25_read)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox24.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox24.Size = New System.Drawing.Size(299, 453)
        Me.GroupBox24.TabIndex = 241
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Register 19h:RF Output Configuration 2 "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(151, 267)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(144, 17)
        Me.Label27.TabIndex = 303
        Me.Label27.Text = "[13:12] HF Attenuator"
        '
        'reg25_13_to_12
        '
        Me.reg25_13_to_12.FormattingEnabled = True
        Me.reg25_13_to_12.Items.AddRange(New Object() {"00: 3dB", "01: 6dB", "10: 9dB ", "11: 12dB"})
        Me.reg25_13_to_12.Location = New System.Drawing.Point(8, 258)
        Me.reg25_13_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_13_to_12.Name = "reg25_13_to_12"
        Me.reg25_13_to_12.Size = New System.Drawing.Size(113, 25)
        Me.reg25_13_to_12.TabIndex = 302
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(121, 193)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(181, 17)
        Me.Label13.TabIndex = 299
        Me.Label13.Text = "[9:8] RF Output Buffer Gain"
        '
        'reg25_9_to_8
        '
        Me.reg25_9_to_8.FormattingEnabled = True
        Me.reg25_9_to_8.Items.AddRange(New Object() {"00 Min Gain", "01", "10", "11 Max Gain"})
        Me.reg25_9_to_8.Location = New System.Drawing.Point(8, 190)
        Me.reg25_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_9_to_8.Name = "reg25_9_to_8"
        Me.reg25_9_to_8.Size = New System.Drawing.Size(113, 25)
        Me.reg25_9_to_8.TabIndex = 299
        '
        'reg25_11_to_10
        '
        Me.reg25_11_to_10.FormattingEnabled = True
        Me.reg25_11_to_10.Items.AddRange(New Object() {"00: Both Disabled", "01: RF_P Enabled ", "10: RF_N Enabled", "11: Differential "})
        Me.reg25_11_to_10.Location = New System.Drawing.Point(7, 225)
        Me.reg25_11_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_11_to_10.Name = "reg25_11_to_10"
        Me.reg25_11_to_10.Size = New System.Drawing.Size(133, 25)
        Me.reg25_11_to_10.TabIndex = 300
        '
        'reg25_14
        '
        Me.reg25_14.AutoSize = True
        Me.reg25_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg25_14.Location = New System.Drawing.Point(11, 295)
        Me.reg25_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_14.Name = "reg25_14"
        Me.reg25_14.Size = New System.Drawing.Size(185, 21)
        Me.reg25_14.TabIndex = 261
        Me.reg25_14.Text = "14: Reserved Program 1"
        Me.reg25_14.UseVisualStyleBackColor = True
        '
        'reg25_15
        '
        Me.reg25_15.AutoSize = True
        Me.reg25_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg25_15.Location = New System.Drawing.Point(12, 318)
        Me.reg25_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_15.Name = "reg25_15"
        Me.reg25_15.Size = New System.Drawing.Size(185, 21)
        Me.reg25_15.TabIndex = 260
        Me.reg25_15.Text = "15: Reserved Program 1"
        Me.reg25_15.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(140, 229)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(146, 17)
        Me.Label67.TabIndex = 257
        Me.Label67.Text = "[11:10] SE/Differential"
        '
        'reg25_0
        '
        Me.reg25_0.AutoSize = True
        Me.reg25_0.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg25_0.Location = New System.Drawing.Point(7, 23)
        Me.reg25_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_0.Name = "reg25_0"
        Me.reg25_0.Size = New System.Drawing.Size(284, 21)
        Me.reg25_0.TabIndex = 254
        Me.reg25_0.Text = "00: RF Output Div/Buffer Supply Voltage"
        Me.reg25_0.UseVisualStyleBackColor = True
        '
        'reg25_1
        '
        Me.reg25_1.AutoSize = True
        Me.reg25_1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg25_1.Location = New System.Drawing.Point(7, 43)
        Me.reg25_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_1.Name = "reg25_1"
        Me.reg25_1.Size = New System.Drawing.Size(185, 21)
        Me.reg25_1.TabIndex = 253
        Me.reg25_1.Text = "01: Reserved Program 1"
        Me.reg25_1.UseVisualStyleBackColor = True
        '
        'reg25_2
        '
        Me.reg25_2.AutoSize = True
        Me.reg25_2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg25_2.Location = New System.Drawing.Point(7, 62)
        Me.reg25_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_2.Name = "reg25_2"
        Me.reg25_2.Size = New System.Drawing.Size(189, 21)
        Me.reg25_2.TabIndex = 252
        Me.reg25_2.Text = "02: Reserved  Program 0"
        Me.reg25_2.UseVisualStyleBackColor = True
        '
        'reg25_3
        '
        Me.reg25_3.AutoSize = True
        Me.reg25_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg25_3.Location = New System.Drawing.Point(7, 80)
        Me.reg25_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_3.Name = "reg25_3"
        Me.reg25_3.Size = New System.Drawing.Size(185, 21)
        Me.reg25_3.TabIndex = 251
        Me.reg25_3.Text = "03: Reserved Program 1"
        Me.reg25_3.UseVisualStyleBackColor = True
        '
        'reg25_4
        '
        Me.reg25_4.AutoSize = True
        Me.reg25_4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg25_4.Location = New System.Drawing.Point(7, 101)
        Me.reg25_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_4.Name = "reg25_4"
        Me.reg25_4.Size = New System.Drawing.Size(185, 21)
        Me.reg25_4.TabIndex = 250
        Me.reg25_4.Text = "04: Reserved Program 0"
        Me.reg25_4.UseVisualStyleBackColor = True
        '
        'reg25_5
        '
        Me.reg25_5.AutoSize = True
        Me.reg25_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg25_5.Location = New System.Drawing.Point(7, 122)
        Me.reg25_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_5.Name = "reg25_5"
        Me.reg25_5.Size = New System.Drawing.Size(185, 21)
        Me.reg25_5.TabIndex = 249
        Me.reg25_5.Text = "05: Reserved Program 1"
        Me.reg25_5.UseVisualStyleBackColor = True
        '
        'reg25_6
        '
        Me.reg25_6.AutoSize = True
        Me.reg25_6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg25_6.Location = New System.Drawing.Point(7, 142)
        Me.reg25_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_6.Name = "reg25_6"
        Me.reg25_6.Size = New System.Drawing.Size(151, 21)
        Me.reg25_6.TabIndex = 248
        Me.reg25_6.Text = "06: Bypass N Atten"
        Me.reg25_6.UseVisualStyleBackColor = True
        '
        'reg25_7
        '
        Me.reg25_7.AutoSize = True
        Me.reg25_7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg25_7.Location = New System.Drawing.Point(7, 164)
        Me.reg25_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg25_7.Name = "reg25_7"
        Me.reg25_7.Size = New System.Drawing.Size(150, 21)
        Me.reg25_7.TabIndex = 247
        Me.reg25_7.Text = "07: Bypass P Atten"
        Me.reg25_7.UseVisualStyleBackColor = True
        '
        'cmd_reg_25_write
        '
        Me.cmd_reg_25_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_25_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_25_write.Location = New System.Drawing.Point(232, 415)
        Me.cmd_reg_25_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_25_write.Name = "cmd_reg_25_write"
        Me.cmd_reg_25_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_25_write.TabIndex = 205
        Me.cmd_reg_25_write.Text = "Write"
        Me.cmd_reg_25_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_25_read
        '
        Me.cmd_reg_25_read.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_25_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_25_read.Location = New System.Drawing.Point(232, 384)
        Me.cmd_reg_25_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_25_read.Name = "cmd_reg_25_read"
        Me.cmd_reg_25_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_25_read.TabIndex = 204
        Me.cmd_reg_25_read.Text = "Read"
        Me.cmd_reg_25_read.UseVisualStyleBackColor = True
        '
        'TabPageReg1Ah
        '
        Me.TabPageReg1Ah.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg1Ah.Controls.Add(Me.GroupBox25)
        Me.TabPageReg1Ah.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg1Ah.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg1Ah.Name = "TabPageReg1Ah"
        Me.TabPageReg1Ah.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg1Ah.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg1Ah.TabIndex = 20
        Me.TabPageReg1Ah.Text = "1Ah"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox25.Controls.Add(Me.reg26_23_to_0)
        Me.GroupBox25.Controls.Add(Me.cmd_reg_26_write)
        Me.GroupBox25.Controls.Add(Me.cmd_reg_26_read)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox25.Size = New System.Drawing.Size(283, 126)
        Me.GroupBox25.TabIndex = 242
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Register 1Ah: 24-bit Seed (hex)"
        '
        'reg26_23_to_0
        '
        Me.reg26_23_to_0.Location = New System.Drawing.Point(8, 27)
        Me.reg26_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg26_23_to_0.Name = "reg26_23_to_0"
        Me.reg26_23_to_0.Size = New System.Drawing.Size(103, 23)
        Me.reg26_23_to_0.TabIndex = 219
        '
        'cmd_reg_26_write
        '
        Me.cmd_reg_26_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_26_write.Location = New System.Drawing.Point(216, 84)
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
        Me.cmd_reg_26_read.Location = New System.Drawing.Point(216, 52)
        Me.cmd_reg_26_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_26_read.Name = "cmd_reg_26_read"
        Me.cmd_reg_26_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_26_read.TabIndex = 204
        Me.cmd_reg_26_read.Text = "Read"
        Me.cmd_reg_26_read.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(773, 955)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(182, 17)
        Me.Label20.TabIndex = 212
        Me.Label20.Text = "VTUN # Sar Bits [12:11]"
        '
        'reg13_12_to_11
        '
        Me.reg13_12_to_11.FormattingEnabled = True
        Me.reg13_12_to_11.Items.AddRange(New Object() {"0: 8", "1: 7", "2: 6", "3: 5"})
        Me.reg13_12_to_11.Location = New System.Drawing.Point(669, 949)
        Me.reg13_12_to_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_12_to_11.Name = "reg13_12_to_11"
        Me.reg13_12_to_11.Size = New System.Drawing.Size(95, 24)
        Me.reg13_12_to_11.TabIndex = 211
        '
        'reg01_15
        '
        Me.reg01_15.AutoSize = True
        Me.reg01_15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_15.Location = New System.Drawing.Point(803, 672)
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
        Me.reg01_14.Location = New System.Drawing.Point(803, 642)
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
        Me.reg01_13.Location = New System.Drawing.Point(803, 614)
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
        Me.reg01_12.Location = New System.Drawing.Point(803, 586)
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
        Me.reg01_11.Location = New System.Drawing.Point(803, 570)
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
        Me.reg01_10.Location = New System.Drawing.Point(797, 542)
        Me.reg01_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_10.Name = "reg01_10"
        Me.reg01_10.Size = New System.Drawing.Size(288, 21)
        Me.reg01_10.TabIndex = 35
        Me.reg01_10.Text = "10: SAR PREP (Forces the VCO to a rail)"
        Me.reg01_10.UseVisualStyleBackColor = True
        '
        'reg13_10
        '
        Me.reg13_10.AutoSize = True
        Me.reg13_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg13_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_10.Location = New System.Drawing.Point(685, 1008)
        Me.reg13_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_10.Name = "reg13_10"
        Me.reg13_10.Size = New System.Drawing.Size(157, 21)
        Me.reg13_10.TabIndex = 208
        Me.reg13_10.Text = "10: Bypass VTUN"
        Me.reg13_10.UseVisualStyleBackColor = True
        '
        'reg23_6
        '
        Me.reg23_6.AutoSize = True
        Me.reg23_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_6.Location = New System.Drawing.Point(857, 411)
        Me.reg23_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_6.Name = "reg23_6"
        Me.reg23_6.Size = New System.Drawing.Size(92, 21)
        Me.reg23_6.TabIndex = 92
        Me.reg23_6.Text = "06: Spare"
        Me.reg23_6.UseVisualStyleBackColor = True
        '
        'reg23_7
        '
        Me.reg23_7.AutoSize = True
        Me.reg23_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_7.Location = New System.Drawing.Point(857, 433)
        Me.reg23_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_7.Name = "reg23_7"
        Me.reg23_7.Size = New System.Drawing.Size(92, 21)
        Me.reg23_7.TabIndex = 75
        Me.reg23_7.Text = "07: Spare"
        Me.reg23_7.UseVisualStyleBackColor = True
        '
        'reg23_5
        '
        Me.reg23_5.AutoSize = True
        Me.reg23_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_5.Location = New System.Drawing.Point(857, 389)
        Me.reg23_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_5.Name = "reg23_5"
        Me.reg23_5.Size = New System.Drawing.Size(92, 21)
        Me.reg23_5.TabIndex = 73
        Me.reg23_5.Text = "05: Spare"
        Me.reg23_5.UseVisualStyleBackColor = True
        '
        'reg23_3
        '
        Me.reg23_3.AutoSize = True
        Me.reg23_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_3.Location = New System.Drawing.Point(857, 351)
        Me.reg23_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_3.Name = "reg23_3"
        Me.reg23_3.Size = New System.Drawing.Size(92, 21)
        Me.reg23_3.TabIndex = 71
        Me.reg23_3.Text = "03: Spare"
        Me.reg23_3.UseVisualStyleBackColor = True
        '
        'reg23_2
        '
        Me.reg23_2.AutoSize = True
        Me.reg23_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg23_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_2.Location = New System.Drawing.Point(857, 332)
        Me.reg23_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_2.Name = "reg23_2"
        Me.reg23_2.Size = New System.Drawing.Size(92, 21)
        Me.reg23_2.TabIndex = 70
        Me.reg23_2.Text = "02: Spare"
        Me.reg23_2.UseVisualStyleBackColor = True
        '
        'reg23_17
        '
        Me.reg23_17.AutoSize = True
        Me.reg23_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_17.Location = New System.Drawing.Point(5, 985)
        Me.reg23_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_17.Name = "reg23_17"
        Me.reg23_17.Size = New System.Drawing.Size(150, 17)
        Me.reg23_17.TabIndex = 97
        Me.reg23_17.Text = "17: Manual Limiter enable"
        Me.reg23_17.UseVisualStyleBackColor = True
        '
        'reg23_15
        '
        Me.reg23_15.AutoSize = True
        Me.reg23_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_15.Location = New System.Drawing.Point(5, 972)
        Me.reg23_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_15.Name = "reg23_15"
        Me.reg23_15.Size = New System.Drawing.Size(180, 17)
        Me.reg23_15.TabIndex = 96
        Me.reg23_15.Text = "15: Manual output buffer enable"
        Me.reg23_15.UseVisualStyleBackColor = True
        '
        'reg23_14
        '
        Me.reg23_14.AutoSize = True
        Me.reg23_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_14.Location = New System.Drawing.Point(5, 958)
        Me.reg23_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg23_13.Location = New System.Drawing.Point(5, 944)
        Me.reg23_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg23_12.Location = New System.Drawing.Point(7, 933)
        Me.reg23_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_12.Name = "reg23_12"
        Me.reg23_12.Size = New System.Drawing.Size(207, 17)
        Me.reg23_12.TabIndex = 93
        Me.reg23_12.Text = "12: Manual Mixer buffer switch enable"
        Me.reg23_12.UseVisualStyleBackColor = True
        '
        'reg23_11
        '
        Me.reg23_11.AutoSize = True
        Me.reg23_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg23_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_11.Location = New System.Drawing.Point(7, 919)
        Me.reg23_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg23_10.Location = New System.Drawing.Point(7, 907)
        Me.reg23_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg23_10.Name = "reg23_10"
        Me.reg23_10.Size = New System.Drawing.Size(178, 17)
        Me.reg23_10.TabIndex = 78
        Me.reg23_10.Text = "10: Manual limiter switch enable"
        Me.reg23_10.UseVisualStyleBackColor = True
        '
        'reg22_9_to_8
        '
        Me.reg22_9_to_8.FormattingEnabled = True
        Me.reg22_9_to_8.Items.AddRange(New Object() {"0: - 9dB", "1: - 6dB", "2: - 3dB", "4: Max Gain"})
        Me.reg22_9_to_8.Location = New System.Drawing.Point(327, 961)
        Me.reg22_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_9_to_8.Name = "reg22_9_to_8"
        Me.reg22_9_to_8.Size = New System.Drawing.Size(145, 24)
        Me.reg22_9_to_8.TabIndex = 228
        '
        'reg22_7_to_6
        '
        Me.reg22_7_to_6.FormattingEnabled = True
        Me.reg22_7_to_6.Items.AddRange(New Object() {"0: - 9dB", "1: - 6dB", "2: - 3dB", "4: Max"})
        Me.reg22_7_to_6.Location = New System.Drawing.Point(327, 933)
        Me.reg22_7_to_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg22_7_to_6.Name = "reg22_7_to_6"
        Me.reg22_7_to_6.Size = New System.Drawing.Size(145, 24)
        Me.reg22_7_to_6.TabIndex = 224
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(481, 972)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 15)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "[9:8] Mixer Power"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(488, 938)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(87, 15)
        Me.Label46.TabIndex = 225
        Me.Label46.Text = "[7:6] RF Power"
        '
        'reg15_9
        '
        Me.reg15_9.AutoSize = True
        Me.reg15_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg15_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_9.Location = New System.Drawing.Point(371, 889)
        Me.reg15_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_9.Name = "reg15_9"
        Me.reg15_9.Size = New System.Drawing.Size(133, 21)
    End Sub

End Class
