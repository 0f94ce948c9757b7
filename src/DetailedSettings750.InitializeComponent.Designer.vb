Partial Class DetailedSettings750
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettings750))
        Me.group_reg01 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_01_write = New System.Windows.Forms.Button()
        Me.cmd_reg_01_read = New System.Windows.Forms.Button()
        Me.reg01_23 = New System.Windows.Forms.CheckBox()
        Me.reg01_22 = New System.Windows.Forms.CheckBox()
        Me.reg01_21 = New System.Windows.Forms.CheckBox()
        Me.reg01_20 = New System.Windows.Forms.CheckBox()
        Me.reg01_19 = New System.Windows.Forms.CheckBox()
        Me.reg01_18 = New System.Windows.Forms.CheckBox()
        Me.reg01_17 = New System.Windows.Forms.CheckBox()
        Me.reg01_16 = New System.Windows.Forms.CheckBox()
        Me.reg01_15 = New System.Windows.Forms.CheckBox()
        Me.reg01_14 = New System.Windows.Forms.CheckBox()
        Me.reg01_13 = New System.Windows.Forms.CheckBox()
        Me.reg01_12 = New System.Windows.Forms.CheckBox()
        Me.reg01_11 = New System.Windows.Forms.CheckBox()
        Me.reg01_10 = New System.Windows.Forms.CheckBox()
        Me.reg01_9 = New System.Windows.Forms.CheckBox()
        Me.reg01_8 = New System.Windows.Forms.CheckBox()
        Me.reg01_0 = New System.Windows.Forms.CheckBox()
        Me.reg01_1 = New System.Windows.Forms.CheckBox()
        Me.reg01_7 = New System.Windows.Forms.CheckBox()
        Me.reg01_6 = New System.Windows.Forms.CheckBox()
        Me.reg01_5 = New System.Windows.Forms.CheckBox()
        Me.reg01_4 = New System.Windows.Forms.CheckBox()
        Me.reg01_3 = New System.Windows.Forms.CheckBox()
        Me.reg01_2 = New System.Windows.Forms.CheckBox()
        Me.group_reg09 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_09_write = New System.Windows.Forms.Button()
        Me.cmd_reg_09_read = New System.Windows.Forms.Button()
        Me.reg09_4_to_2 = New System.Windows.Forms.ComboBox()
        Me.reg09_9_to_7 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.reg09_13_to_10 = New System.Windows.Forms.ComboBox()
        Me.reg09_17_to_14 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.reg09_20_to_18 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reg09_23_to_21 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.reg11_9 = New System.Windows.Forms.CheckBox()
        Me.reg11_8 = New System.Windows.Forms.CheckBox()
        Me.reg11_7 = New System.Windows.Forms.CheckBox()
        Me.reg11_4 = New System.Windows.Forms.CheckBox()
        Me.reg11_3 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_11_write = New System.Windows.Forms.Button()
        Me.cmd_reg_11_read = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.reg11_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg11_6 = New System.Windows.Forms.CheckBox()
        Me.reg11_5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.reg06_23_to_20 = New System.Windows.Forms.MaskedTextBox()
        Me.reg06_19 = New System.Windows.Forms.CheckBox()
        Me.reg06_18 = New System.Windows.Forms.CheckBox()
        Me.reg06_17 = New System.Windows.Forms.CheckBox()
        Me.reg06_16 = New System.Windows.Forms.CheckBox()
        Me.reg06_15 = New System.Windows.Forms.CheckBox()
        Me.reg06_14 = New System.Windows.Forms.CheckBox()
        Me.reg06_13 = New System.Windows.Forms.CheckBox()
        Me.reg06_12 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_06_write = New System.Windows.Forms.Button()
        Me.cmd_reg_06_read = New System.Windows.Forms.Button()
        Me.reg06_7_to_4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.reg06_3_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.reg06_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.reg06_11 = New System.Windows.Forms.CheckBox()
        Me.reg06_10 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.reg04_23_to_0frac = New System.Windows.Forms.MaskedTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.reg04_23_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_04_hextofrac = New System.Windows.Forms.Button()
        Me.cmd_reg_04_fractohex = New System.Windows.Forms.Button()
        Me.cmd_reg_04_write = New System.Windows.Forms.Button()
        Me.cmd_reg_04_read = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.reg03_15_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_03_write = New System.Windows.Forms.Button()
        Me.cmd_reg_03_read = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_02_write = New System.Windows.Forms.Button()
        Me.cmd_reg_02_read = New System.Windows.Forms.Button()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.reg00_0 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_00_write = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.reg05_23_to_0frac = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_05_hextofrac = New System.Windows.Forms.Button()
        Me.cmd_reg_05_fractohex = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.reg05_23_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_05_write = New System.Windows.Forms.Button()
        Me.cmd_reg_05_read = New System.Windows.Forms.Button()
        Me.reg07_13 = New System.Windows.Forms.CheckBox()
        Me.reg07_12 = New System.Windows.Forms.CheckBox()
        Me.reg07_11 = New System.Windows.Forms.CheckBox()
        Me.reg07_10 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.reg07_9_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_07_write = New System.Windows.Forms.Button()
        Me.reg07_20 = New System.Windows.Forms.CheckBox()
        Me.reg07_18_to_17 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.cmd_reg_07_read = New System.Windows.Forms.Button()
        Me.reg07_19 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.reg07_16_to_14 = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.reg08_13 = New System.Windows.Forms.CheckBox()
        Me.reg08_12 = New System.Windows.Forms.CheckBox()
        Me.reg08_11 = New System.Windows.Forms.CheckBox()
        Me.reg08_10 = New System.Windows.Forms.CheckBox()
        Me.reg08_9 = New System.Windows.Forms.CheckBox()
        Me.reg08_8 = New System.Windows.Forms.CheckBox()
        Me.reg08_7 = New System.Windows.Forms.CheckBox()
        Me.reg08_6 = New System.Windows.Forms.CheckBox()
        Me.reg08_5 = New System.Windows.Forms.CheckBox()
        Me.reg08_4 = New System.Windows.Forms.CheckBox()
        Me.reg08_3 = New System.Windows.Forms.CheckBox()
        Me.reg08_2 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_08_write = New System.Windows.Forms.Button()
        Me.cmd_reg_08_read = New System.Windows.Forms.Button()
        Me.reg08_1 = New System.Windows.Forms.CheckBox()
        Me.reg08_0 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.reg10_1_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_10_write = New System.Windows.Forms.Button()
        Me.cmd_reg_10_read = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.reg12_9_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.cmd_reg_12_read = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_13_write = New System.Windows.Forms.Button()
        Me.cmd_reg_13_read = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.reg13_3_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg13_7 = New System.Windows.Forms.CheckBox()
        Me.reg13_5_to_4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.reg15_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_15_read = New System.Windows.Forms.Button()
        Me.cmd_open_Main = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.group_reg01.SuspendLayout()
        Me.group_reg09.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.group_reg01.Controls.Add(Me.reg01_9)
        Me.group_reg01.Controls.Add(Me.reg01_8)
        Me.group_reg01.Controls.Add(Me.reg01_0)
        Me.group_reg01.Controls.Add(Me.reg01_1)
        Me.group_reg01.Controls.Add(Me.reg01_7)
        Me.group_reg01.Controls.Add(Me.reg01_6)
        Me.group_reg01.Controls.Add(Me.reg01_5)
        Me.group_reg01.Controls.Add(Me.reg01_4)
        Me.group_reg01.Controls.Add(Me.reg01_3)
        Me.group_reg01.Controls.Add(Me.reg01_2)
        Me.group_reg01.Location = New System.Drawing.Point(9, 159)
        Me.group_reg01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Size = New System.Drawing.Size(315, 289)
        Me.group_reg01.TabIndex = 4
        Me.group_reg01.TabStop = False
        Me.group_reg01.Text = "Reg 01: RST Register"
        '
        'cmd_reg_01_write
        '
        Me.cmd_reg_01_write.Location = New System.Drawing.Point(255, 50)
        Me.cmd_reg_01_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_01_write.Name = "cmd_reg_01_write"
        Me.cmd_reg_01_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_01_write.TabIndex = 50
        Me.cmd_reg_01_write.Text = "Write"
        Me.cmd_reg_01_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_01_read
        '
        Me.cmd_reg_01_read.Location = New System.Drawing.Point(255, 15)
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
        Me.reg01_10.Location = New System.Drawing.Point(19, 289)
        Me.reg01_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_10.Name = "reg01_10"
        Me.reg01_10.Size = New System.Drawing.Size(288, 21)
        Me.reg01_10.TabIndex = 35
        Me.reg01_10.Text = "10: SAR PREP (Forces the VCO to a rail)"
        Me.reg01_10.UseVisualStyleBackColor = True
        '
        'reg01_9
        '
        Me.reg01_9.AutoSize = True
        Me.reg01_9.Location = New System.Drawing.Point(19, 261)
        Me.reg01_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_9.Name = "reg01_9"
        Me.reg01_9.Size = New System.Drawing.Size(195, 21)
        Me.reg01_9.TabIndex = 34
        Me.reg01_9.Text = "09: rdiv sync out (unused)"
        Me.reg01_9.UseVisualStyleBackColor = True
        '
        'reg01_8
        '
        Me.reg01_8.AutoSize = True
        Me.reg01_8.Location = New System.Drawing.Point(19, 233)
        Me.reg01_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_8.Name = "reg01_8"
        Me.reg01_8.Size = New System.Drawing.Size(143, 21)
        Me.reg01_8.TabIndex = 33
        Me.reg01_8.Text = "08: keep dig io on"
        Me.reg01_8.UseVisualStyleBackColor = True
        '
        'reg01_0
        '
        Me.reg01_0.AutoSize = True
        Me.reg01_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_0.Location = New System.Drawing.Point(19, 20)
        Me.reg01_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_0.Name = "reg01_0"
        Me.reg01_0.Size = New System.Drawing.Size(216, 21)
        Me.reg01_0.TabIndex = 32
        Me.reg01_0.Text = "00: CE from PIN (1) or SPI (0)"
        Me.reg01_0.UseVisualStyleBackColor = True
        '
        'reg01_1
        '
        Me.reg01_1.AutoSize = True
        Me.reg01_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_1.Location = New System.Drawing.Point(19, 42)
        Me.reg01_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_1.Name = "reg01_1"
        Me.reg01_1.Size = New System.Drawing.Size(133, 21)
        Me.reg01_1.TabIndex = 31
        Me.reg01_1.Text = "01: CE From SPI"
        Me.reg01_1.UseVisualStyleBackColor = True
        '
        'reg01_7
        '
        Me.reg01_7.AutoSize = True
        Me.reg01_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_7.Location = New System.Drawing.Point(19, 204)
        Me.reg01_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_7.Name = "reg01_7"
        Me.reg01_7.Size = New System.Drawing.Size(151, 21)
        Me.reg01_7.TabIndex = 30
        Me.reg01_7.Text = "07: keep vcobuf on"
        Me.reg01_7.UseVisualStyleBackColor = True
        '
        'reg01_6
        '
        Me.reg01_6.AutoSize = True
        Me.reg01_6.Location = New System.Drawing.Point(19, 176)
        Me.reg01_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_6.Name = "reg01_6"
        Me.reg01_6.Size = New System.Drawing.Size(134, 21)
        Me.reg01_6.TabIndex = 29
        Me.reg01_6.Text = "06: keep rbuf on"
        Me.reg01_6.UseVisualStyleBackColor = True
        '
        'reg01_5
        '
        Me.reg01_5.AutoSize = True
        Me.reg01_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_5.Location = New System.Drawing.Point(19, 150)
        Me.reg01_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_5.Name = "reg01_5"
        Me.reg01_5.Size = New System.Drawing.Size(124, 21)
        Me.reg01_5.TabIndex = 28
        Me.reg01_5.Text = "05: keep cp on"
        Me.reg01_5.UseVisualStyleBackColor = True
        '
        'reg01_4
        '
        Me.reg01_4.AutoSize = True
        Me.reg01_4.Location = New System.Drawing.Point(19, 122)
        Me.reg01_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_4.Name = "reg01_4"
        Me.reg01_4.Size = New System.Drawing.Size(129, 21)
        Me.reg01_4.TabIndex = 27
        Me.reg01_4.Text = "04: keep pfd on"
        Me.reg01_4.UseVisualStyleBackColor = True
        '
        'reg01_3
        '
        Me.reg01_3.AutoSize = True
        Me.reg01_3.Location = New System.Drawing.Point(19, 94)
        Me.reg01_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_3.Name = "reg01_3"
        Me.reg01_3.Size = New System.Drawing.Size(135, 21)
        Me.reg01_3.TabIndex = 26
        Me.reg01_3.Text = "03: keep bias on"
        Me.reg01_3.UseVisualStyleBackColor = True
        '
        'reg01_2
        '
        Me.reg01_2.AutoSize = True
        Me.reg01_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_2.Location = New System.Drawing.Point(19, 66)
        Me.reg01_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.Size = New System.Drawing.Size(128, 21)
        Me.reg01_2.TabIndex = 25
        Me.reg01_2.Text = "02: keep dig on"
        Me.reg01_2.UseVisualStyleBackColor = True
        '
        'group_reg09
        '
        Me.group_reg09.BackColor = System.Drawing.Color.Silver
        Me.group_reg09.Controls.Add(Me.cmd_reg_09_write)
        Me.group_reg09.Controls.Add(Me.cmd_reg_09_read)
        Me.group_reg09.Controls.Add(Me.reg09_4_to_2)
        Me.group_reg09.Controls.Add(Me.reg09_9_to_7)
        Me.group_reg09.Controls.Add(Me.Label5)
        Me.group_reg09.Controls.Add(Me.Label6)
        Me.group_reg09.Controls.Add(Me.reg09_13_to_10)
        Me.group_reg09.Controls.Add(Me.reg09_17_to_14)
        Me.group_reg09.Controls.Add(Me.Label3)
        Me.group_reg09.Controls.Add(Me.Label4)
        Me.group_reg09.Controls.Add(Me.reg09_20_to_18)
        Me.group_reg09.Controls.Add(Me.Label2)
        Me.group_reg09.Controls.Add(Me.Label1)
        Me.group_reg09.Controls.Add(Me.reg09_23_to_21)
        Me.group_reg09.Location = New System.Drawing.Point(652, 390)
        Me.group_reg09.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg09.Name = "group_reg09"
        Me.group_reg09.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg09.Size = New System.Drawing.Size(313, 218)
        Me.group_reg09.TabIndex = 5
        Me.group_reg09.TabStop = False
        Me.group_reg09.Text = "Reg 09: Charge Pump Register"
        '
        'cmd_reg_09_write
        '
        Me.cmd_reg_09_write.Location = New System.Drawing.Point(252, 41)
        Me.cmd_reg_09_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_09_write.Name = "cmd_reg_09_write"
        Me.cmd_reg_09_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_09_write.TabIndex = 52
        Me.cmd_reg_09_write.Text = "Write"
        Me.cmd_reg_09_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_read
        '
        Me.cmd_reg_09_read.Location = New System.Drawing.Point(252, 5)
        Me.cmd_reg_09_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_09_read.Name = "cmd_reg_09_read"
        Me.cmd_reg_09_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_09_read.TabIndex = 51
        Me.cmd_reg_09_read.Text = "Read"
        Me.cmd_reg_09_read.UseVisualStyleBackColor = True
        '
        'reg09_4_to_2
        '
        Me.reg09_4_to_2.FormattingEnabled = True
        Me.reg09_4_to_2.Items.AddRange(New Object() {"000:  0", "001: 55uA", "010: 110uA", "011: 165uA", "100: 220uA", "101: 275uA", "110: 330uA", "111: 385uA"})
        Me.reg09_4_to_2.Location = New System.Drawing.Point(15, 23)
        Me.reg09_4_to_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_4_to_2.Name = "reg09_4_to_2"
        Me.reg09_4_to_2.Size = New System.Drawing.Size(113, 24)
        Me.reg09_4_to_2.TabIndex = 13
        '
        'reg09_9_to_7
        '
        Me.reg09_9_to_7.FormattingEnabled = True
        Me.reg09_9_to_7.Items.AddRange(New Object() {"000:  0", "001:  55uA", "010: 110uA", "011: 165uA", "100: 220uA", "101: 275uA", "110: 330uA", "111: 385uA"})
        Me.reg09_9_to_7.Location = New System.Drawing.Point(15, 57)
        Me.reg09_9_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_9_to_7.Name = "reg09_9_to_7"
        Me.reg09_9_to_7.Size = New System.Drawing.Size(113, 24)
        Me.reg09_9_to_7.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(139, 192)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Dn I  [23:21]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(139, 165)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Up I [20:18]"
        '
        'reg09_13_to_10
        '
        Me.reg09_13_to_10.FormattingEnabled = True
        Me.reg09_13_to_10.Items.AddRange(New Object() {"0: 0", "1: 7uA", "2: 14uA", "3: 21uA", "4: 28uA", "5: 35uA", "6: 42uA", "7: 49uA", "8: 56uA", "9: 63uA", "10: 70uA", "11: 77uA", "12: 84uA", "13: 91uA", "14: 98uA", "15: 105uA"})
        Me.reg09_13_to_10.Location = New System.Drawing.Point(13, 89)
        Me.reg09_13_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_13_to_10.Name = "reg09_13_to_10"
        Me.reg09_13_to_10.Size = New System.Drawing.Size(113, 24)
        Me.reg09_13_to_10.TabIndex = 9
        '
        'reg09_17_to_14
        '
        Me.reg09_17_to_14.FormattingEnabled = True
        Me.reg09_17_to_14.Items.AddRange(New Object() {"0: 0", "1: 7uA", "2: 14uA", "3: 21uA", "4: 28uA", "5: 35uA", "6: 42uA", "7: 49uA", "8: 56uA", "9: 63uA", "10: 70uA", "11: 77uA", "12: 84uA", "13: 91uA", "14: 98uA", "15: 105uA"})
        Me.reg09_17_to_14.Location = New System.Drawing.Point(12, 122)
        Me.reg09_17_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_17_to_14.Name = "reg09_17_to_14"
        Me.reg09_17_to_14.Size = New System.Drawing.Size(113, 24)
        Me.reg09_17_to_14.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(136, 132)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Dn Trim [17:14]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(136, 98)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Up Trim [13:10]"
        '
        'reg09_20_to_18
        '
        Me.reg09_20_to_18.FormattingEnabled = True
        Me.reg09_20_to_18.Items.AddRange(New Object() {"0:  0", "1:  0.5mA", "2:  1.0mA", "3:  1.5mA", "4:  2.0mA", "5:  2.0mA", "6:  2.0mA", "7:  2.0mA"})
        Me.reg09_20_to_18.Location = New System.Drawing.Point(12, 155)
        Me.reg09_20_to_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_20_to_18.Name = "reg09_20_to_18"
        Me.reg09_20_to_18.Size = New System.Drawing.Size(113, 24)
        Me.reg09_20_to_18.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(136, 55)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dn Leak [9:7]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(136, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Up Leak [4:2]"
        '
        'reg09_23_to_21
        '
        Me.reg09_23_to_21.FormattingEnabled = True
        Me.reg09_23_to_21.Items.AddRange(New Object() {"0:  0", "1:  0.5mA", "2:  1.0mA", "3:  1.5mA", "4:  2.0mA", "5:  2.0mA", "6:  2.0mA", "7:  2.0mA"})
        Me.reg09_23_to_21.Location = New System.Drawing.Point(12, 188)
        Me.reg09_23_to_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_23_to_21.Name = "reg09_23_to_21"
        Me.reg09_23_to_21.Size = New System.Drawing.Size(113, 24)
        Me.reg09_23_to_21.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.reg11_9)
        Me.GroupBox1.Controls.Add(Me.reg11_8)
        Me.GroupBox1.Controls.Add(Me.reg11_7)
        Me.GroupBox1.Controls.Add(Me.reg11_4)
        Me.GroupBox1.Controls.Add(Me.reg11_3)
        Me.GroupBox1.Controls.Add(Me.cmd_reg_11_write)
        Me.GroupBox1.Controls.Add(Me.cmd_reg_11_read)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.reg11_2_to_0)
        Me.GroupBox1.Controls.Add(Me.reg11_6)
        Me.GroupBox1.Controls.Add(Me.reg11_5)
        Me.GroupBox1.Location = New System.Drawing.Point(979, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(315, 374)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reg 0B: PFD Register"
        '
        'reg11_9
        '
        Me.reg11_9.AutoSize = True
        Me.reg11_9.Location = New System.Drawing.Point(11, 254)
        Me.reg11_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_9.Name = "reg11_9"
        Me.reg11_9.Size = New System.Drawing.Size(137, 21)
        Me.reg11_9.TabIndex = 57
        Me.reg11_9.Text = "9: PFD Automute"
        Me.reg11_9.UseVisualStyleBackColor = True
        '
        'reg11_8
        '
        Me.reg11_8.AutoSize = True
        Me.reg11_8.Location = New System.Drawing.Point(11, 226)
        Me.reg11_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_8.Name = "reg11_8"
        Me.reg11_8.Size = New System.Drawing.Size(135, 21)
        Me.reg11_8.TabIndex = 56
        Me.reg11_8.Text = "8: PFD Force Dn"
        Me.reg11_8.UseVisualStyleBackColor = True
        '
        'reg11_7
        '
        Me.reg11_7.AutoSize = True
        Me.reg11_7.Location = New System.Drawing.Point(11, 201)
        Me.reg11_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_7.Name = "reg11_7"
        Me.reg11_7.Size = New System.Drawing.Size(133, 21)
        Me.reg11_7.TabIndex = 55
        Me.reg11_7.Text = "7: PFD Force up"
        Me.reg11_7.UseVisualStyleBackColor = True
        '
        'reg11_4
        '
        Me.reg11_4.AutoSize = True
        Me.reg11_4.Location = New System.Drawing.Point(11, 118)
        Me.reg11_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_4.Name = "reg11_4"
        Me.reg11_4.Size = New System.Drawing.Size(86, 21)
        Me.reg11_4.TabIndex = 54
        Me.reg11_4.Text = "4: UP En"
        Me.reg11_4.UseVisualStyleBackColor = True
        '
        'reg11_3
        '
        Me.reg11_3.AutoSize = True
        Me.reg11_3.Location = New System.Drawing.Point(11, 90)
        Me.reg11_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_3.Name = "reg11_3"
        Me.reg11_3.Size = New System.Drawing.Size(124, 21)
        Me.reg11_3.TabIndex = 53
        Me.reg11_3.Text = "3: Phase Swap"
        Me.reg11_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_write
        '
        Me.cmd_reg_11_write.Location = New System.Drawing.Point(235, 338)
        Me.cmd_reg_11_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_11_write.Name = "cmd_reg_11_write"
        Me.cmd_reg_11_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_11_write.TabIndex = 52
        Me.cmd_reg_11_write.Text = "Write"
        Me.cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        Me.cmd_reg_11_read.Location = New System.Drawing.Point(235, 303)
        Me.cmd_reg_11_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_11_read.Name = "cmd_reg_11_read"
        Me.cmd_reg_11_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_11_read.TabIndex = 51
        Me.cmd_reg_11_read.Text = "Read"
        Me.cmd_reg_11_read.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(107, 48)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 17)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Delay Sel"
        '
        'reg11_2_to_0
        '
        Me.reg11_2_to_0.FormattingEnabled = True
        Me.reg11_2_to_0.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.reg11_2_to_0.Location = New System.Drawing.Point(9, 42)
        Me.reg11_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_2_to_0.Name = "reg11_2_to_0"
        Me.reg11_2_to_0.Size = New System.Drawing.Size(88, 24)
        Me.reg11_2_to_0.TabIndex = 49
        '
        'reg11_6
        '
        Me.reg11_6.AutoSize = True
        Me.reg11_6.Location = New System.Drawing.Point(11, 174)
        Me.reg11_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_6.Name = "reg11_6"
        Me.reg11_6.Size = New System.Drawing.Size(112, 21)
        Me.reg11_6.TabIndex = 48
        Me.reg11_6.Text = "6: LD Out En"
        Me.reg11_6.UseVisualStyleBackColor = True
        '
        'reg11_5
        '
        Me.reg11_5.AutoSize = True
        Me.reg11_5.Location = New System.Drawing.Point(11, 146)
        Me.reg11_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_5.Name = "reg11_5"
        Me.reg11_5.Size = New System.Drawing.Size(87, 21)
        Me.reg11_5.TabIndex = 47
        Me.reg11_5.Text = "5: DN En"
        Me.reg11_5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.reg06_23_to_20)
        Me.GroupBox5.Controls.Add(Me.reg06_19)
        Me.GroupBox5.Controls.Add(Me.reg06_18)
        Me.GroupBox5.Controls.Add(Me.reg06_17)
        Me.GroupBox5.Controls.Add(Me.reg06_16)
        Me.GroupBox5.Controls.Add(Me.reg06_15)
        Me.GroupBox5.Controls.Add(Me.reg06_14)
        Me.GroupBox5.Controls.Add(Me.reg06_13)
        Me.GroupBox5.Controls.Add(Me.reg06_12)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_write)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_read)
        Me.GroupBox5.Controls.Add(Me.reg06_7_to_4)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.reg06_3_to_0)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.reg06_9_to_8)
        Me.GroupBox5.Controls.Add(Me.reg06_11)
        Me.GroupBox5.Controls.Add(Me.reg06_10)
        Me.GroupBox5.Location = New System.Drawing.Point(332, 180)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(312, 401)
        Me.GroupBox5.TabIndex = 66
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Reg 06: SD CFG Register"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(84, 374)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 17)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "CSP Mag [ 23:20]h"
        '
        'reg06_23_to_20
        '
        Me.reg06_23_to_20.Location = New System.Drawing.Point(8, 366)
        Me.reg06_23_to_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_23_to_20.Name = "reg06_23_to_20"
        Me.reg06_23_to_20.Size = New System.Drawing.Size(67, 22)
        Me.reg06_23_to_20.TabIndex = 78
        '
        'reg06_19
        '
        Me.reg06_19.AutoSize = True
        Me.reg06_19.Location = New System.Drawing.Point(8, 337)
        Me.reg06_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_19.Name = "reg06_19"
        Me.reg06_19.Size = New System.Drawing.Size(90, 21)
        Me.reg06_19.TabIndex = 77
        Me.reg06_19.Text = "19: spare"
        Me.reg06_19.UseVisualStyleBackColor = True
        '
        'reg06_18
        '
        Me.reg06_18.AutoSize = True
        Me.reg06_18.Location = New System.Drawing.Point(8, 310)
        Me.reg06_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_18.Name = "reg06_18"
        Me.reg06_18.Size = New System.Drawing.Size(110, 21)
        Me.reg06_18.TabIndex = 76
        Me.reg06_18.Text = "18: invert clk"
        Me.reg06_18.UseVisualStyleBackColor = True
        '
        'reg06_17
        '
        Me.reg06_17.AutoSize = True
        Me.reg06_17.Location = New System.Drawing.Point(8, 282)
        Me.reg06_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_17.Name = "reg06_17"
        Me.reg06_17.Size = New System.Drawing.Size(175, 21)
        Me.reg06_17.TabIndex = 75
        Me.reg06_17.Text = "17: use refclk not divck"
        Me.reg06_17.UseVisualStyleBackColor = True
        '
        'reg06_16
        '
        Me.reg06_16.AutoSize = True
        Me.reg06_16.Location = New System.Drawing.Point(8, 257)
        Me.reg06_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_16.Name = "reg06_16"
        Me.reg06_16.Size = New System.Drawing.Size(117, 21)
        Me.reg06_16.TabIndex = 74
        Me.reg06_16.Text = "16: clr overflw"
        Me.reg06_16.UseVisualStyleBackColor = True
        '
        'reg06_15
        '
        Me.reg06_15.AutoSize = True
        Me.reg06_15.Location = New System.Drawing.Point(8, 229)
        Me.reg06_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_15.Name = "reg06_15"
        Me.reg06_15.Size = New System.Drawing.Size(92, 21)
        Me.reg06_15.TabIndex = 73
        Me.reg06_15.Text = "15: fsk en"
        Me.reg06_15.UseVisualStyleBackColor = True
        '
        'reg06_14
        '
        Me.reg06_14.AutoSize = True
        Me.reg06_14.Location = New System.Drawing.Point(8, 201)
        Me.reg06_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_14.Name = "reg06_14"
        Me.reg06_14.Size = New System.Drawing.Size(127, 21)
        Me.reg06_14.TabIndex = 72
        Me.reg06_14.Text = "14: Reserved 0"
        Me.reg06_14.UseVisualStyleBackColor = True
        '
        'reg06_13
        '
        Me.reg06_13.AutoSize = True
        Me.reg06_13.Location = New System.Drawing.Point(8, 178)
        Me.reg06_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_13.Name = "reg06_13"
        Me.reg06_13.Size = New System.Drawing.Size(133, 21)
        Me.reg06_13.TabIndex = 71
        Me.reg06_13.Text = "13: autoseed en"
        Me.reg06_13.UseVisualStyleBackColor = True
        '
        'reg06_12
        '
        Me.reg06_12.AutoSize = True
        Me.reg06_12.Location = New System.Drawing.Point(8, 156)
        Me.reg06_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_12.Name = "reg06_12"
        Me.reg06_12.Size = New System.Drawing.Size(118, 21)
        Me.reg06_12.TabIndex = 70
        Me.reg06_12.Text = "12: bypass sd"
        Me.reg06_12.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_write
        '
        Me.cmd_reg_06_write.Location = New System.Drawing.Point(248, 321)
        Me.cmd_reg_06_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_06_write.Name = "cmd_reg_06_write"
        Me.cmd_reg_06_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_06_write.TabIndex = 69
        Me.cmd_reg_06_write.Text = "Write"
        Me.cmd_reg_06_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_read
        '
        Me.cmd_reg_06_read.Location = New System.Drawing.Point(248, 282)
        Me.cmd_reg_06_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_06_read.Name = "cmd_reg_06_read"
        Me.cmd_reg_06_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_06_read.TabIndex = 68
        Me.cmd_reg_06_read.Text = "Read"
        Me.cmd_reg_06_read.UseVisualStyleBackColor = True
        '
        'reg06_7_to_4
        '
        Me.reg06_7_to_4.Location = New System.Drawing.Point(8, 49)
        Me.reg06_7_to_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_7_to_4.Name = "reg06_7_to_4"
        Me.reg06_7_to_4.Size = New System.Drawing.Size(92, 22)
        Me.reg06_7_to_4.TabIndex = 65
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(111, 53)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(144, 17)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "DSM Min Value [7:4]h"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(111, 30)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(147, 17)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "DSM Max Value [3:0]h"
        '
        'reg06_3_to_0
        '
        Me.reg06_3_to_0.Location = New System.Drawing.Point(8, 18)
        Me.reg06_3_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_3_to_0.Name = "reg06_3_to_0"
        Me.reg06_3_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg06_3_to_0.TabIndex = 62
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(111, 84)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 17)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "DSM Type [9:8]"
        '
        'reg06_9_to_8
        '
        Me.reg06_9_to_8.FormattingEnabled = True
        Me.reg06_9_to_8.Items.AddRange(New Object() {"00: invalid", "01: 2nd order fb", "10: 3rd order fb", "11: 3rd order ff"})
        Me.reg06_9_to_8.Location = New System.Drawing.Point(8, 79)
        Me.reg06_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_9_to_8.Name = "reg06_9_to_8"
        Me.reg06_9_to_8.Size = New System.Drawing.Size(93, 24)
        Me.reg06_9_to_8.TabIndex = 30
        '
        'reg06_11
        '
        Me.reg06_11.AutoSize = True
        Me.reg06_11.Location = New System.Drawing.Point(8, 133)
        Me.reg06_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_11.Name = "reg06_11"
        Me.reg06_11.Size = New System.Drawing.Size(154, 21)
        Me.reg06_11.TabIndex = 28
        Me.reg06_11.Text = "11: frac buffers rstb"
        Me.reg06_11.UseVisualStyleBackColor = True
        '
        'reg06_10
        '
        Me.reg06_10.AutoSize = True
        Me.reg06_10.Location = New System.Drawing.Point(8, 111)
        Me.reg06_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_10.Name = "reg06_10"
        Me.reg06_10.Size = New System.Drawing.Size(110, 21)
        Me.reg06_10.TabIndex = 27
        Me.reg06_10.Text = "10: frac_rstb"
        Me.reg06_10.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_write)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_read)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 656)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(317, 178)
        Me.GroupBox6.TabIndex = 67
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Reg 04: Frequency Register Fractional Part"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0frac)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_hextofrac)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_fractohex)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 22)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(203, 149)
        Me.GroupBox7.TabIndex = 70
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Calculator"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(160, 121)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 17)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "frac"
        '
        'reg04_23_to_0frac
        '
        Me.reg04_23_to_0frac.Location = New System.Drawing.Point(5, 122)
        Me.reg04_23_to_0frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg04_23_to_0frac.Name = "reg04_23_to_0frac"
        Me.reg04_23_to_0frac.Size = New System.Drawing.Size(148, 22)
        Me.reg04_23_to_0frac.TabIndex = 75
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(161, 22)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 17)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "hex"
        '
        'reg04_23_to_0
        '
        Me.reg04_23_to_0.Location = New System.Drawing.Point(5, 20)
        Me.reg04_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg04_23_to_0.Name = "reg04_23_to_0"
        Me.reg04_23_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg04_23_to_0.TabIndex = 73
        '
        'cmd_reg_04_hextofrac
        '
        Me.cmd_reg_04_hextofrac.Location = New System.Drawing.Point(5, 86)
        Me.cmd_reg_04_hextofrac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_hextofrac.Name = "cmd_reg_04_hextofrac"
        Me.cmd_reg_04_hextofrac.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_04_hextofrac.TabIndex = 72
        Me.cmd_reg_04_hextofrac.Text = "To Frac"
        Me.cmd_reg_04_hextofrac.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_fractohex
        '
        Me.cmd_reg_04_fractohex.Location = New System.Drawing.Point(5, 50)
        Me.cmd_reg_04_fractohex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_fractohex.Name = "cmd_reg_04_fractohex"
        Me.cmd_reg_04_fractohex.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_04_fractohex.TabIndex = 71
        Me.cmd_reg_04_fractohex.Text = "To Hex"
        Me.cmd_reg_04_fractohex.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_write
        '
        Me.cmd_reg_04_write.Location = New System.Drawing.Point(252, 96)
        Me.cmd_reg_04_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_write.Name = "cmd_reg_04_write"
        Me.cmd_reg_04_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_04_write.TabIndex = 69
        Me.cmd_reg_04_write.Text = "Write"
        Me.cmd_reg_04_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_read
        '
        Me.cmd_reg_04_read.Location = New System.Drawing.Point(252, 62)
        Me.cmd_reg_04_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_read.Name = "cmd_reg_04_read"
        Me.cmd_reg_04_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_04_read.TabIndex = 68
        Me.cmd_reg_04_read.Text = "Read"
        Me.cmd_reg_04_read.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.reg03_15_to_0)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_write)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_read)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 567)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(317, 81)
        Me.GroupBox8.TabIndex = 71
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Reg 03: Frequency Register  Integer Part"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(213, 53)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 17)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "dec"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 52)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 17)
        Me.Label13.TabIndex = 77
        Me.Label13.Text = "N(int) ="
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(59, 27)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 17)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "intg [15:0]d"
        '
        'reg03_15_to_0
        '
        Me.reg03_15_to_0.Location = New System.Drawing.Point(63, 48)
        Me.reg03_15_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg03_15_to_0.Name = "reg03_15_to_0"
        Me.reg03_15_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg03_15_to_0.TabIndex = 74
        '
        'cmd_reg_03_write
        '
        Me.cmd_reg_03_write.Location = New System.Drawing.Point(255, 46)
        Me.cmd_reg_03_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_write.Name = "cmd_reg_03_write"
        Me.cmd_reg_03_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_write.TabIndex = 69
        Me.cmd_reg_03_write.Text = "Write"
        Me.cmd_reg_03_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_03_read
        '
        Me.cmd_reg_03_read.Location = New System.Drawing.Point(255, 15)
        Me.cmd_reg_03_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_read.Name = "cmd_reg_03_read"
        Me.cmd_reg_03_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_read.TabIndex = 68
        Me.cmd_reg_03_read.Text = "Read"
        Me.cmd_reg_03_read.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.reg02_13_to_0)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_write)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_read)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 455)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(315, 105)
        Me.GroupBox9.TabIndex = 72
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Reg 02:Reference Divider"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 26)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(151, 17)
        Me.Label26.TabIndex = 75
        Me.Label26.Text = "ref divider ratio [13:0]d"
        '
        'reg02_13_to_0
        '
        Me.reg02_13_to_0.Location = New System.Drawing.Point(19, 46)
        Me.reg02_13_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg02_13_to_0.Name = "reg02_13_to_0"
        Me.reg02_13_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg02_13_to_0.TabIndex = 74
        '
        'cmd_reg_02_write
        '
        Me.cmd_reg_02_write.Location = New System.Drawing.Point(252, 50)
        Me.cmd_reg_02_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_write.Name = "cmd_reg_02_write"
        Me.cmd_reg_02_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_write.TabIndex = 69
        Me.cmd_reg_02_write.Text = "Write"
        Me.cmd_reg_02_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_02_read
        '
        Me.cmd_reg_02_read.Location = New System.Drawing.Point(252, 15)
        Me.cmd_reg_02_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_read.Name = "cmd_reg_02_read"
        Me.cmd_reg_02_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_read.TabIndex = 68
        Me.cmd_reg_02_read.Text = "Read"
        Me.cmd_reg_02_read.UseVisualStyleBackColor = True
        '
        'cmd_read_all
        '
        Me.cmd_read_all.Location = New System.Drawing.Point(979, 571)
        Me.cmd_read_all.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.Size = New System.Drawing.Size(307, 41)
        Me.cmd_read_all.TabIndex = 77
        Me.cmd_read_all.Text = "Read All"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'reg00_0
        '
        Me.reg00_0.AutoSize = True
        Me.reg00_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg00_0.Location = New System.Drawing.Point(19, 23)
        Me.reg00_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg00_0.Name = "reg00_0"
        Me.reg00_0.Size = New System.Drawing.Size(190, 21)
        Me.reg00_0.TabIndex = 91
        Me.reg00_0.Text = "00: Reset Srobe Register"
        Me.reg00_0.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.reg00_0)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_00_write)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 95)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(317, 57)
        Me.GroupBox2.TabIndex = 87
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reg 00: Strobe Register"
        '
        'cmd_reg_00_write
        '
        Me.cmd_reg_00_write.Location = New System.Drawing.Point(255, 18)
        Me.cmd_reg_00_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_00_write.Name = "cmd_reg_00_write"
        Me.cmd_reg_00_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_00_write.TabIndex = 88
        Me.cmd_reg_00_write.Text = "Write"
        Me.cmd_reg_00_write.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.reg05_23_to_0frac)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_05_hextofrac)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_05_fractohex)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.reg05_23_to_0)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_05_write)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_05_read)
        Me.GroupBox3.Location = New System.Drawing.Point(332, 4)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(312, 169)
        Me.GroupBox3.TabIndex = 88
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reg 05: SD Seed Register"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(168, 138)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 17)
        Me.Label16.TabIndex = 79
        Me.Label16.Text = "seed {23:0}"
        '
        'reg05_23_to_0frac
        '
        Me.reg05_23_to_0frac.Location = New System.Drawing.Point(13, 134)
        Me.reg05_23_to_0frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_23_to_0frac.Name = "reg05_23_to_0frac"
        Me.reg05_23_to_0frac.Size = New System.Drawing.Size(148, 22)
        Me.reg05_23_to_0frac.TabIndex = 78
        '
        'cmd_reg_05_hextofrac
        '
        Me.cmd_reg_05_hextofrac.Location = New System.Drawing.Point(13, 98)
        Me.cmd_reg_05_hextofrac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_hextofrac.Name = "cmd_reg_05_hextofrac"
        Me.cmd_reg_05_hextofrac.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_05_hextofrac.TabIndex = 77
        Me.cmd_reg_05_hextofrac.Text = "To Frac"
        Me.cmd_reg_05_hextofrac.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_fractohex
        '
        Me.cmd_reg_05_fractohex.Location = New System.Drawing.Point(13, 63)
        Me.cmd_reg_05_fractohex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_fractohex.Name = "cmd_reg_05_fractohex"
        Me.cmd_reg_05_fractohex.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_05_fractohex.TabIndex = 76
        Me.cmd_reg_05_fractohex.Text = "To Hex"
        Me.cmd_reg_05_fractohex.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(168, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 17)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "seed {23:0}h"
        '
        'reg05_23_to_0
        '
        Me.reg05_23_to_0.Location = New System.Drawing.Point(15, 25)
        Me.reg05_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_23_to_0.Name = "reg05_23_to_0"
        Me.reg05_23_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg05_23_to_0.TabIndex = 74
        '
        'cmd_reg_05_write
        '
        Me.cmd_reg_05_write.Location = New System.Drawing.Point(245, 98)
        Me.cmd_reg_05_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_write.Name = "cmd_reg_05_write"
        Me.cmd_reg_05_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_05_write.TabIndex = 69
        Me.cmd_reg_05_write.Text = "Write"
        Me.cmd_reg_05_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_read
        '
        Me.cmd_reg_05_read.Location = New System.Drawing.Point(245, 63)
        Me.cmd_reg_05_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_read.Name = "cmd_reg_05_read"
        Me.cmd_reg_05_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_05_read.TabIndex = 68
        Me.cmd_reg_05_read.Text = "Read"
        Me.cmd_reg_05_read.UseVisualStyleBackColor = True
        '
        'reg07_13
        '
        Me.reg07_13.AutoSize = True
        Me.reg07_13.Location = New System.Drawing.Point(8, 110)
        Me.reg07_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_13.Name = "reg07_13"
        Me.reg07_13.Size = New System.Drawing.Size(265, 21)
        Me.reg07_13.TabIndex = 191
        Me.reg07_13.Text = "13: Ring Osc/One- Shot Select(20ns)"
        Me.reg07_13.UseVisualStyleBackColor = True
        '
        'reg07_12
        '
        Me.reg07_12.AutoSize = True
        Me.reg07_12.Location = New System.Drawing.Point(8, 89)
        Me.reg07_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_12.Name = "reg07_12"
        Me.reg07_12.Size = New System.Drawing.Size(233, 21)
        Me.reg07_12.TabIndex = 190
        Me.reg07_12.Text = "12: Enable Asymmetric Up window"
        Me.reg07_12.UseCompatibleTextRendering = True
        Me.reg07_12.UseVisualStyleBackColor = True
        '
        'reg07_11
        '
        Me.reg07_11.AutoSize = True
        Me.reg07_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg07_11.Location = New System.Drawing.Point(8, 70)
        Me.reg07_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_11.Name = "reg07_11"
        Me.reg07_11.Size = New System.Drawing.Size(227, 21)
        Me.reg07_11.TabIndex = 189
        Me.reg07_11.Text = "11: Enable Asymmetric Window"
        Me.reg07_11.UseVisualStyleBackColor = True
        '
        'reg07_10
        '
        Me.reg07_10.AutoSize = True
        Me.reg07_10.Location = New System.Drawing.Point(8, 48)
        Me.reg07_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_10.Name = "reg07_10"
        Me.reg07_10.Size = New System.Drawing.Size(228, 21)
        Me.reg07_10.TabIndex = 188
        Me.reg07_10.Text = "10: Enable Internal Lock Detect"
        Me.reg07_10.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(112, 22)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(165, 17)
        Me.Label56.TabIndex = 186
        Me.Label56.Text = " lock detect window[9:0]h"
        '
        'reg07_9_to_0
        '
        Me.reg07_9_to_0.Location = New System.Drawing.Point(8, 22)
        Me.reg07_9_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_9_to_0.Name = "reg07_9_to_0"
        Me.reg07_9_to_0.Size = New System.Drawing.Size(95, 22)
        Me.reg07_9_to_0.TabIndex = 187
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_write)
        Me.GroupBox4.Controls.Add(Me.reg07_13)
        Me.GroupBox4.Controls.Add(Me.reg07_20)
        Me.GroupBox4.Controls.Add(Me.reg07_18_to_17)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.reg07_9_to_0)
        Me.GroupBox4.Controls.Add(Me.reg07_10)
        Me.GroupBox4.Controls.Add(Me.reg07_11)
        Me.GroupBox4.Controls.Add(Me.reg07_12)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_read)
        Me.GroupBox4.Controls.Add(Me.reg07_19)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.reg07_16_to_14)
        Me.GroupBox4.Location = New System.Drawing.Point(332, 588)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(312, 247)
        Me.GroupBox4.TabIndex = 185
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Reg 07: LKD/CSP Register"
        '
        'cmd_reg_07_write
        '
        Me.cmd_reg_07_write.Location = New System.Drawing.Point(248, 73)
        Me.cmd_reg_07_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_07_write.Name = "cmd_reg_07_write"
        Me.cmd_reg_07_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_07_write.TabIndex = 190
        Me.cmd_reg_07_write.Text = "Write"
        Me.cmd_reg_07_write.UseVisualStyleBackColor = True
        '
        'reg07_20
        '
        Me.reg07_20.AutoSize = True
        Me.reg07_20.Location = New System.Drawing.Point(8, 225)
        Me.reg07_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_20.Name = "reg07_20"
        Me.reg07_20.Size = New System.Drawing.Size(129, 21)
        Me.reg07_20.TabIndex = 189
        Me.reg07_20.Text = "20: CSP Enable"
        Me.reg07_20.UseVisualStyleBackColor = True
        '
        'reg07_18_to_17
        '
        Me.reg07_18_to_17.FormattingEnabled = True
        Me.reg07_18_to_17.Items.AddRange(New Object() {"00: Fastest", "01: Slower", "10: Slower", "11: Slowest"})
        Me.reg07_18_to_17.Location = New System.Drawing.Point(8, 164)
        Me.reg07_18_to_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_18_to_17.Name = "reg07_18_to_17"
        Me.reg07_18_to_17.Size = New System.Drawing.Size(72, 24)
        Me.reg07_18_to_17.TabIndex = 134
        Me.reg07_18_to_17.Text = "."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(84, 167)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(162, 17)
        Me.Label57.TabIndex = 133
        Me.Label57.Text = " Ring Osc Config [18:17]"
        '
        'cmd_reg_07_read
        '
        Me.cmd_reg_07_read.Location = New System.Drawing.Point(248, 37)
        Me.cmd_reg_07_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_07_read.Name = "cmd_reg_07_read"
        Me.cmd_reg_07_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_07_read.TabIndex = 68
        Me.cmd_reg_07_read.Text = "Read"
        Me.cmd_reg_07_read.UseVisualStyleBackColor = True
        '
        'reg07_19
        '
        Me.reg07_19.AutoSize = True
        Me.reg07_19.Location = New System.Drawing.Point(8, 197)
        Me.reg07_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_19.Name = "reg07_19"
        Me.reg07_19.Size = New System.Drawing.Size(257, 21)
        Me.reg07_19.TabIndex = 188
        Me.reg07_19.Text = "19:  Ring Osc Test Mode (1 Enable)"
        Me.reg07_19.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(89, 138)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(179, 17)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "One-Shot  Duration [16:14]"
        '
        'reg07_16_to_14
        '
        Me.reg07_16_to_14.FormattingEnabled = True
        Me.reg07_16_to_14.Items.AddRange(New Object() {"000: 1/2 cycle", "001: 1 cycle", "010: 2 cycles", "011: 4 cycles", "100: 8 cycle", "101: 16 cycles", "110: 32 cycles", "111: 64 cycles"})
        Me.reg07_16_to_14.Location = New System.Drawing.Point(8, 133)
        Me.reg07_16_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_16_to_14.Name = "reg07_16_to_14"
        Me.reg07_16_to_14.Size = New System.Drawing.Size(72, 24)
        Me.reg07_16_to_14.TabIndex = 187
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Controls.Add(Me.reg08_13)
        Me.GroupBox10.Controls.Add(Me.reg08_12)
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
        Me.GroupBox10.Location = New System.Drawing.Point(653, 5)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(312, 378)
        Me.GroupBox10.TabIndex = 192
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Reg 08: Analog Enable Register"
        '
        'reg08_13
        '
        Me.reg08_13.AutoSize = True
        Me.reg08_13.Location = New System.Drawing.Point(8, 350)
        Me.reg08_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_13.Name = "reg08_13"
        Me.reg08_13.Size = New System.Drawing.Size(224, 21)
        Me.reg08_13.TabIndex = 81
        Me.reg08_13.Text = "13: ref divider applied to digital"
        Me.reg08_13.UseVisualStyleBackColor = True
        '
        'reg08_12
        '
        Me.reg08_12.AutoSize = True
        Me.reg08_12.Location = New System.Drawing.Point(8, 321)
        Me.reg08_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_12.Name = "reg08_12"
        Me.reg08_12.Size = New System.Drawing.Size(213, 21)
        Me.reg08_12.TabIndex = 80
        Me.reg08_12.Text = "12: ref input applied to digital"
        Me.reg08_12.UseVisualStyleBackColor = True
        '
        'reg08_11
        '
        Me.reg08_11.AutoSize = True
        Me.reg08_11.Location = New System.Drawing.Point(8, 293)
        Me.reg08_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_11.Name = "reg08_11"
        Me.reg08_11.Size = New System.Drawing.Size(202, 21)
        Me.reg08_11.TabIndex = 79
        Me.reg08_11.Text = "11: ref divider force bypass"
        Me.reg08_11.UseVisualStyleBackColor = True
        '
        'reg08_10
        '
        Me.reg08_10.AutoSize = True
        Me.reg08_10.Location = New System.Drawing.Point(8, 273)
        Me.reg08_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_10.Name = "reg08_10"
        Me.reg08_10.Size = New System.Drawing.Size(203, 21)
        Me.reg08_10.TabIndex = 78
        Me.reg08_10.Text = "10: duty cycle mode enable"
        Me.reg08_10.UseVisualStyleBackColor = True
        '
        'reg08_9
        '
        Me.reg08_9.AutoSize = True
        Me.reg08_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg08_9.Location = New System.Drawing.Point(8, 245)
        Me.reg08_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_9.Name = "reg08_9"
        Me.reg08_9.Size = New System.Drawing.Size(189, 21)
        Me.reg08_9.TabIndex = 77
        Me.reg08_9.Text = "09: Mcntclk select enable"
        Me.reg08_9.UseVisualStyleBackColor = True
        '
        'reg08_8
        '
        Me.reg08_8.AutoSize = True
        Me.reg08_8.Location = New System.Drawing.Point(8, 217)
        Me.reg08_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_8.Name = "reg08_8"
        Me.reg08_8.Size = New System.Drawing.Size(149, 21)
        Me.reg08_8.TabIndex = 76
        Me.reg08_8.Text = "08: en VCO divider"
        Me.reg08_8.UseVisualStyleBackColor = True
        '
        'reg08_7
        '
        Me.reg08_7.AutoSize = True
        Me.reg08_7.Location = New System.Drawing.Point(8, 192)
        Me.reg08_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_7.Name = "reg08_7"
        Me.reg08_7.Size = New System.Drawing.Size(256, 21)
        Me.reg08_7.TabIndex = 75
        Me.reg08_7.Text = "07: VCO Divider Out clk to digital en"
        Me.reg08_7.UseVisualStyleBackColor = True
        '
        'reg08_6
        '
        Me.reg08_6.AutoSize = True
        Me.reg08_6.Location = New System.Drawing.Point(8, 164)
        Me.reg08_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_6.Name = "reg08_6"
        Me.reg08_6.Size = New System.Drawing.Size(182, 21)
        Me.reg08_6.TabIndex = 74
        Me.reg08_6.Text = "06:LD_SDO Pad enable"
        Me.reg08_6.UseVisualStyleBackColor = True
        '
        'reg08_5
        '
        Me.reg08_5.AutoSize = True
        Me.reg08_5.Location = New System.Drawing.Point(8, 138)
        Me.reg08_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_5.Name = "reg08_5"
        Me.reg08_5.Size = New System.Drawing.Size(156, 21)
        Me.reg08_5.TabIndex = 73
        Me.reg08_5.Text = "05: gpio pad enable"
        Me.reg08_5.UseVisualStyleBackColor = True
        '
        'reg08_4
        '
        Me.reg08_4.AutoSize = True
        Me.reg08_4.Location = New System.Drawing.Point(8, 116)
        Me.reg08_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_4.Name = "reg08_4"
        Me.reg08_4.Size = New System.Drawing.Size(226, 21)
        Me.reg08_4.TabIndex = 72
        Me.reg08_4.Text = "04: VCO Path RF buffer enable"
        Me.reg08_4.UseVisualStyleBackColor = True
        '
        'reg08_3
        '
        Me.reg08_3.AutoSize = True
        Me.reg08_3.Location = New System.Drawing.Point(8, 92)
        Me.reg08_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_3.Name = "reg08_3"
        Me.reg08_3.Size = New System.Drawing.Size(182, 21)
        Me.reg08_3.TabIndex = 71
        Me.reg08_3.Text = "03: ref path  buff enable"
        Me.reg08_3.UseVisualStyleBackColor = True
        '
        'reg08_2
        '
        Me.reg08_2.AutoSize = True
        Me.reg08_2.Location = New System.Drawing.Point(8, 69)
        Me.reg08_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_2.Name = "reg08_2"
        Me.reg08_2.Size = New System.Drawing.Size(117, 21)
        Me.reg08_2.TabIndex = 70
        Me.reg08_2.Text = "02:pfd enable"
        Me.reg08_2.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_write
        '
        Me.cmd_reg_08_write.Location = New System.Drawing.Point(251, 53)
        Me.cmd_reg_08_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_08_write.Name = "cmd_reg_08_write"
        Me.cmd_reg_08_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_08_write.TabIndex = 69
        Me.cmd_reg_08_write.Text = "Write"
        Me.cmd_reg_08_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_read
        '
        Me.cmd_reg_08_read.Location = New System.Drawing.Point(251, 17)
        Me.cmd_reg_08_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_08_read.Name = "cmd_reg_08_read"
        Me.cmd_reg_08_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_08_read.TabIndex = 68
        Me.cmd_reg_08_read.Text = "Read"
        Me.cmd_reg_08_read.UseVisualStyleBackColor = True
        '
        'reg08_1
        '
        Me.reg08_1.AutoSize = True
        Me.reg08_1.Location = New System.Drawing.Point(8, 47)
        Me.reg08_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_1.Name = "reg08_1"
        Me.reg08_1.Size = New System.Drawing.Size(119, 21)
        Me.reg08_1.TabIndex = 28
        Me.reg08_1.Text = "01: CP enable"
        Me.reg08_1.UseVisualStyleBackColor = True
        '
        'reg08_0
        '
        Me.reg08_0.AutoSize = True
        Me.reg08_0.Location = New System.Drawing.Point(8, 22)
        Me.reg08_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_0.Name = "reg08_0"
        Me.reg08_0.Size = New System.Drawing.Size(127, 21)
        Me.reg08_0.TabIndex = 27
        Me.reg08_0.Text = "00: bias enable"
        Me.reg08_0.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.reg10_1_to_0)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_write)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_read)
        Me.GroupBox12.Location = New System.Drawing.Point(653, 619)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(312, 78)
        Me.GroupBox12.TabIndex = 193
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Reg 0A: Analog CP OpAmp Register"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 21)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 17)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "CP opampbias select[1:0]"
        '
        'reg10_1_to_0
        '
        Me.reg10_1_to_0.Location = New System.Drawing.Point(8, 46)
        Me.reg10_1_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_1_to_0.Name = "reg10_1_to_0"
        Me.reg10_1_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg10_1_to_0.TabIndex = 74
        '
        'cmd_reg_10_write
        '
        Me.cmd_reg_10_write.Location = New System.Drawing.Point(251, 46)
        Me.cmd_reg_10_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_10_write.Name = "cmd_reg_10_write"
        Me.cmd_reg_10_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_10_write.TabIndex = 69
        Me.cmd_reg_10_write.Text = "Write"
        Me.cmd_reg_10_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_read
        '
        Me.cmd_reg_10_read.Location = New System.Drawing.Point(251, 10)
        Me.cmd_reg_10_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_10_read.Name = "cmd_reg_10_read"
        Me.cmd_reg_10_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_10_read.TabIndex = 68
        Me.cmd_reg_10_read.Text = "Read"
        Me.cmd_reg_10_read.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.reg12_9_to_0)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_12_read)
        Me.GroupBox13.Location = New System.Drawing.Point(976, 386)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(315, 103)
        Me.GroupBox13.TabIndex = 194
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Reg 0C: VCO SPI Register"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 33)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 17)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "vco data [9:0]h"
        '
        'reg12_9_to_0
        '
        Me.reg12_9_to_0.Location = New System.Drawing.Point(8, 55)
        Me.reg12_9_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg12_9_to_0.Name = "reg12_9_to_0"
        Me.reg12_9_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg12_9_to_0.TabIndex = 74
        '
        'cmd_reg_12_write
        '
        Me.cmd_reg_12_write.Location = New System.Drawing.Point(237, 68)
        Me.cmd_reg_12_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_write.Name = "cmd_reg_12_write"
        Me.cmd_reg_12_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_write.TabIndex = 69
        Me.cmd_reg_12_write.Text = "Write"
        Me.cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_12_read
        '
        Me.cmd_reg_12_read.Location = New System.Drawing.Point(237, 33)
        Me.cmd_reg_12_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_read.Name = "cmd_reg_12_read"
        Me.cmd_reg_12_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_read.TabIndex = 68
        Me.cmd_reg_12_read.Text = "Read"
        Me.cmd_reg_12_read.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox14.Controls.Add(Me.cmd_reg_13_write)
        Me.GroupBox14.Controls.Add(Me.cmd_reg_13_read)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.Label17)
        Me.GroupBox14.Controls.Add(Me.reg13_3_to_0)
        Me.GroupBox14.Controls.Add(Me.reg13_7)
        Me.GroupBox14.Controls.Add(Me.reg13_5_to_4)
        Me.GroupBox14.Location = New System.Drawing.Point(653, 719)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(632, 116)
        Me.GroupBox14.TabIndex = 195
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Reg 0D: GPO_SDI_RDIV Register"
        '
        'cmd_reg_13_write
        '
        Me.cmd_reg_13_write.Location = New System.Drawing.Point(557, 71)
        Me.cmd_reg_13_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_13_write.Name = "cmd_reg_13_write"
        Me.cmd_reg_13_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_13_write.TabIndex = 205
        Me.cmd_reg_13_write.Text = "Write"
        Me.cmd_reg_13_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_13_read
        '
        Me.cmd_reg_13_read.Location = New System.Drawing.Point(557, 34)
        Me.cmd_reg_13_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_13_read.Name = "cmd_reg_13_read"
        Me.cmd_reg_13_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_13_read.TabIndex = 204
        Me.cmd_reg_13_read.Text = "Read"
        Me.cmd_reg_13_read.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(420, 20)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 15)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "GPO Select [3:0]"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(139, 54)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(266, 17)
        Me.Label17.TabIndex = 201
        Me.Label17.Text = "GPO Write Data when GPO_Sel = 0 [5:4]"
        '
        'reg13_3_to_0
        '
        Me.reg13_3_to_0.FormattingEnabled = True
        Me.reg13_3_to_0.Items.AddRange(New Object() {"0000: clk_vcodiv & clk_refdiv", "0001: pfd_up & pfd_dn", "0010: ferOutDg & refDivOutDg", "0011: seed_stb_sypulse_test & frac_stb_sypulse_test", "0100: intg_inbuff_enable_test & clk_sd", "0101: oneshot_trigg_test & oneshot_pulse_test", "0110: ""0"" & ringosc_test", "0111: csp_corr_add & csp_corr_sub", "1000: pfd_sat_refdiv & pfd_sat_vcodiv", "1001: (cs_corr_add or csp_corr_sub) & pfd_sat_rstb", "1010: gpo_test", "1011:", "1100:", "1101:", "1110:", "1111:"})
        Me.reg13_3_to_0.Location = New System.Drawing.Point(16, 17)
        Me.reg13_3_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_3_to_0.Name = "reg13_3_to_0"
        Me.reg13_3_to_0.Size = New System.Drawing.Size(391, 24)
        Me.reg13_3_to_0.TabIndex = 202
        '
        'reg13_7
        '
        Me.reg13_7.AutoSize = True
        Me.reg13_7.Location = New System.Drawing.Point(16, 80)
        Me.reg13_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_7.Name = "reg13_7"
        Me.reg13_7.Size = New System.Drawing.Size(380, 21)
        Me.reg13_7.TabIndex = 200
        Me.reg13_7.Text = "07: Enable Auto Output of vcospi_vco_data to LD_SDO"
        Me.reg13_7.UseVisualStyleBackColor = True
        '
        'reg13_5_to_4
        '
        Me.reg13_5_to_4.FormattingEnabled = True
        Me.reg13_5_to_4.Items.AddRange(New Object() {"000", "001", "010", "011", "100", "101", "110", "111"})
        Me.reg13_5_to_4.Location = New System.Drawing.Point(16, 50)
        Me.reg13_5_to_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_5_to_4.Name = "reg13_5_to_4"
        Me.reg13_5_to_4.Size = New System.Drawing.Size(113, 24)
        Me.reg13_5_to_4.TabIndex = 197
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox16.Controls.Add(Me.reg15_0)
        Me.GroupBox16.Controls.Add(Me.cmd_reg_15_read)
        Me.GroupBox16.Location = New System.Drawing.Point(976, 496)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(317, 74)
        Me.GroupBox16.TabIndex = 197
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Reg 0F: LD State Register"
        '
        'reg15_0
        '
        Me.reg15_0.AutoSize = True
        Me.reg15_0.Location = New System.Drawing.Point(8, 23)
        Me.reg15_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_0.Name = "reg15_0"
        Me.reg15_0.Size = New System.Drawing.Size(100, 21)
        Me.reg15_0.TabIndex = 95
        Me.reg15_0.Text = "00: Locked"
        Me.reg15_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_read
        '
        Me.cmd_reg_15_read.Location = New System.Drawing.Point(235, 26)
        Me.cmd_reg_15_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_read.Name = "cmd_reg_15_read"
        Me.cmd_reg_15_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_15_read.TabIndex = 94
        Me.cmd_reg_15_read.Text = "Read"
        Me.cmd_reg_15_read.UseVisualStyleBackColor = True
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.Location = New System.Drawing.Point(979, 661)
        Me.cmd_open_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(307, 50)
        Me.cmd_open_Main.TabIndex = 199
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(311, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 198
        Me.PictureBox1.TabStop = False
        '
        'Button_Clear_Reg_History
        '
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(979, 615)
        Me.Button_Clear_Reg_History.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(307, 42)
        Me.Button_Clear_Reg_History.TabIndex = 200
        Me.Button_Clear_Reg_History.Text = "ClearRegister History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'DetailedSettings750
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 40)
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1323, 850)
        Me.Controls.Add(Me.Button_Clear_Reg_History)
        Me.Controls.Add(Me.cmd_open_Main)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_read_all)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.group_reg09)
        Me.Controls.Add(Me.group_reg01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "DetailedSettings750"
        Me.group_reg01.ResumeLayout(False)
        Me.group_reg01.PerformLayout()
        Me.group_reg09.ResumeLayout(False)
        Me.group_reg09.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
