<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class McmVcoSpiGui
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(McmVcoSpiGui))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.combo_chipid = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtdec = New System.Windows.Forms.TextBox()
        Me.combo_regaddr = New System.Windows.Forms.ComboBox()
        Me.combo_Fixed_Freq = New System.Windows.Forms.ComboBox()
        Me.VCObit0 = New System.Windows.Forms.CheckBox()
        Me.VCObit1 = New System.Windows.Forms.CheckBox()
        Me.VCObit2 = New System.Windows.Forms.CheckBox()
        Me.VCObit3 = New System.Windows.Forms.CheckBox()
        Me.VCObit4 = New System.Windows.Forms.CheckBox()
        Me.VCObit5 = New System.Windows.Forms.CheckBox()
        Me.VCObit6 = New System.Windows.Forms.CheckBox()
        Me.VCObit8 = New System.Windows.Forms.CheckBox()
        Me.Btn_Write = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VCObit8def = New System.Windows.Forms.CheckBox()
        Me.VCObit5def = New System.Windows.Forms.CheckBox()
        Me.VCObit4def = New System.Windows.Forms.CheckBox()
        Me.VCObit3def = New System.Windows.Forms.CheckBox()
        Me.VCObit2def = New System.Windows.Forms.CheckBox()
        Me.VCObit1def = New System.Windows.Forms.CheckBox()
        Me.VCObit0def = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdRestoreDefaults = New System.Windows.Forms.Button()
        Me.txtSynthReg = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VCObit7 = New System.Windows.Forms.CheckBox()
        Me.VCObit7def = New System.Windows.Forms.CheckBox()
        Me.VCObit6def = New System.Windows.Forms.CheckBox()
        Me.TextBox_vco_sel = New System.Windows.Forms.TextBox()
        Me.TextBox_reg_1_5_display = New System.Windows.Forms.TextBox()
        Me.Label_reg0_1_5 = New System.Windows.Forms.Label()
        Me.Label_reg0_b6_7 = New System.Windows.Forms.Label()
        Me.ComboBoxModeSelect = New System.Windows.Forms.ComboBox()
        Me.LabelMiodeSelect = New System.Windows.Forms.Label()
        Me.LabelDivRatio = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDownDivRatio = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxOutputLegP = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOutputLegN = New System.Windows.Forms.CheckBox()
        Me.GroupBoxNewVCOGui = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBoxVcoWrite = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Mute = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxMute = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBoxInternTerm = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLdsv = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownOutputSignaling = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxLvpecel = New System.Windows.Forms.CheckBox()
        Me.GroupBoxVCORead = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxReister7 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxReg2 = New System.Windows.Forms.TextBox()
        Me.TextBoxReg3 = New System.Windows.Forms.TextBox()
        Me.GroupBoxOldVcoGui = New System.Windows.Forms.GroupBox()
        CType(Me.NumericUpDownDivRatio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxNewVCOGui.SuspendLayout()
        Me.GroupBoxVcoWrite.SuspendLayout()
        CType(Me.NumericUpDownOutputSignaling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVCORead.SuspendLayout()
        Me.GroupBoxOldVcoGui.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(218, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 17)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Chip ID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(88, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 17)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Register Addr"
        '
        'combo_chipid
        '
        Me.combo_chipid.FormattingEnabled = True
        Me.combo_chipid.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.combo_chipid.Location = New System.Drawing.Point(221, 89)
        Me.combo_chipid.Name = "combo_chipid"
        Me.combo_chipid.Size = New System.Drawing.Size(62, 25)
        Me.combo_chipid.TabIndex = 48
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 403)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 17)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Decimal"
        '
        'txtdec
        '
        Me.txtdec.Location = New System.Drawing.Point(75, 382)
        Me.txtdec.Name = "txtdec"
        Me.txtdec.Size = New System.Drawing.Size(75, 23)
        Me.txtdec.TabIndex = 46
        '
        'combo_regaddr
        '
        Me.combo_regaddr.FormattingEnabled = True
        Me.combo_regaddr.Location = New System.Drawing.Point(71, 89)
        Me.combo_regaddr.Name = "combo_regaddr"
        Me.combo_regaddr.Size = New System.Drawing.Size(126, 25)
        Me.combo_regaddr.TabIndex = 45
        '
        'combo_Fixed_Freq
        '
        Me.combo_Fixed_Freq.FormattingEnabled = True
        Me.combo_Fixed_Freq.Items.AddRange(New Object() {"0: Fixed Freq", "1: Tri Band", "2: Wideband", "3: Wideband 3.3V"})
        Me.combo_Fixed_Freq.Location = New System.Drawing.Point(22, 47)
        Me.combo_Fixed_Freq.Name = "combo_Fixed_Freq"
        Me.combo_Fixed_Freq.Size = New System.Drawing.Size(261, 25)
        Me.combo_Fixed_Freq.TabIndex = 44
        '
        'VCObit0
        '
        Me.VCObit0.AutoSize = True
        Me.VCObit0.Location = New System.Drawing.Point(71, 308)
        Me.VCObit0.Name = "VCObit0"
        Me.VCObit0.Size = New System.Drawing.Size(184, 21)
        Me.VCObit0.TabIndex = 43
        Me.VCObit0.Text = "Tuning LSB ~6MHz Bit 0"
        Me.VCObit0.UseVisualStyleBackColor = True
        '
        'VCObit1
        '
        Me.VCObit1.AutoSize = True
        Me.VCObit1.Location = New System.Drawing.Point(71, 285)
        Me.VCObit1.Name = "VCObit1"
        Me.VCObit1.Size = New System.Drawing.Size(162, 21)
        Me.VCObit1.TabIndex = 42
        Me.VCObit1.Text = "Tuning ~12MHz Bit 1"
        Me.VCObit1.UseVisualStyleBackColor = True
        '
        'VCObit2
        '
        Me.VCObit2.AutoSize = True
        Me.VCObit2.Location = New System.Drawing.Point(71, 262)
        Me.VCObit2.Name = "VCObit2"
        Me.VCObit2.Size = New System.Drawing.Size(162, 21)
        Me.VCObit2.TabIndex = 41
        Me.VCObit2.Text = "Tuning ~24MHz Bit 2"
        Me.VCObit2.UseVisualStyleBackColor = True
        '
        'VCObit3
        '
        Me.VCObit3.AutoSize = True
        Me.VCObit3.Location = New System.Drawing.Point(71, 239)
        Me.VCObit3.Name = "VCObit3"
        Me.VCObit3.Size = New System.Drawing.Size(162, 21)
        Me.VCObit3.TabIndex = 40
        Me.VCObit3.Text = "Tuning ~49MHz Bit 3"
        Me.VCObit3.UseVisualStyleBackColor = True
        '
        'VCObit4
        '
        Me.VCObit4.AutoSize = True
        Me.VCObit4.Location = New System.Drawing.Point(71, 216)
        Me.VCObit4.Name = "VCObit4"
        Me.VCObit4.Size = New System.Drawing.Size(195, 21)
        Me.VCObit4.TabIndex = 39
        Me.VCObit4.Text = "Tuing MSB ~100MHz Bit 4"
        Me.VCObit4.UseVisualStyleBackColor = True
        '
        'VCObit5
        '
        Me.VCObit5.AutoSize = True
        Me.VCObit5.Location = New System.Drawing.Point(71, 194)
        Me.VCObit5.Name = "VCObit5"
        Me.VCObit5.Size = New System.Drawing.Size(253, 21)
        Me.VCObit5.TabIndex = 38
        Me.VCObit5.Text = "Enable Band 2 and 3 Amplifier Bit 5"
        Me.VCObit5.UseVisualStyleBackColor = True
        '
        'VCObit6
        '
        Me.VCObit6.AutoSize = True
        Me.VCObit6.Location = New System.Drawing.Point(71, 171)
        Me.VCObit6.Name = "VCObit6"
        Me.VCObit6.Size = New System.Drawing.Size(209, 21)
        Me.VCObit6.TabIndex = 37
        Me.VCObit6.Text = "Enable Band 3 Doubler Bit 6"
        Me.VCObit6.UseVisualStyleBackColor = True
        '
        'VCObit8
        '
        Me.VCObit8.AutoSize = True
        Me.VCObit8.Location = New System.Drawing.Point(71, 122)
        Me.VCObit8.Name = "VCObit8"
        Me.VCObit8.Size = New System.Drawing.Size(100, 21)
        Me.VCObit8.TabIndex = 35
        Me.VCObit8.Text = "Spare Bit 8"
        Me.VCObit8.UseVisualStyleBackColor = True
        '
        'Btn_Write
        '
        Me.Btn_Write.Location = New System.Drawing.Point(172, 382)
        Me.Btn_Write.Name = "Btn_Write"
        Me.Btn_Write.Size = New System.Drawing.Size(61, 23)
        Me.Btn_Write.TabIndex = 33
        Me.Btn_Write.Text = "Write"
        Me.Btn_Write.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Write.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(277, 17)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Register Set Descriptions from VCO family:"
        '
        'VCObit8def
        '
        Me.VCObit8def.AutoSize = True
        Me.VCObit8def.Enabled = False
        Me.VCObit8def.Location = New System.Drawing.Point(40, 124)
        Me.VCObit8def.Name = "VCObit8def"
        Me.VCObit8def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit8def.TabIndex = 53
        Me.VCObit8def.UseVisualStyleBackColor = True
        '
        'VCObit5def
        '
        Me.VCObit5def.AutoSize = True
        Me.VCObit5def.Enabled = False
        Me.VCObit5def.Location = New System.Drawing.Point(40, 195)
        Me.VCObit5def.Name = "VCObit5def"
        Me.VCObit5def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit5def.TabIndex = 56
        Me.VCObit5def.UseVisualStyleBackColor = True
        '
        'VCObit4def
        '
        Me.VCObit4def.AutoSize = True
        Me.VCObit4def.Enabled = False
        Me.VCObit4def.Location = New System.Drawing.Point(40, 218)
        Me.VCObit4def.Name = "VCObit4def"
        Me.VCObit4def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit4def.TabIndex = 57
        Me.VCObit4def.UseVisualStyleBackColor = True
        '
        'VCObit3def
        '
        Me.VCObit3def.AutoSize = True
        Me.VCObit3def.Enabled = False
        Me.VCObit3def.Location = New System.Drawing.Point(40, 241)
        Me.VCObit3def.Name = "VCObit3def"
        Me.VCObit3def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit3def.TabIndex = 58
        Me.VCObit3def.UseVisualStyleBackColor = True
        '
        'VCObit2def
        '
        Me.VCObit2def.AutoSize = True
        Me.VCObit2def.Enabled = False
        Me.VCObit2def.Location = New System.Drawing.Point(40, 261)
        Me.VCObit2def.Name = "VCObit2def"
        Me.VCObit2def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit2def.TabIndex = 59
        Me.VCObit2def.UseVisualStyleBackColor = True
        '
        'VCObit1def
        '
        Me.VCObit1def.AutoSize = True
        Me.VCObit1def.Enabled = False
        Me.VCObit1def.Location = New System.Drawing.Point(40, 286)
        Me.VCObit1def.Name = "VCObit1def"
        Me.VCObit1def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit1def.TabIndex = 60
        Me.VCObit1def.UseVisualStyleBackColor = True
        '
        'VCObit0def
        '
        Me.VCObit0def.AutoSize = True
        Me.VCObit0def.Enabled = False
        Me.VCObit0def.Location = New System.Drawing.Point(40, 309)
        Me.VCObit0def.Name = "VCObit0def"
        Me.VCObit0def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit0def.TabIndex = 61
        Me.VCObit0def.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Defaults"
        '
        'cmdRestoreDefaults
        '
        Me.cmdRestoreDefaults.Location = New System.Drawing.Point(22, 382)
        Me.cmdRestoreDefaults.Name = "cmdRestoreDefaults"
        Me.cmdRestoreDefaults.Size = New System.Drawing.Size(47, 21)
        Me.cmdRestoreDefaults.TabIndex = 63
        Me.cmdRestoreDefaults.Text = "-->"
        Me.cmdRestoreDefaults.UseVisualStyleBackColor = True
        '
        'txtSynthReg
        '
        Me.txtSynthReg.Enabled = False
        Me.txtSynthReg.Location = New System.Drawing.Point(247, 382)
        Me.txtSynthReg.Name = "txtSynthReg"
        Me.txtSynthReg.Size = New System.Drawing.Size(33, 23)
        Me.txtSynthReg.TabIndex = 64
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(219, 405)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 15)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Via Synth Reg"
        '
        'VCObit7
        '
        Me.VCObit7.AutoSize = True
        Me.VCObit7.Location = New System.Drawing.Point(71, 148)
        Me.VCObit7.Name = "VCObit7"
        Me.VCObit7.Size = New System.Drawing.Size(212, 21)
        Me.VCObit7.TabIndex = 36
        Me.VCObit7.Text = "Enable Band 1 Div-by-2 Bit 7"
        Me.VCObit7.UseVisualStyleBackColor = True
        '
        'VCObit7def
        '
        Me.VCObit7def.AutoSize = True
        Me.VCObit7def.Enabled = False
        Me.VCObit7def.Location = New System.Drawing.Point(40, 150)
        Me.VCObit7def.Name = "VCObit7def"
        Me.VCObit7def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit7def.TabIndex = 54
        Me.VCObit7def.UseVisualStyleBackColor = True
        '
        'VCObit6def
        '
        Me.VCObit6def.AutoSize = True
        Me.VCObit6def.Enabled = False
        Me.VCObit6def.Location = New System.Drawing.Point(40, 172)
        Me.VCObit6def.Name = "VCObit6def"
        Me.VCObit6def.Size = New System.Drawing.Size(18, 17)
        Me.VCObit6def.TabIndex = 55
        Me.VCObit6def.UseVisualStyleBackColor = True
        '
        'TextBox_vco_sel
        '
        Me.TextBox_vco_sel.Location = New System.Drawing.Point(77, 333)
        Me.TextBox_vco_sel.Name = "TextBox_vco_sel"
        Me.TextBox_vco_sel.ReadOnly = True
        Me.TextBox_vco_sel.Size = New System.Drawing.Size(90, 23)
        Me.TextBox_vco_sel.TabIndex = 67
        '
        'TextBox_reg_1_5_display
        '
        Me.TextBox_reg_1_5_display.Location = New System.Drawing.Point(77, 358)
        Me.TextBox_reg_1_5_display.Name = "TextBox_reg_1_5_display"
        Me.TextBox_reg_1_5_display.ReadOnly = True
        Me.TextBox_reg_1_5_display.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_reg_1_5_display.TabIndex = 68
        '
        'Label_reg0_1_5
        '
        Me.Label_reg0_1_5.AutoSize = True
        Me.Label_reg0_1_5.Location = New System.Drawing.Point(25, 360)
        Me.Label_reg0_1_5.Name = "Label_reg0_1_5"
        Me.Label_reg0_1_5.Size = New System.Drawing.Size(52, 17)
        Me.Label_reg0_1_5.TabIndex = 69
        Me.Label_reg0_1_5.Text = "<b5:1>"
        '
        'Label_reg0_b6_7
        '
        Me.Label_reg0_b6_7.AutoSize = True
        Me.Label_reg0_b6_7.Location = New System.Drawing.Point(25, 336)
        Me.Label_reg0_b6_7.Name = "Label_reg0_b6_7"
        Me.Label_reg0_b6_7.Size = New System.Drawing.Size(52, 17)
        Me.Label_reg0_b6_7.TabIndex = 70
        Me.Label_reg0_b6_7.Text = "<b8:7>"
        '
        'ComboBoxModeSelect
        '
        Me.ComboBoxModeSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModeSelect.FormattingEnabled = True
        Me.ComboBoxModeSelect.Items.AddRange(New Object() {"1: Power Priority", "2: Performance Priority"})
        Me.ComboBoxModeSelect.Location = New System.Drawing.Point(7, 28)
        Me.ComboBoxModeSelect.Name = "ComboBoxModeSelect"
        Me.ComboBoxModeSelect.Size = New System.Drawing.Size(128, 21)
        Me.ComboBoxModeSelect.TabIndex = 71
        '
        'LabelMiodeSelect
        '
        Me.LabelMiodeSelect.AutoSize = True
        Me.LabelMiodeSelect.Location = New System.Drawing.Point(7, 13)
        Me.LabelMiodeSelect.Name = "LabelMiodeSelect"
        Me.LabelMiodeSelect.Size = New System.Drawing.Size(86, 17)
        Me.LabelMiodeSelect.TabIndex = 72
        Me.LabelMiodeSelect.Text = "Mode Select"
        '
        'LabelDivRatio
        '
        Me.LabelDivRatio.AutoSize = True
        Me.LabelDivRatio.Location = New System.Drawing.Point(6, 51)
        Me.LabelDivRatio.Name = "LabelDivRatio"
        Me.LabelDivRatio.Size = New System.Drawing.Size(84, 17)
        Me.LabelDivRatio.TabIndex = 74
        Me.LabelDivRatio.Text = "Divide Ratio"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 17)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Output Gain Setting"
        '
        'NumericUpDownDivRatio
        '
        Me.NumericUpDownDivRatio.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownDivRatio.Location = New System.Drawing.Point(8, 67)
        Me.NumericUpDownDivRatio.Maximum = New Decimal(New Integer() {62, 0, 0, 0})
        Me.NumericUpDownDivRatio.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDivRatio.Name = "NumericUpDownDivRatio"
        Me.NumericUpDownDivRatio.Size = New System.Drawing.Size(66, 23)
        Me.NumericUpDownDivRatio.TabIndex = 78
        Me.NumericUpDownDivRatio.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBoxOutputLegP
        '
        Me.CheckBoxOutputLegP.AutoSize = True
        Me.CheckBoxOutputLegP.Location = New System.Drawing.Point(10, 162)
        Me.CheckBoxOutputLegP.Name = "CheckBoxOutputLegP"
        Me.CheckBoxOutputLegP.Size = New System.Drawing.Size(65, 21)
        Me.CheckBoxOutputLegP.TabIndex = 79
        Me.CheckBoxOutputLegP.Text = "RF_P"
        Me.CheckBoxOutputLegP.UseVisualStyleBackColor = True
        '
        'CheckBoxOutputLegN
        '
        Me.CheckBoxOutputLegN.AutoSize = True
        Me.CheckBoxOutputLegN.Location = New System.Drawing.Point(10, 178)
        Me.CheckBoxOutputLegN.Name = "CheckBoxOutputLegN"
        Me.CheckBoxOutputLegN.Size = New System.Drawing.Size(66, 21)
        Me.CheckBoxOutputLegN.TabIndex = 80
        Me.CheckBoxOutputLegN.Text = "RF_N"
        Me.CheckBoxOutputLegN.UseVisualStyleBackColor = True
        '
        'GroupBoxNewVCOGui
        '
        Me.GroupBoxNewVCOGui.AutoSize = True
        Me.GroupBoxNewVCOGui.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBoxNewVCOGui.Controls.Add(Me.Label16)
        Me.GroupBoxNewVCOGui.Controls.Add(Me.Label15)
        Me.GroupBoxNewVCOGui.Controls.Add(Me.GroupBoxVcoWrite)
        Me.GroupBoxNewVCOGui.Controls.Add(Me.GroupBoxVCORead)
        Me.GroupBoxNewVCOGui.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNewVCOGui.Location = New System.Drawing.Point(25, 10)
        Me.GroupBoxNewVCOGui.Name = "GroupBoxNewVCOGui"
        Me.GroupBoxNewVCOGui.Size = New System.Drawing.Size(340, 495)
        Me.GroupBoxNewVCOGui.TabIndex = 81
        Me.GroupBoxNewVCOGui.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(50, 318)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 17)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "Read"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(50, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 17)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Write"
        '
        'GroupBoxVcoWrite
        '
        Me.GroupBoxVcoWrite.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBoxVcoWrite.Controls.Add(Me.CheckBox_Mute)
        Me.GroupBoxVcoWrite.Controls.Add(Me.Label17)
        Me.GroupBoxVcoWrite.Controls.Add(Me.ComboBoxMute)
        Me.GroupBoxVcoWrite.Controls.Add(Me.Label14)
        Me.GroupBoxVcoWrite.Controls.Add(Me.CheckBoxInternTerm)
        Me.GroupBoxVcoWrite.Controls.Add(Me.LabelMiodeSelect)
        Me.GroupBoxVcoWrite.Controls.Add(Me.CheckBoxOutputLegP)
        Me.GroupBoxVcoWrite.Controls.Add(Me.CheckBoxLdsv)
        Me.GroupBoxVcoWrite.Controls.Add(Me.LabelDivRatio)
        Me.GroupBoxVcoWrite.Controls.Add(Me.CheckBoxOutputLegN)
        Me.GroupBoxVcoWrite.Controls.Add(Me.NumericUpDownOutputSignaling)
        Me.GroupBoxVcoWrite.Controls.Add(Me.ComboBoxModeSelect)
        Me.GroupBoxVcoWrite.Controls.Add(Me.NumericUpDownDivRatio)
        Me.GroupBoxVcoWrite.Controls.Add(Me.CheckBoxLvpecel)
        Me.GroupBoxVcoWrite.Controls.Add(Me.Label7)
        Me.GroupBoxVcoWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxVcoWrite.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxVcoWrite.Location = New System.Drawing.Point(54, 37)
        Me.GroupBoxVcoWrite.Name = "GroupBoxVcoWrite"
        Me.GroupBoxVcoWrite.Size = New System.Drawing.Size(230, 276)
        Me.GroupBoxVcoWrite.TabIndex = 71
        Me.GroupBoxVcoWrite.TabStop = False
        '
        'CheckBox_Mute
        '
        Me.CheckBox_Mute.AutoSize = True
        Me.CheckBox_Mute.Location = New System.Drawing.Point(9, 240)
        Me.CheckBox_Mute.Name = "CheckBox_Mute"
        Me.CheckBox_Mute.Size = New System.Drawing.Size(150, 21)
        Me.CheckBox_Mute.TabIndex = 71
        Me.CheckBox_Mute.Text = "High Mute Isolation"
        Me.CheckBox_Mute.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 198)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 17)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Mute Condition"
        '
        'ComboBoxMute
        '
        Me.ComboBoxMute.FormattingEnabled = True
        Me.ComboBoxMute.Items.AddRange(New Object() {"0: Div ratio is 0", "1: VCO cal", "2: VCO Cal & unlocked", "3: Always"})
        Me.ComboBoxMute.Location = New System.Drawing.Point(8, 214)
        Me.ComboBoxMute.Name = "ComboBoxMute"
        Me.ComboBoxMute.Size = New System.Drawing.Size(151, 25)
        Me.ComboBoxMute.TabIndex = 71
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(165, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 17)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "dBm"
        '
        'CheckBoxInternTerm
        '
        Me.CheckBoxInternTerm.AutoSize = True
        Me.CheckBoxInternTerm.Location = New System.Drawing.Point(9, 257)
        Me.CheckBoxInternTerm.Name = "CheckBoxInternTerm"
        Me.CheckBoxInternTerm.Size = New System.Drawing.Size(156, 21)
        Me.CheckBoxInternTerm.TabIndex = 71
        Me.CheckBoxInternTerm.Text = "Internal Termination"
        Me.CheckBoxInternTerm.UseVisualStyleBackColor = True
        '
        'CheckBoxLdsv
        '
        Me.CheckBoxLdsv.AutoSize = True
        Me.CheckBoxLdsv.Location = New System.Drawing.Point(10, 105)
        Me.CheckBoxLdsv.Name = "CheckBoxLdsv"
        Me.CheckBoxLdsv.Size = New System.Drawing.Size(66, 21)
        Me.CheckBoxLdsv.TabIndex = 71
        Me.CheckBoxLdsv.Text = "LVDS"
        Me.CheckBoxLdsv.UseVisualStyleBackColor = True
        '
        'NumericUpDownOutputSignaling
        '
        Me.NumericUpDownOutputSignaling.Location = New System.Drawing.Point(8, 139)
        Me.NumericUpDownOutputSignaling.Maximum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.NumericUpDownOutputSignaling.Name = "NumericUpDownOutputSignaling"
        Me.NumericUpDownOutputSignaling.Size = New System.Drawing.Size(151, 23)
        Me.NumericUpDownOutputSignaling.TabIndex = 71
        '
        'CheckBoxLvpecel
        '
        Me.CheckBoxLvpecel.AutoSize = True
        Me.CheckBoxLvpecel.Location = New System.Drawing.Point(10, 90)
        Me.CheckBoxLvpecel.Name = "CheckBoxLvpecel"
        Me.CheckBoxLvpecel.Size = New System.Drawing.Size(82, 21)
        Me.CheckBoxLvpecel.TabIndex = 71
        Me.CheckBoxLvpecel.Text = "LVPECL"
        Me.CheckBoxLvpecel.UseVisualStyleBackColor = True
        '
        'GroupBoxVCORead
        '
        Me.GroupBoxVCORead.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBoxVCORead.Controls.Add(Me.Label13)
        Me.GroupBoxVCORead.Controls.Add(Me.Label12)
        Me.GroupBoxVCORead.Controls.Add(Me.TextBoxReister7)
        Me.GroupBoxVCORead.Controls.Add(Me.Label11)
        Me.GroupBoxVCORead.Controls.Add(Me.Label10)
        Me.GroupBoxVCORead.Controls.Add(Me.Label8)
        Me.GroupBoxVCORead.Controls.Add(Me.Label9)
        Me.GroupBoxVCORead.Controls.Add(Me.TextBoxReg2)
        Me.GroupBoxVCORead.Controls.Add(Me.TextBoxReg3)
        Me.GroupBoxVCORead.Location = New System.Drawing.Point(53, 336)
        Me.GroupBoxVCORead.Name = "GroupBoxVCORead"
        Me.GroupBoxVCORead.Size = New System.Drawing.Size(231, 137)
        Me.GroupBoxVCORead.TabIndex = 71
        Me.GroupBoxVCORead.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(166, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 17)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "hex"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 17)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "Reg 7 GC Detail"
        '
        'TextBoxReister7
        '
        Me.TextBoxReister7.Location = New System.Drawing.Point(8, 110)
        Me.TextBoxReister7.Name = "TextBoxReister7"
        Me.TextBoxReister7.Size = New System.Drawing.Size(152, 23)
        Me.TextBoxReister7.TabIndex = 71
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(166, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 17)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "hex"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(166, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 17)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "hex"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 17)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "Reg 2 Gain/Div Ratio"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 17)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Reg 3 Modes"
        '
        'TextBoxReg2
        '
        Me.TextBoxReg2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBoxReg2.Location = New System.Drawing.Point(9, 32)
        Me.TextBoxReg2.Name = "TextBoxReg2"
        Me.TextBoxReg2.ReadOnly = True
        Me.TextBoxReg2.Size = New System.Drawing.Size(151, 23)
        Me.TextBoxReg2.TabIndex = 82
        '
        'TextBoxReg3
        '
        Me.TextBoxReg3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBoxReg3.Location = New System.Drawing.Point(8, 71)
        Me.TextBoxReg3.Name = "TextBoxReg3"
        Me.TextBoxReg3.ReadOnly = True
        Me.TextBoxReg3.Size = New System.Drawing.Size(152, 23)
        Me.TextBoxReg3.TabIndex = 82
        '
        'GroupBoxOldVcoGui
        '
        Me.GroupBoxOldVcoGui.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label1)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Btn_Write)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label_reg0_b6_7)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit8)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label_reg0_1_5)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit7)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.TextBox_reg_1_5_display)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit6)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.TextBox_vco_sel)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit5)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label6)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit4)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.txtSynthReg)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit3)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.cmdRestoreDefaults)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit2)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label5)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit1)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit0def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit0)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit1def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.combo_Fixed_Freq)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit2def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.combo_regaddr)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit3def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.txtdec)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit4def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label2)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit5def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.combo_chipid)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit6def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label3)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit7def)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.Label4)
        Me.GroupBoxOldVcoGui.Controls.Add(Me.VCObit8def)
        Me.GroupBoxOldVcoGui.Location = New System.Drawing.Point(394, 10)
        Me.GroupBoxOldVcoGui.Name = "GroupBoxOldVcoGui"
        Me.GroupBoxOldVcoGui.Size = New System.Drawing.Size(340, 481)
        Me.GroupBoxOldVcoGui.TabIndex = 82
        Me.GroupBoxOldVcoGui.TabStop = False
        Me.GroupBoxOldVcoGui.Text = "VCO Status Engineering Only"
        '
        'McmVcoSpiGui
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(752, 493)
        Me.Controls.Add(Me.GroupBoxOldVcoGui)
        Me.Controls.Add(Me.GroupBoxNewVCOGui)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "McmVcoSpiGui"
        Me.Text = "VCO Subsys"
        CType(Me.NumericUpDownDivRatio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxNewVCOGui.ResumeLayout(False)
        Me.GroupBoxNewVCOGui.PerformLayout()
        Me.GroupBoxVcoWrite.ResumeLayout(False)
        Me.GroupBoxVcoWrite.PerformLayout()
        CType(Me.NumericUpDownOutputSignaling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVCORead.ResumeLayout(False)
        Me.GroupBoxVCORead.PerformLayout()
        Me.GroupBoxOldVcoGui.ResumeLayout(False)
        Me.GroupBoxOldVcoGui.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents combo_chipid As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtdec As System.Windows.Forms.TextBox
    Friend WithEvents combo_regaddr As System.Windows.Forms.ComboBox
    Friend WithEvents combo_Fixed_Freq As System.Windows.Forms.ComboBox
    Friend WithEvents VCObit0 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit1 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit2 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit3 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit4 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit5 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit6 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit8 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Write As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VCObit8def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit5def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit4def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit3def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit2def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit1def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit0def As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdRestoreDefaults As System.Windows.Forms.Button
    Friend WithEvents txtSynthReg As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VCObit7 As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit7def As System.Windows.Forms.CheckBox
    Friend WithEvents VCObit6def As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_vco_sel As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_reg_1_5_display As System.Windows.Forms.TextBox
    Friend WithEvents Label_reg0_1_5 As System.Windows.Forms.Label
    Friend WithEvents Label_reg0_b6_7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxModeSelect As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMiodeSelect As System.Windows.Forms.Label
    Friend WithEvents LabelDivRatio As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDivRatio As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxOutputLegP As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOutputLegN As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxNewVCOGui As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReg2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxOldVcoGui As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVcoWrite As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVCORead As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLvpecel As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownOutputSignaling As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReister7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxLdsv As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInternTerm As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMute As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Mute As System.Windows.Forms.CheckBox
End Class
