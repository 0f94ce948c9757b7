Partial Class DetailSettings97318
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailSettings97318))
        Me.cmd_open_Main = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.reg06_17_to_16 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.group_reg01 = New System.Windows.Forms.GroupBox
        Me.cmd_reg_01_write = New System.Windows.Forms.Button
        Me.cmd_reg_01_read = New System.Windows.Forms.Button
        Me.reg01_23 = New System.Windows.Forms.CheckBox
        Me.reg01_22 = New System.Windows.Forms.CheckBox
        Me.reg01_21 = New System.Windows.Forms.CheckBox
        Me.reg01_20 = New System.Windows.Forms.CheckBox
        Me.reg01_19 = New System.Windows.Forms.CheckBox
        Me.reg01_18 = New System.Windows.Forms.CheckBox
        Me.reg01_17 = New System.Windows.Forms.CheckBox
        Me.reg01_16 = New System.Windows.Forms.CheckBox
        Me.reg01_15 = New System.Windows.Forms.CheckBox
        Me.reg01_14 = New System.Windows.Forms.CheckBox
        Me.reg01_13 = New System.Windows.Forms.CheckBox
        Me.reg01_12 = New System.Windows.Forms.CheckBox
        Me.reg01_11 = New System.Windows.Forms.CheckBox
        Me.reg01_10 = New System.Windows.Forms.CheckBox
        Me.reg01_9 = New System.Windows.Forms.CheckBox
        Me.reg01_8 = New System.Windows.Forms.CheckBox
        Me.reg01_0 = New System.Windows.Forms.CheckBox
        Me.reg01_1 = New System.Windows.Forms.CheckBox
        Me.reg01_7 = New System.Windows.Forms.CheckBox
        Me.reg01_6 = New System.Windows.Forms.CheckBox
        Me.reg01_5 = New System.Windows.Forms.CheckBox
        Me.reg01_4 = New System.Windows.Forms.CheckBox
        Me.reg01_3 = New System.Windows.Forms.CheckBox
        Me.reg01_2 = New System.Windows.Forms.CheckBox
        Me.reg06_21 = New System.Windows.Forms.CheckBox
        Me.reg06_20_to_19 = New System.Windows.Forms.ComboBox
        Me.reg09_6_to_0 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.reg06_15_to_14 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmd_reg_09_read = New System.Windows.Forms.Button
        Me.reg09_13_to_7 = New System.Windows.Forms.ComboBox
        Me.reg06_6_to_4 = New System.Windows.Forms.ComboBox
        Me.reg09_20_to_14 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.reg06_1_to_0 = New System.Windows.Forms.ComboBox
        Me.reg06_18 = New System.Windows.Forms.CheckBox
        Me.reg06_13 = New System.Windows.Forms.CheckBox
        Me.reg06_12 = New System.Windows.Forms.CheckBox
        Me.reg06_11 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_09_write = New System.Windows.Forms.Button
        Me.reg06_10 = New System.Windows.Forms.CheckBox
        Me.reg06_9 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_06_write = New System.Windows.Forms.Button
        Me.cmd_reg_06_read = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.reg09_21 = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.reg09_22 = New System.Windows.Forms.CheckBox
        Me.reg04_23_to_0frac = New System.Windows.Forms.MaskedTextBox
        Me.reg06_3_to_2 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.reg06_8 = New System.Windows.Forms.CheckBox
        Me.reg04_23_to_0 = New System.Windows.Forms.MaskedTextBox
        Me.cmd_reg_04_hextofrac = New System.Windows.Forms.Button
        Me.reg06_7 = New System.Windows.Forms.CheckBox
        Me.reg09_23 = New System.Windows.Forms.CheckBox
        Me.chkAutoLeakAdj = New System.Windows.Forms.CheckBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtVCOcycles = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.group_reg09 = New System.Windows.Forms.GroupBox
        Me.reg08_19 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.reg08_17_to_15 = New System.Windows.Forms.ComboBox
        Me.reg08_14_to_12 = New System.Windows.Forms.ComboBox
        Me.reg08_11 = New System.Windows.Forms.CheckBox
        Me.reg08_10 = New System.Windows.Forms.CheckBox
        Me.reg08_9 = New System.Windows.Forms.CheckBox
        Me.reg08_8 = New System.Windows.Forms.CheckBox
        Me.reg08_7 = New System.Windows.Forms.CheckBox
        Me.reg08_6 = New System.Windows.Forms.CheckBox
        Me.reg08_5 = New System.Windows.Forms.CheckBox
        Me.reg08_4 = New System.Windows.Forms.CheckBox
        Me.reg08_3 = New System.Windows.Forms.CheckBox
        Me.reg08_2 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_08_read = New System.Windows.Forms.Button
        Me.cmd_reg_08_write = New System.Windows.Forms.Button
        Me.reg08_1 = New System.Windows.Forms.CheckBox
        Me.reg08_0 = New System.Windows.Forms.CheckBox
        Me.reg12_13_to_0 = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmd_reg_12_write = New System.Windows.Forms.Button
        Me.cmd_reg_12_read = New System.Windows.Forms.Button
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.reg08_21 = New System.Windows.Forms.CheckBox
        Me.reg08_20 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_05_read = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.cmdVcoSpiGui = New System.Windows.Forms.Button
        Me.reg05_2_to_0 = New System.Windows.Forms.MaskedTextBox
        Me.reg05_6_to_3 = New System.Windows.Forms.MaskedTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.reg05_15_to_7 = New System.Windows.Forms.MaskedTextBox
        Me.cmd_reg_05_write = New System.Windows.Forms.Button
        Me.reg06_22 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.reg15_8 = New System.Windows.Forms.CheckBox
        Me.reg15_7 = New System.Windows.Forms.CheckBox
        Me.reg15_6 = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.reg15_5 = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.reg13_12_to_11 = New System.Windows.Forms.ComboBox
        Me.reg13_10 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_15_write = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.reg11_18_to_17 = New System.Windows.Forms.ComboBox
        Me.reg11_16_to_15 = New System.Windows.Forms.ComboBox
        Me.cmd_reg_15_read = New System.Windows.Forms.Button
        Me.cmd_reg_04_read = New System.Windows.Forms.Button
        Me.reg15_9 = New System.Windows.Forms.CheckBox
        Me.reg11_14_to_12 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.reg11_8_to_7 = New System.Windows.Forms.ComboBox
        Me.reg11_10 = New System.Windows.Forms.CheckBox
        Me.reg11_11 = New System.Windows.Forms.CheckBox
        Me.reg11_9 = New System.Windows.Forms.CheckBox
        Me.reg11_4 = New System.Windows.Forms.CheckBox
        Me.reg11_3 = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.reg14_1 = New System.Windows.Forms.CheckBox
        Me.reg14_0 = New System.Windows.Forms.CheckBox
        Me.reg14_7 = New System.Windows.Forms.CheckBox
        Me.reg14_6 = New System.Windows.Forms.CheckBox
        Me.reg14_5 = New System.Windows.Forms.CheckBox
        Me.reg14_4 = New System.Windows.Forms.CheckBox
        Me.reg14_3_to_2 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.reg14_14 = New System.Windows.Forms.CheckBox
        Me.reg14_13 = New System.Windows.Forms.CheckBox
        Me.reg14_12 = New System.Windows.Forms.CheckBox
        Me.reg14_11 = New System.Windows.Forms.CheckBox
        Me.reg14_10 = New System.Windows.Forms.CheckBox
        Me.reg14_9_to_8 = New System.Windows.Forms.ComboBox
        Me.reg14_3_to_2_label = New System.Windows.Forms.Label
        Me.cmd_reg_14_write = New System.Windows.Forms.Button
        Me.cmd_reg_14_read = New System.Windows.Forms.Button
        Me.cmd_reg_11_read = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.reg11_2_to_0 = New System.Windows.Forms.ComboBox
        Me.reg11_6 = New System.Windows.Forms.CheckBox
        Me.reg11_5 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_11_write = New System.Windows.Forms.Button
        Me.reg18_1 = New System.Windows.Forms.CheckBox
        Me.reg18_0 = New System.Windows.Forms.CheckBox
        Me.reg19_16 = New System.Windows.Forms.CheckBox
        Me.reg19_15_to_0 = New System.Windows.Forms.TextBox
        Me.reg11_21_to_20 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.reg20_2_to_0 = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.reg20_3 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmd_reg_18_read = New System.Windows.Forms.Button
        Me.reg15_4_to_0 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.reg00_0 = New System.Windows.Forms.CheckBox
        Me.cmd_reg_00_write = New System.Windows.Forms.Button
        Me.cmd_read_all = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox
        Me.cmd_reg_02_write = New System.Windows.Forms.Button
        Me.cmd_reg_02_read = New System.Windows.Forms.Button
        Me.reg07_2_to_0 = New System.Windows.Forms.ComboBox
        Me.cmd_reg_07_write = New System.Windows.Forms.Button
        Me.reg07_6 = New System.Windows.Forms.CheckBox
        Me.reg07_13 = New System.Windows.Forms.CheckBox
        Me.reg07_11_to_10 = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.reg07_3 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.reg03_18_to_0 = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cmd_reg_04_fractohex = New System.Windows.Forms.Button
        Me.cmd_reg_04_write = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmd_reg_03_read = New System.Windows.Forms.Button
        Me.cmd_reg_03_write = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.reg07_5 = New System.Windows.Forms.CheckBox
        Me.reg07_4 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.cmd_reg_07_read = New System.Windows.Forms.Button
        Me.reg07_12 = New System.Windows.Forms.CheckBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.reg07_9_to_7 = New System.Windows.Forms.ComboBox
        Me.cmd_efrom_gui = New System.Windows.Forms.Button
        Me.group_reg01.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.group_reg09.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_open_Main.Location = New System.Drawing.Point(983, 801)
        Me.cmd_open_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(313, 49)
        Me.cmd_open_Main.TabIndex = 238
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(121, 270)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(179, 17)
        Me.Label23.TabIndex = 88
        Me.Label23.Text = "Dropped LSBs in 3ff[17:16]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(136, 55)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "UP I x20uA[13:7]"
        '
        'reg06_17_to_16
        '
        Me.reg06_17_to_16.FormattingEnabled = True
        Me.reg06_17_to_16.Items.AddRange(New Object() {"00: no drops", "01: drop 8", "10: drop 16", "11: drop 16"})
        Me.reg06_17_to_16.Location = New System.Drawing.Point(7, 268)
        Me.reg06_17_to_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_17_to_16.Name = "reg06_17_to_16"
        Me.reg06_17_to_16.Size = New System.Drawing.Size(105, 24)
        Me.reg06_17_to_16.TabIndex = 87
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(136, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "DN I x20uA[6:0]"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(121, 320)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 17)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "RDiv BIST cycles [20:19]"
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
        Me.group_reg01.Location = New System.Drawing.Point(16, 178)
        Me.group_reg01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Size = New System.Drawing.Size(315, 289)
        Me.group_reg01.TabIndex = 223
        Me.group_reg01.TabStop = False
        Me.group_reg01.Text = "Register 01h: Enables"
        '
        'cmd_reg_01_write
        '
        Me.cmd_reg_01_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_01_write.Location = New System.Drawing.Point(244, 50)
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
        Me.cmd_reg_01_read.Location = New System.Drawing.Point(244, 15)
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
        'reg01_9
        '
        Me.reg01_9.AutoSize = True
        Me.reg01_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_9.Location = New System.Drawing.Point(19, 261)
        Me.reg01_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_9.Name = "reg01_9"
        Me.reg01_9.Size = New System.Drawing.Size(115, 21)
        Me.reg01_9.TabIndex = 34
        Me.reg01_9.Text = "09: Reserved"
        Me.reg01_9.UseVisualStyleBackColor = True
        '
        'reg01_8
        '
        Me.reg01_8.AutoSize = True
        Me.reg01_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_8.Location = New System.Drawing.Point(19, 233)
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
        Me.reg01_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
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
        Me.reg01_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_7.Location = New System.Drawing.Point(19, 204)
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
        Me.reg01_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_6.Location = New System.Drawing.Point(19, 176)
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
        Me.reg01_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_5.Location = New System.Drawing.Point(19, 150)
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
        Me.reg01_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_4.Location = New System.Drawing.Point(19, 122)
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
        Me.reg01_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_3.Location = New System.Drawing.Point(19, 94)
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
        Me.reg01_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_2.Location = New System.Drawing.Point(19, 66)
        Me.reg01_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.Size = New System.Drawing.Size(135, 21)
        Me.reg01_2.TabIndex = 25
        Me.reg01_2.Text = "02: keep bias on"
        Me.reg01_2.UseVisualStyleBackColor = True
        '
        'reg06_21
        '
        Me.reg06_21.AutoSize = True
        Me.reg06_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_21.Location = New System.Drawing.Point(8, 350)
        Me.reg06_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_21.Name = "reg06_21"
        Me.reg06_21.Size = New System.Drawing.Size(146, 21)
        Me.reg06_21.TabIndex = 91
        Me.reg06_21.Text = "21: AutoClk Config"
        Me.reg06_21.UseVisualStyleBackColor = True
        '
        'reg06_20_to_19
        '
        Me.reg06_20_to_19.FormattingEnabled = True
        Me.reg06_20_to_19.Items.AddRange(New Object() {"00: 1023", "01: 2047", "10: 3071", "11: 4095"})
        Me.reg06_20_to_19.Location = New System.Drawing.Point(8, 316)
        Me.reg06_20_to_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_20_to_19.Name = "reg06_20_to_19"
        Me.reg06_20_to_19.Size = New System.Drawing.Size(105, 24)
        Me.reg06_20_to_19.TabIndex = 89
        '
        'reg09_6_to_0
        '
        Me.reg09_6_to_0.FormattingEnabled = True
        Me.reg09_6_to_0.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        Me.reg09_6_to_0.Location = New System.Drawing.Point(12, 23)
        Me.reg09_6_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_6_to_0.Name = "reg09_6_to_0"
        Me.reg09_6_to_0.Size = New System.Drawing.Size(113, 24)
        Me.reg09_6_to_0.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(136, 80)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Leak Mag x5uA [20:14]"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(121, 245)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 17)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "Clk SD Dly (to buf)[15:14]"
        '
        'reg06_15_to_14
        '
        Me.reg06_15_to_14.FormattingEnabled = True
        Me.reg06_15_to_14.Items.AddRange(New Object() {"00: None", "01: ~2ns", "10: ~3ns", "11: ~4ns"})
        Me.reg06_15_to_14.Location = New System.Drawing.Point(7, 240)
        Me.reg06_15_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_15_to_14.Name = "reg06_15_to_14"
        Me.reg06_15_to_14.Size = New System.Drawing.Size(105, 24)
        Me.reg06_15_to_14.TabIndex = 85
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(141, 74)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 17)
        Me.Label16.TabIndex = 84
        Me.Label16.Text = "DSM ClkWidth Adj [6:4]"
        '
        'cmd_reg_09_read
        '
        Me.cmd_reg_09_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_09_read.Location = New System.Drawing.Point(251, 16)
        Me.cmd_reg_09_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_09_read.Name = "cmd_reg_09_read"
        Me.cmd_reg_09_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_09_read.TabIndex = 51
        Me.cmd_reg_09_read.Text = "Read"
        Me.cmd_reg_09_read.UseVisualStyleBackColor = True
        '
        'reg09_13_to_7
        '
        Me.reg09_13_to_7.FormattingEnabled = True
        Me.reg09_13_to_7.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        Me.reg09_13_to_7.Location = New System.Drawing.Point(12, 49)
        Me.reg09_13_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_13_to_7.Name = "reg09_13_to_7"
        Me.reg09_13_to_7.Size = New System.Drawing.Size(113, 24)
        Me.reg09_13_to_7.TabIndex = 12
        '
        'reg06_6_to_4
        '
        Me.reg06_6_to_4.FormattingEnabled = True
        Me.reg06_6_to_4.Items.AddRange(New Object() {"000: widest (~6ns)", "001: 5ns ", "010: 4ns", "011: 3ns", "100: 2ns", "101: 1ns", "110: skinny (~.8ns)", "111: disabled"})
        Me.reg06_6_to_4.Location = New System.Drawing.Point(8, 70)
        Me.reg06_6_to_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_6_to_4.Name = "reg06_6_to_4"
        Me.reg06_6_to_4.Size = New System.Drawing.Size(124, 24)
        Me.reg06_6_to_4.TabIndex = 83
        '
        'reg09_20_to_14
        '
        Me.reg09_20_to_14.FormattingEnabled = True
        Me.reg09_20_to_14.Items.AddRange(New Object() {"0: 0 mA", "1: 0.005 mA", "2: 0.01 mA", "3: 0.015 mA", "4: 0.02 mA", "5: 0.025 mA", "6: 0.03 mA", "7: 0.035 mA", "8: 0.04 mA", "9: 0.045 mA", "10: 0.05 mA", "11: 0.055 mA", "12: 0.06 mA", "13: 0.065 mA", "14: 0.07 mA", "15: 0.075 mA", "16: 0.08 mA", "17: 0.085 mA", "18: 0.09 mA", "19: 0.095 mA", "20: 0.1 mA", "21: 0.105 mA", "22: 0.11 mA", "23: 0.115 mA", "24: 0.12 mA", "25: 0.125 mA", "26: 0.13 mA", "27: 0.135 mA", "28: 0.14 mA", "29: 0.145 mA", "30: 0.15 mA", "31: 0.155 mA", "32: 0.16 mA", "33: 0.165 mA", "34: 0.17 mA", "35: 0.175 mA", "36: 0.18 mA", "37: 0.185 mA", "38: 0.19 mA", "39: 0.195 mA", "40: 0.2 mA", "41: 0.205 mA", "42: 0.21 mA", "43: 0.215 mA", "44: 0.22 mA", "45: 0.225 mA", "46: 0.23 mA", "47: 0.235 mA", "48: 0.24 mA", "49: 0.245 mA", "50: 0.25 mA", "51: 0.255 mA", "52: 0.26 mA", "53: 0.265 mA", "54: 0.27 mA", "55: 0.275 mA", "56: 0.28 mA", "57: 0.285 mA", "58: 0.29 mA", "59: 0.295 mA", "60: 0.3 mA", "61: 0.305 mA", "62: 0.31 mA", "63: 0.315 mA", "64: 0.32 mA", "65: 0.325 mA", "66: 0.33 mA", "67: 0.335 mA", "68: 0.34 mA", "69: 0.345 mA", "70: 0.35 mA", "71: 0.355 mA", "72: 0.36 mA", "73: 0.365 mA", "74: 0.37 mA", "75: 0.375 mA", "76: 0.38 mA", "77: 0.385 mA", "78: 0.39 mA", "79: 0.395 mA", "80: 0.4 mA", "81: 0.405 mA", "82: 0.41 mA", "83: 0.415 mA", "84: 0.42 mA", "85: 0.425 mA", "86: 0.43 mA", "87: 0.435 mA", "88: 0.44 mA", "89: 0.445 mA", "90: 0.45 mA", "91: 0.455 mA", "92: 0.46 mA", "93: 0.465 mA", "94: 0.47 mA", "95: 0.475 mA", "96: 0.48 mA", "97: 0.485 mA", "98: 0.49 mA", "99: 0.495 mA", "100: 0.5 mA", "101: 0.505 mA", "102: 0.51 mA", "103: 0.515 mA", "104: 0.52 mA", "105: 0.525 mA", "106: 0.53 mA", "107: 0.535 mA", "108: 0.54 mA", "109: 0.545 mA", "110: 0.55 mA", "111: 0.555 mA", "112: 0.56 mA", "113: 0.565 mA", "114: 0.57 mA", "115: 0.575 mA", "116: 0.58 mA", "117: 0.585 mA", "118: 0.59 mA", "119: 0.595 mA", "120: 0.6 mA", "121: 0.605 mA", "122: 0.61 mA", "123: 0.615 mA", "124: 0.62 mA", "125: 0.625 mA", "126: 0.63 mA", "127: 0.635 mA"})
        Me.reg09_20_to_14.Location = New System.Drawing.Point(12, 75)
        Me.reg09_20_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_20_to_14.Name = "reg09_20_to_14"
        Me.reg09_20_to_14.Size = New System.Drawing.Size(113, 24)
        Me.reg09_20_to_14.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(157, 21)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 17)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "seed select [1:0]"
        '
        'reg06_1_to_0
        '
        Me.reg06_1_to_0.FormattingEnabled = True
        Me.reg06_1_to_0.Items.AddRange(New Object() {"00: 0", "01: lsb", "10: B29D0B", "11: 50f1cd"})
        Me.reg06_1_to_0.Location = New System.Drawing.Point(8, 18)
        Me.reg06_1_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_1_to_0.Name = "reg06_1_to_0"
        Me.reg06_1_to_0.Size = New System.Drawing.Size(140, 24)
        Me.reg06_1_to_0.TabIndex = 81
        '
        'reg06_18
        '
        Me.reg06_18.AutoSize = True
        Me.reg06_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_18.Location = New System.Drawing.Point(8, 298)
        Me.reg06_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_18.Name = "reg06_18"
        Me.reg06_18.Size = New System.Drawing.Size(132, 21)
        Me.reg06_18.TabIndex = 76
        Me.reg06_18.Text = "18: BIST Enable"
        Me.reg06_18.UseVisualStyleBackColor = True
        '
        'reg06_13
        '
        Me.reg06_13.AutoSize = True
        Me.reg06_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_13.Location = New System.Drawing.Point(8, 219)
        Me.reg06_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_13.Name = "reg06_13"
        Me.reg06_13.Size = New System.Drawing.Size(180, 21)
        Me.reg06_13.TabIndex = 74
        Me.reg06_13.Text = "13: Extend VDIV (N>34)"
        Me.reg06_13.UseVisualStyleBackColor = True
        '
        'reg06_12
        '
        Me.reg06_12.AutoSize = True
        Me.reg06_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_12.Location = New System.Drawing.Point(8, 198)
        Me.reg06_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_12.Name = "reg06_12"
        Me.reg06_12.Size = New System.Drawing.Size(189, 21)
        Me.reg06_12.TabIndex = 73
        Me.reg06_12.Text = "12: Extend clk_sd (N>34)"
        Me.reg06_12.UseVisualStyleBackColor = True
        '
        'reg06_11
        '
        Me.reg06_11.AutoSize = True
        Me.reg06_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_11.Location = New System.Drawing.Point(8, 177)
        Me.reg06_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_11.Name = "reg06_11"
        Me.reg06_11.Size = New System.Drawing.Size(202, 21)
        Me.reg06_11.TabIndex = 72
        Me.reg06_11.Text = "11: DSM Enable (0 kills clk)"
        Me.reg06_11.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_write
        '
        Me.cmd_reg_09_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_09_write.Location = New System.Drawing.Point(251, 49)
        Me.cmd_reg_09_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_09_write.Name = "cmd_reg_09_write"
        Me.cmd_reg_09_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_09_write.TabIndex = 52
        Me.cmd_reg_09_write.Text = "Write"
        Me.cmd_reg_09_write.UseVisualStyleBackColor = True
        '
        'reg06_10
        '
        Me.reg06_10.AutoSize = True
        Me.reg06_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_10.Location = New System.Drawing.Point(8, 155)
        Me.reg06_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_10.Name = "reg06_10"
        Me.reg06_10.Size = New System.Drawing.Size(309, 21)
        Me.reg06_10.TabIndex = 71
        Me.reg06_10.Text = "10: SD auxclk (0) or SD dly (1) for DSM core"
        Me.reg06_10.UseVisualStyleBackColor = True
        '
        'reg06_9
        '
        Me.reg06_9.AutoSize = True
        Me.reg06_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_9.Location = New System.Drawing.Point(8, 135)
        Me.reg06_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_9.Name = "reg06_9"
        Me.reg06_9.Size = New System.Drawing.Size(231, 21)
        Me.reg06_9.TabIndex = 70
        Me.reg06_9.Text = "9: Vdiv (1) or Rdiv for SD auxclk"
        Me.reg06_9.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_write
        '
        Me.cmd_reg_06_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_06_write.Location = New System.Drawing.Point(248, 366)
        Me.cmd_reg_06_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_06_write.Name = "cmd_reg_06_write"
        Me.cmd_reg_06_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_06_write.TabIndex = 69
        Me.cmd_reg_06_write.Text = "Write"
        Me.cmd_reg_06_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_read
        '
        Me.cmd_reg_06_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_06_read.Location = New System.Drawing.Point(248, 337)
        Me.cmd_reg_06_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_06_read.Name = "cmd_reg_06_read"
        Me.cmd_reg_06_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_06_read.TabIndex = 68
        Me.cmd_reg_06_read.Text = "Read"
        Me.cmd_reg_06_read.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(141, 50)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 17)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "DSM Type [3:2]"
        '
        'reg09_21
        '
        Me.reg09_21.AutoSize = True
        Me.reg09_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg09_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg09_21.Location = New System.Drawing.Point(12, 103)
        Me.reg09_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_21.Name = "reg09_21"
        Me.reg09_21.Size = New System.Drawing.Size(108, 21)
        Me.reg09_21.TabIndex = 84
        Me.reg09_21.Text = "21: Leak UP"
        Me.reg09_21.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(160, 121)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 17)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "frac"
        '
        'reg09_22
        '
        Me.reg09_22.AutoSize = True
        Me.reg09_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg09_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg09_22.Location = New System.Drawing.Point(12, 121)
        Me.reg09_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_22.Name = "reg09_22"
        Me.reg09_22.Size = New System.Drawing.Size(109, 21)
        Me.reg09_22.TabIndex = 85
        Me.reg09_22.Text = "22: Leak DN"
        Me.reg09_22.UseVisualStyleBackColor = True
        '
        'reg04_23_to_0frac
        '
        Me.reg04_23_to_0frac.Location = New System.Drawing.Point(5, 122)
        Me.reg04_23_to_0frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg04_23_to_0frac.Name = "reg04_23_to_0frac"
        Me.reg04_23_to_0frac.Size = New System.Drawing.Size(148, 22)
        Me.reg04_23_to_0frac.TabIndex = 75
        '
        'reg06_3_to_2
        '
        Me.reg06_3_to_2.FormattingEnabled = True
        Me.reg06_3_to_2.Items.AddRange(New Object() {"00: 1st order fb", "01: 2nd order fb", "10: 3rd order fb", "11: 3rd order ff"})
        Me.reg06_3_to_2.Location = New System.Drawing.Point(8, 46)
        Me.reg06_3_to_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_3_to_2.Name = "reg06_3_to_2"
        Me.reg06_3_to_2.Size = New System.Drawing.Size(124, 24)
        Me.reg06_3_to_2.TabIndex = 30
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(161, 22)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 17)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "hex"
        '
        'reg06_8
        '
        Me.reg06_8.AutoSize = True
        Me.reg06_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_8.Location = New System.Drawing.Point(8, 114)
        Me.reg06_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_8.Name = "reg06_8"
        Me.reg06_8.Size = New System.Drawing.Size(161, 21)
        Me.reg06_8.TabIndex = 28
        Me.reg06_8.Text = "8: Autoseed DSM En"
        Me.reg06_8.UseVisualStyleBackColor = True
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
        Me.cmd_reg_04_hextofrac.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_hextofrac.Location = New System.Drawing.Point(5, 86)
        Me.cmd_reg_04_hextofrac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_hextofrac.Name = "cmd_reg_04_hextofrac"
        Me.cmd_reg_04_hextofrac.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_04_hextofrac.TabIndex = 72
        Me.cmd_reg_04_hextofrac.Text = "To Frac"
        Me.cmd_reg_04_hextofrac.UseVisualStyleBackColor = True
        '
        'reg06_7
        '
        Me.reg06_7.AutoSize = True
        Me.reg06_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_7.Location = New System.Drawing.Point(8, 95)
        Me.reg06_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_7.Name = "reg06_7"
        Me.reg06_7.Size = New System.Drawing.Size(126, 21)
        Me.reg06_7.TabIndex = 27
        Me.reg06_7.Text = "7: Bypass DSM"
        Me.reg06_7.UseVisualStyleBackColor = True
        '
        'reg09_23
        '
        Me.reg09_23.AutoSize = True
        Me.reg09_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg09_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg09_23.Location = New System.Drawing.Point(12, 139)
        Me.reg09_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_23.Name = "reg09_23"
        Me.reg09_23.Size = New System.Drawing.Size(91, 21)
        Me.reg09_23.TabIndex = 86
        Me.reg09_23.Text = "23: HiKcp"
        Me.reg09_23.UseVisualStyleBackColor = True
        '
        'chkAutoLeakAdj
        '
        Me.chkAutoLeakAdj.AutoSize = True
        Me.chkAutoLeakAdj.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAutoLeakAdj.Location = New System.Drawing.Point(7, 49)
        Me.chkAutoLeakAdj.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkAutoLeakAdj.Name = "chkAutoLeakAdj"
        Me.chkAutoLeakAdj.Size = New System.Drawing.Size(137, 21)
        Me.chkAutoLeakAdj.TabIndex = 82
        Me.chkAutoLeakAdj.Text = "Auto Leak Adjust"
        Me.chkAutoLeakAdj.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.chkAutoLeakAdj)
        Me.GroupBox17.Controls.Add(Me.txtVCOcycles)
        Me.GroupBox17.Controls.Add(Me.Label6)
        Me.GroupBox17.Location = New System.Drawing.Point(140, 103)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(164, 74)
        Me.GroupBox17.TabIndex = 87
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Offset Calculator"
        '
        'txtVCOcycles
        '
        Me.txtVCOcycles.Location = New System.Drawing.Point(7, 18)
        Me.txtVCOcycles.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtVCOcycles.Name = "txtVCOcycles"
        Me.txtVCOcycles.Size = New System.Drawing.Size(63, 22)
        Me.txtVCOcycles.TabIndex = 79
        Me.txtVCOcycles.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(69, 22)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 17)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "VCO Cycles"
        '
        'group_reg09
        '
        Me.group_reg09.BackColor = System.Drawing.Color.LightGray
        Me.group_reg09.Controls.Add(Me.GroupBox17)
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
        Me.group_reg09.Location = New System.Drawing.Point(661, 386)
        Me.group_reg09.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg09.Name = "group_reg09"
        Me.group_reg09.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg09.Size = New System.Drawing.Size(313, 186)
        Me.group_reg09.TabIndex = 224
        Me.group_reg09.TabStop = False
        Me.group_reg09.Text = "Register 09h: CP Currents / Bist VDIV"
        '
        'reg08_19
        '
        Me.reg08_19.AutoSize = True
        Me.reg08_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_19.Location = New System.Drawing.Point(8, 305)
        Me.reg08_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_19.Name = "reg08_19"
        Me.reg08_19.Size = New System.Drawing.Size(258, 21)
        Me.reg08_19.TabIndex = 86
        Me.reg08_19.Text = "19: Front End Div2 En (if applicable)"
        Me.reg08_19.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(127, 283)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(174, 17)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Div Resync En/bias[17:15]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(127, 256)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "RF Buffer En/bias[14:12]"
        '
        'reg08_17_to_15
        '
        Me.reg08_17_to_15.FormattingEnabled = True
        Me.reg08_17_to_15.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        Me.reg08_17_to_15.Location = New System.Drawing.Point(8, 277)
        Me.reg08_17_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_17_to_15.Name = "reg08_17_to_15"
        Me.reg08_17_to_15.Size = New System.Drawing.Size(113, 24)
        Me.reg08_17_to_15.TabIndex = 81
        '
        'reg08_14_to_12
        '
        Me.reg08_14_to_12.FormattingEnabled = True
        Me.reg08_14_to_12.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        Me.reg08_14_to_12.Location = New System.Drawing.Point(8, 249)
        Me.reg08_14_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_14_to_12.Name = "reg08_14_to_12"
        Me.reg08_14_to_12.Size = New System.Drawing.Size(113, 24)
        Me.reg08_14_to_12.TabIndex = 80
        '
        'reg08_11
        '
        Me.reg08_11.AutoSize = True
        Me.reg08_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_11.Location = New System.Drawing.Point(8, 229)
        Me.reg08_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_11.Name = "reg08_11"
        Me.reg08_11.Size = New System.Drawing.Size(170, 21)
        Me.reg08_11.TabIndex = 79
        Me.reg08_11.Text = "11: CP Opamp Enable"
        Me.reg08_11.UseVisualStyleBackColor = True
        '
        'reg08_10
        '
        Me.reg08_10.AutoSize = True
        Me.reg08_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_10.Location = New System.Drawing.Point(8, 207)
        Me.reg08_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_10.Name = "reg08_10"
        Me.reg08_10.Size = New System.Drawing.Size(251, 21)
        Me.reg08_10.TabIndex = 78
        Me.reg08_10.Text = "10: VCO Side (Buf/PS) Bias Enable"
        Me.reg08_10.UseVisualStyleBackColor = True
        '
        'reg08_9
        '
        Me.reg08_9.AutoSize = True
        Me.reg08_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg08_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_9.Location = New System.Drawing.Point(8, 186)
        Me.reg08_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg08_8.Location = New System.Drawing.Point(8, 166)
        Me.reg08_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_8.Name = "reg08_8"
        Me.reg08_8.Size = New System.Drawing.Size(259, 21)
        Me.reg08_8.TabIndex = 76
        Me.reg08_8.Text = "08: Disable Synch VCO divider reset"
        Me.reg08_8.UseVisualStyleBackColor = True
        '
        'reg08_7
        '
        Me.reg08_7.AutoSize = True
        Me.reg08_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_7.Location = New System.Drawing.Point(8, 148)
        Me.reg08_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_7.Name = "reg08_7"
        Me.reg08_7.Size = New System.Drawing.Size(223, 21)
        Me.reg08_7.TabIndex = 75
        Me.reg08_7.Text = "07: En (rstb) to MCNT/PS logic"
        Me.reg08_7.UseVisualStyleBackColor = True
        '
        'reg08_6
        '
        Me.reg08_6.AutoSize = True
        Me.reg08_6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg08_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_6.Location = New System.Drawing.Point(8, 128)
        Me.reg08_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_6.Name = "reg08_6"
        Me.reg08_6.Size = New System.Drawing.Size(127, 21)
        Me.reg08_6.TabIndex = 74
        Me.reg08_6.Text = "06: Reserved 1"
        Me.reg08_6.UseVisualStyleBackColor = True
        '
        'reg08_5
        '
        Me.reg08_5.AutoSize = True
        Me.reg08_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_5.Location = New System.Drawing.Point(8, 108)
        Me.reg08_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_5.Name = "reg08_5"
        Me.reg08_5.Size = New System.Drawing.Size(227, 21)
        Me.reg08_5.TabIndex = 73
        Me.reg08_5.Text = "05: GPO/LDO/SDO pad enable"
        Me.reg08_5.UseVisualStyleBackColor = True
        '
        'reg08_4
        '
        Me.reg08_4.AutoSize = True
        Me.reg08_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_4.Location = New System.Drawing.Point(8, 89)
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
        Me.reg08_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_3.Location = New System.Drawing.Point(8, 69)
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
        Me.reg08_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_2.Location = New System.Drawing.Point(8, 49)
        Me.reg08_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_2.Name = "reg08_2"
        Me.reg08_2.Size = New System.Drawing.Size(117, 21)
        Me.reg08_2.TabIndex = 70
        Me.reg08_2.Text = "02:pfd enable"
        Me.reg08_2.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_read
        '
        Me.cmd_reg_08_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_08_read.Location = New System.Drawing.Point(251, 17)
        Me.cmd_reg_08_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_08_read.Name = "cmd_reg_08_read"
        Me.cmd_reg_08_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_08_read.TabIndex = 68
        Me.cmd_reg_08_read.Text = "Read"
        Me.cmd_reg_08_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_write
        '
        Me.cmd_reg_08_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_08_write.Location = New System.Drawing.Point(251, 44)
        Me.cmd_reg_08_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_08_write.Name = "cmd_reg_08_write"
        Me.cmd_reg_08_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_08_write.TabIndex = 69
        Me.cmd_reg_08_write.Text = "Write"
        Me.cmd_reg_08_write.UseVisualStyleBackColor = True
        '
        'reg08_1
        '
        Me.reg08_1.AutoSize = True
        Me.reg08_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_1.Location = New System.Drawing.Point(8, 32)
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
        Me.reg08_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg08_0.Location = New System.Drawing.Point(8, 15)
        Me.reg08_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_0.Name = "reg08_0"
        Me.reg08_0.Size = New System.Drawing.Size(127, 21)
        Me.reg08_0.TabIndex = 27
        Me.reg08_0.Text = "00: bias enable"
        Me.reg08_0.UseVisualStyleBackColor = True
        '
        'reg12_13_to_0
        '
        Me.reg12_13_to_0.Location = New System.Drawing.Point(17, 26)
        Me.reg12_13_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg12_13_to_0.Name = "reg12_13_to_0"
        Me.reg12_13_to_0.Size = New System.Drawing.Size(96, 22)
        Me.reg12_13_to_0.TabIndex = 74
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.reg12_13_to_0)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_read)
        Me.GroupBox3.Location = New System.Drawing.Point(980, 293)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(317, 63)
        Me.GroupBox3.TabIndex = 241
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Register 0Ch: Channels/Ref (Exact Mode)"
        '
        'cmd_reg_12_write
        '
        Me.cmd_reg_12_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_12_write.Location = New System.Drawing.Point(224, 23)
        Me.cmd_reg_12_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_write.Name = "cmd_reg_12_write"
        Me.cmd_reg_12_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_write.TabIndex = 69
        Me.cmd_reg_12_write.Text = "Write"
        Me.cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_12_read
        '
        Me.cmd_reg_12_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_12_read.Location = New System.Drawing.Point(157, 23)
        Me.cmd_reg_12_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_read.Name = "cmd_reg_12_read"
        Me.cmd_reg_12_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_read.TabIndex = 68
        Me.cmd_reg_12_read.Text = "Read"
        Me.cmd_reg_12_read.UseVisualStyleBackColor = True
        '
        'Button_Clear_Reg_History
        '
        Me.Button_Clear_Reg_History.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(983, 748)
        Me.Button_Clear_Reg_History.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(313, 52)
        Me.Button_Clear_Reg_History.TabIndex = 240
        Me.Button_Clear_Reg_History.Text = "Clear Register History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(16, 15)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(635, 92)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 239
        Me.PictureBox1.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Controls.Add(Me.reg08_21)
        Me.GroupBox10.Controls.Add(Me.reg08_20)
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
        Me.GroupBox10.Location = New System.Drawing.Point(660, 15)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(312, 368)
        Me.GroupBox10.TabIndex = 233
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Register 08h: Analog Enable"
        '
        'reg08_21
        '
        Me.reg08_21.AutoSize = True
        Me.reg08_21.Location = New System.Drawing.Point(8, 343)
        Me.reg08_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_21.Name = "reg08_21"
        Me.reg08_21.Size = New System.Drawing.Size(151, 21)
        Me.reg08_21.TabIndex = 88
        Me.reg08_21.Text = "21: High freq Mode"
        Me.reg08_21.UseVisualStyleBackColor = True
        '
        'reg08_20
        '
        Me.reg08_20.AutoSize = True
        Me.reg08_20.Location = New System.Drawing.Point(8, 324)
        Me.reg08_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_20.Name = "reg08_20"
        Me.reg08_20.Size = New System.Drawing.Size(115, 21)
        Me.reg08_20.TabIndex = 87
        Me.reg08_20.Text = "20: Reserved"
        Me.reg08_20.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_read
        '
        Me.cmd_reg_05_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_05_read.Location = New System.Drawing.Point(243, 12)
        Me.cmd_reg_05_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_read.Name = "cmd_reg_05_read"
        Me.cmd_reg_05_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_05_read.TabIndex = 68
        Me.cmd_reg_05_read.Text = "Read"
        Me.cmd_reg_05_read.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox13.Controls.Add(Me.cmdVcoSpiGui)
        Me.GroupBox13.Controls.Add(Me.reg05_2_to_0)
        Me.GroupBox13.Controls.Add(Me.reg05_6_to_3)
        Me.GroupBox13.Controls.Add(Me.Label19)
        Me.GroupBox13.Controls.Add(Me.reg05_15_to_7)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_05_write)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_05_read)
        Me.GroupBox13.Location = New System.Drawing.Point(337, 114)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(315, 79)
        Me.GroupBox13.TabIndex = 235
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Register 05h: VCO SPI Data"
        '
        'cmdVcoSpiGui
        '
        Me.cmdVcoSpiGui.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.cmdVcoSpiGui.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdVcoSpiGui.Location = New System.Drawing.Point(9, 48)
        Me.cmdVcoSpiGui.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdVcoSpiGui.Name = "cmdVcoSpiGui"
        Me.cmdVcoSpiGui.Size = New System.Drawing.Size(45, 25)
        Me.cmdVcoSpiGui.TabIndex = 79
        Me.cmdVcoSpiGui.Text = "GUI"
        Me.cmdVcoSpiGui.UseVisualStyleBackColor = True
        '
        'reg05_2_to_0
        '
        Me.reg05_2_to_0.Location = New System.Drawing.Point(179, 16)
        Me.reg05_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_2_to_0.Name = "reg05_2_to_0"
        Me.reg05_2_to_0.Size = New System.Drawing.Size(55, 22)
        Me.reg05_2_to_0.TabIndex = 78
        '
        'reg05_6_to_3
        '
        Me.reg05_6_to_3.Location = New System.Drawing.Point(105, 16)
        Me.reg05_6_to_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_6_to_3.Name = "reg05_6_to_3"
        Me.reg05_6_to_3.Size = New System.Drawing.Size(64, 22)
        Me.reg05_6_to_3.TabIndex = 77
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(63, 42)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(173, 17)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "<9'bdata><4'breg><3'bid>"
        '
        'reg05_15_to_7
        '
        Me.reg05_15_to_7.Location = New System.Drawing.Point(8, 16)
        Me.reg05_15_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_15_to_7.Name = "reg05_15_to_7"
        Me.reg05_15_to_7.Size = New System.Drawing.Size(91, 22)
        Me.reg05_15_to_7.TabIndex = 74
        '
        'cmd_reg_05_write
        '
        Me.cmd_reg_05_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_05_write.Location = New System.Drawing.Point(243, 44)
        Me.cmd_reg_05_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_write.Name = "cmd_reg_05_write"
        Me.cmd_reg_05_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_05_write.TabIndex = 69
        Me.cmd_reg_05_write.Text = "Write"
        Me.cmd_reg_05_write.UseVisualStyleBackColor = True
        '
        'reg06_22
        '
        Me.reg06_22.AutoSize = True
        Me.reg06_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_22.Location = New System.Drawing.Point(8, 373)
        Me.reg06_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_22.Name = "reg06_22"
        Me.reg06_22.Size = New System.Drawing.Size(167, 21)
        Me.reg06_22.TabIndex = 92
        Me.reg06_22.Text = "22: Invert SD Core clk"
        Me.reg06_22.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.reg06_22)
        Me.GroupBox5.Controls.Add(Me.reg06_21)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.reg06_20_to_19)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.reg06_17_to_16)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.reg06_15_to_14)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.reg06_6_to_4)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.reg06_1_to_0)
        Me.GroupBox5.Controls.Add(Me.reg06_18)
        Me.GroupBox5.Controls.Add(Me.reg06_13)
        Me.GroupBox5.Controls.Add(Me.reg06_12)
        Me.GroupBox5.Controls.Add(Me.reg06_11)
        Me.GroupBox5.Controls.Add(Me.reg06_10)
        Me.GroupBox5.Controls.Add(Me.reg06_9)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_write)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_read)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.reg06_3_to_2)
        Me.GroupBox5.Controls.Add(Me.reg06_8)
        Me.GroupBox5.Controls.Add(Me.reg06_7)
        Me.GroupBox5.Location = New System.Drawing.Point(339, 194)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(313, 406)
        Me.GroupBox5.TabIndex = 226
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Register 06h: DSM Config"
        '
        'reg15_8
        '
        Me.reg15_8.AutoSize = True
        Me.reg15_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_8.Location = New System.Drawing.Point(9, 98)
        Me.reg15_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg15_7.Location = New System.Drawing.Point(9, 79)
        Me.reg15_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg15_6.Location = New System.Drawing.Point(9, 60)
        Me.reg15_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_6.Name = "reg15_6"
        Me.reg15_6.Size = New System.Drawing.Size(203, 21)
        Me.reg15_6.TabIndex = 214
        Me.reg15_6.Text = "6: Prevent Automux of SDO"
        Me.reg15_6.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(133, 214)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(155, 17)
        Me.Label34.TabIndex = 222
        Me.Label34.Text = "Mcnt Clk Gating [18:17]"
        '
        'reg15_5
        '
        Me.reg15_5.AutoSize = True
        Me.reg15_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_5.Location = New System.Drawing.Point(9, 41)
        Me.reg15_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.Label20.Location = New System.Drawing.Point(120, 156)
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
        Me.reg13_12_to_11.Location = New System.Drawing.Point(16, 154)
        Me.reg13_12_to_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_12_to_11.Name = "reg13_12_to_11"
        Me.reg13_12_to_11.Size = New System.Drawing.Size(95, 24)
        Me.reg13_12_to_11.TabIndex = 211
        '
        'reg13_10
        '
        Me.reg13_10.AutoSize = True
        Me.reg13_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg13_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_10.Location = New System.Drawing.Point(16, 134)
        Me.reg13_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_10.Name = "reg13_10"
        Me.reg13_10.Size = New System.Drawing.Size(157, 21)
        Me.reg13_10.TabIndex = 208
        Me.reg13_10.Text = "10: Bypass VTUN"
        Me.reg13_10.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_write
        '
        Me.cmd_reg_15_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_15_write.Location = New System.Drawing.Point(255, 49)
        Me.cmd_reg_15_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_write.Name = "cmd_reg_15_write"
        Me.cmd_reg_15_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_15_write.TabIndex = 205
        Me.cmd_reg_15_write.Text = "Write"
        Me.cmd_reg_15_write.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(135, 187)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(156, 17)
        Me.Label33.TabIndex = 221
        Me.Label33.Text = "CP OpAmp Bias [16:15]"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(133, 158)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(105, 17)
        Me.Label32.TabIndex = 220
        Me.Label32.Text = "PS Bias [14:12]"
        '
        'reg11_18_to_17
        '
        Me.reg11_18_to_17.FormattingEnabled = True
        Me.reg11_18_to_17.Items.AddRange(New Object() {"0: Mcounter off (N<31)", "1: N <128", "2: N <1023", "3: all clocks on"})
        Me.reg11_18_to_17.Location = New System.Drawing.Point(8, 210)
        Me.reg11_18_to_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_18_to_17.Name = "reg11_18_to_17"
        Me.reg11_18_to_17.Size = New System.Drawing.Size(117, 24)
        Me.reg11_18_to_17.TabIndex = 219
        '
        'reg11_16_to_15
        '
        Me.reg11_16_to_15.FormattingEnabled = True
        Me.reg11_16_to_15.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.reg11_16_to_15.Location = New System.Drawing.Point(8, 183)
        Me.reg11_16_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_16_to_15.Name = "reg11_16_to_15"
        Me.reg11_16_to_15.Size = New System.Drawing.Size(117, 24)
        Me.reg11_16_to_15.TabIndex = 218
        '
        'cmd_reg_15_read
        '
        Me.cmd_reg_15_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_15_read.Location = New System.Drawing.Point(255, 14)
        Me.cmd_reg_15_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_read.Name = "cmd_reg_15_read"
        Me.cmd_reg_15_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_15_read.TabIndex = 204
        Me.cmd_reg_15_read.Text = "Read"
        Me.cmd_reg_15_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_read
        '
        Me.cmd_reg_04_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_read.Location = New System.Drawing.Point(241, 63)
        Me.cmd_reg_04_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_read.Name = "cmd_reg_04_read"
        Me.cmd_reg_04_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_04_read.TabIndex = 68
        Me.cmd_reg_04_read.Text = "Read"
        Me.cmd_reg_04_read.UseVisualStyleBackColor = True
        '
        'reg15_9
        '
        Me.reg15_9.AutoSize = True
        Me.reg15_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_9.Location = New System.Drawing.Point(160, 98)
        Me.reg15_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_9.Name = "reg15_9"
        Me.reg15_9.Size = New System.Drawing.Size(133, 21)
        Me.reg15_9.TabIndex = 217
        Me.reg15_9.Text = "9: Disable NFET"
        Me.reg15_9.UseVisualStyleBackColor = True
        '
        'reg11_14_to_12
        '
        Me.reg11_14_to_12.FormattingEnabled = True
        Me.reg11_14_to_12.Items.AddRange(New Object() {"000: Nominal", "001: +20% RF buffer", "010: +25% ResyncLatch ", "011: ", "100: +50% 2/3s, rstLog, buffer", "101:", "110:", "111:"})
        Me.reg11_14_to_12.Location = New System.Drawing.Point(8, 154)
        Me.reg11_14_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_14_to_12.Name = "reg11_14_to_12"
        Me.reg11_14_to_12.Size = New System.Drawing.Size(117, 24)
        Me.reg11_14_to_12.TabIndex = 217
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(133, 129)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 17)
        Me.Label11.TabIndex = 216
        Me.Label11.Text = "FL Mode [8:7]"
        '
        'reg11_8_to_7
        '
        Me.reg11_8_to_7.FormattingEnabled = True
        Me.reg11_8_to_7.Items.AddRange(New Object() {"0: disabled", "1: pherr > 1ns", "2: pherr > 2ns", "3: pherr > 5ns"})
        Me.reg11_8_to_7.Location = New System.Drawing.Point(8, 126)
        Me.reg11_8_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_8_to_7.Name = "reg11_8_to_7"
        Me.reg11_8_to_7.Size = New System.Drawing.Size(117, 24)
        Me.reg11_8_to_7.TabIndex = 215
        '
        'reg11_10
        '
        Me.reg11_10.AutoSize = True
        Me.reg11_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_10.Location = New System.Drawing.Point(127, 81)
        Me.reg11_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg11_11.Location = New System.Drawing.Point(127, 102)
        Me.reg11_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg11_9.Location = New System.Drawing.Point(127, 60)
        Me.reg11_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg11_4.Location = New System.Drawing.Point(8, 59)
        Me.reg11_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_4.Name = "reg11_4"
        Me.reg11_4.Size = New System.Drawing.Size(111, 21)
        Me.reg11_4.TabIndex = 54
        Me.reg11_4.Text = "4: PFD Swap"
        Me.reg11_4.UseVisualStyleBackColor = True
        '
        'reg11_3
        '
        Me.reg11_3.AutoSize = True
        Me.reg11_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_3.Location = New System.Drawing.Point(8, 39)
        Me.reg11_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_3.Name = "reg11_3"
        Me.reg11_3.Size = New System.Drawing.Size(122, 21)
        Me.reg11_3.TabIndex = 53
        Me.reg11_3.Text = "3: Short Inputs"
        Me.reg11_3.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Controls.Add(Me.reg14_1)
        Me.GroupBox12.Controls.Add(Me.reg14_0)
        Me.GroupBox12.Controls.Add(Me.reg14_7)
        Me.GroupBox12.Controls.Add(Me.reg14_6)
        Me.GroupBox12.Controls.Add(Me.reg14_5)
        Me.GroupBox12.Controls.Add(Me.reg14_4)
        Me.GroupBox12.Controls.Add(Me.reg14_3_to_2)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.reg14_14)
        Me.GroupBox12.Controls.Add(Me.reg14_13)
        Me.GroupBox12.Controls.Add(Me.reg14_12)
        Me.GroupBox12.Controls.Add(Me.reg14_11)
        Me.GroupBox12.Controls.Add(Me.reg14_10)
        Me.GroupBox12.Controls.Add(Me.reg14_9_to_8)
        Me.GroupBox12.Controls.Add(Me.reg14_3_to_2_label)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_14_write)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_14_read)
        Me.GroupBox12.Location = New System.Drawing.Point(663, 576)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(312, 283)
        Me.GroupBox12.TabIndex = 234
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Register 0EH: Misc"
        '
        'reg14_1
        '
        Me.reg14_1.AutoSize = True
        Me.reg14_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_1.Location = New System.Drawing.Point(5, 37)
        Me.reg14_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_1.Name = "reg14_1"
        Me.reg14_1.Size = New System.Drawing.Size(135, 21)
        Me.reg14_1.TabIndex = 220
        Me.reg14_1.Text = "1: CLK MAIN INV"
        Me.reg14_1.UseVisualStyleBackColor = True
        '
        'reg14_0
        '
        Me.reg14_0.AutoSize = True
        Me.reg14_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg14_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_0.Location = New System.Drawing.Point(5, 18)
        Me.reg14_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_0.Name = "reg14_0"
        Me.reg14_0.Size = New System.Drawing.Size(168, 21)
        Me.reg14_0.TabIndex = 219
        Me.reg14_0.Text = "0: Disable SPI with CE"
        Me.reg14_0.UseVisualStyleBackColor = True
        '
        'reg14_7
        '
        Me.reg14_7.AutoSize = True
        Me.reg14_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_7.Location = New System.Drawing.Point(5, 139)
        Me.reg14_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_7.Name = "reg14_7"
        Me.reg14_7.Size = New System.Drawing.Size(129, 21)
        Me.reg14_7.TabIndex = 218
        Me.reg14_7.Text = "7: RDIV ByPass"
        Me.reg14_7.UseVisualStyleBackColor = True
        '
        'reg14_6
        '
        Me.reg14_6.AutoSize = True
        Me.reg14_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_6.Location = New System.Drawing.Point(5, 122)
        Me.reg14_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_6.Name = "reg14_6"
        Me.reg14_6.Size = New System.Drawing.Size(160, 21)
        Me.reg14_6.TabIndex = 217
        Me.reg14_6.Text = "6: XTAL CLK DIV EN"
        Me.reg14_6.UseVisualStyleBackColor = True
        '
        'reg14_5
        '
        Me.reg14_5.AutoSize = True
        Me.reg14_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_5.Location = New System.Drawing.Point(5, 105)
        Me.reg14_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_5.Name = "reg14_5"
        Me.reg14_5.Size = New System.Drawing.Size(148, 21)
        Me.reg14_5.TabIndex = 216
        Me.reg14_5.Text = "5: CLK OTHER EN"
        Me.reg14_5.UseVisualStyleBackColor = True
        '
        'reg14_4
        '
        Me.reg14_4.AutoSize = True
        Me.reg14_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg14_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_4.Location = New System.Drawing.Point(5, 87)
        Me.reg14_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_4.Name = "reg14_4"
        Me.reg14_4.Size = New System.Drawing.Size(146, 21)
        Me.reg14_4.TabIndex = 215
        Me.reg14_4.Text = "4: SYNTH CLK EN"
        Me.reg14_4.UseVisualStyleBackColor = True
        '
        'reg14_3_to_2
        '
        Me.reg14_3_to_2.FormattingEnabled = True
        Me.reg14_3_to_2.Items.AddRange(New Object() {"0: 8", "1: 7", "2: 6", "3: 5"})
        Me.reg14_3_to_2.Location = New System.Drawing.Point(8, 57)
        Me.reg14_3_to_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_3_to_2.Name = "reg14_3_to_2"
        Me.reg14_3_to_2.Size = New System.Drawing.Size(87, 24)
        Me.reg14_3_to_2.TabIndex = 214
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(108, 167)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.TabIndex = 208
        Me.Label30.Text = "[9:8] Run BIST"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(101, 91)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 17)
        Me.Label27.TabIndex = 207
        '
        'reg14_14
        '
        Me.reg14_14.AutoSize = True
        Me.reg14_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg14_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_14.Location = New System.Drawing.Point(5, 260)
        Me.reg14_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_14.Name = "reg14_14"
        Me.reg14_14.Size = New System.Drawing.Size(177, 21)
        Me.reg14_14.TabIndex = 205
        Me.reg14_14.Text = "14: Ring Osc to CP Out"
        Me.reg14_14.UseVisualStyleBackColor = True
        '
        'reg14_13
        '
        Me.reg14_13.AutoSize = True
        Me.reg14_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_13.Location = New System.Drawing.Point(5, 241)
        Me.reg14_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_13.Name = "reg14_13"
        Me.reg14_13.Size = New System.Drawing.Size(130, 21)
        Me.reg14_13.TabIndex = 204
        Me.reg14_13.Text = "13: SD BIST EN"
        Me.reg14_13.UseVisualStyleBackColor = True
        '
        'reg14_12
        '
        Me.reg14_12.AutoSize = True
        Me.reg14_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_12.Location = New System.Drawing.Point(5, 224)
        Me.reg14_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_12.Name = "reg14_12"
        Me.reg14_12.Size = New System.Drawing.Size(161, 21)
        Me.reg14_12.TabIndex = 203
        Me.reg14_12.Text = "12: SPIVCO BIST EN"
        Me.reg14_12.UseVisualStyleBackColor = True
        '
        'reg14_11
        '
        Me.reg14_11.AutoSize = True
        Me.reg14_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_11.Location = New System.Drawing.Point(5, 207)
        Me.reg14_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_11.Name = "reg14_11"
        Me.reg14_11.Size = New System.Drawing.Size(125, 21)
        Me.reg14_11.TabIndex = 202
        Me.reg14_11.Text = "11: BIST PRBS"
        Me.reg14_11.UseVisualStyleBackColor = True
        '
        'reg14_10
        '
        Me.reg14_10.AutoSize = True
        Me.reg14_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg14_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_10.Location = New System.Drawing.Point(5, 190)
        Me.reg14_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_10.Name = "reg14_10"
        Me.reg14_10.Size = New System.Drawing.Size(197, 21)
        Me.reg14_10.TabIndex = 201
        Me.reg14_10.Text = "10: AUX CLK REQ FORCE"
        Me.reg14_10.UseVisualStyleBackColor = True
        '
        'reg14_9_to_8
        '
        Me.reg14_9_to_8.FormattingEnabled = True
        Me.reg14_9_to_8.Items.AddRange(New Object() {"0: xtal", "1: xtal/4", "2: xtal/16", "3: xtal/32"})
        Me.reg14_9_to_8.Location = New System.Drawing.Point(7, 161)
        Me.reg14_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_9_to_8.Name = "reg14_9_to_8"
        Me.reg14_9_to_8.Size = New System.Drawing.Size(88, 24)
        Me.reg14_9_to_8.TabIndex = 200
        '
        'reg14_3_to_2_label
        '
        Me.reg14_3_to_2_label.AutoSize = True
        Me.reg14_3_to_2_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg14_3_to_2_label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg14_3_to_2_label.Location = New System.Drawing.Point(97, 62)
        Me.reg14_3_to_2_label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg14_3_to_2_label.Name = "reg14_3_to_2_label"
        Me.reg14_3_to_2_label.Size = New System.Drawing.Size(135, 17)
        Me.reg14_3_to_2_label.TabIndex = 197
        Me.reg14_3_to_2_label.Text = "[3:2] CLK MAIN SRC"
        '
        'cmd_reg_14_write
        '
        Me.cmd_reg_14_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_14_write.Location = New System.Drawing.Point(251, 46)
        Me.cmd_reg_14_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_14_write.Name = "cmd_reg_14_write"
        Me.cmd_reg_14_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_14_write.TabIndex = 69
        Me.cmd_reg_14_write.Text = "Write"
        Me.cmd_reg_14_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_14_read
        '
        Me.cmd_reg_14_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_14_read.Location = New System.Drawing.Point(251, 10)
        Me.cmd_reg_14_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_14_read.Name = "cmd_reg_14_read"
        Me.cmd_reg_14_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_14_read.TabIndex = 68
        Me.cmd_reg_14_read.Text = "Read"
        Me.cmd_reg_14_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        Me.cmd_reg_11_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_11_read.Location = New System.Drawing.Point(251, 12)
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
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(103, 20)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Delay Sel [2:0]"
        '
        'reg11_2_to_0
        '
        Me.reg11_2_to_0.FormattingEnabled = True
        Me.reg11_2_to_0.Items.AddRange(New Object() {"0: ~1ns", "1: ~1.7ns", "2: ~2.4ns", "3: ~3ns ", "4: unused", "5: unused", "6: unused", "7: unused"})
        Me.reg11_2_to_0.Location = New System.Drawing.Point(5, 15)
        Me.reg11_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_2_to_0.Name = "reg11_2_to_0"
        Me.reg11_2_to_0.Size = New System.Drawing.Size(88, 24)
        Me.reg11_2_to_0.TabIndex = 49
        '
        'reg11_6
        '
        Me.reg11_6.AutoSize = True
        Me.reg11_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_6.Location = New System.Drawing.Point(8, 101)
        Me.reg11_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg11_5.Location = New System.Drawing.Point(8, 80)
        Me.reg11_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_5.Name = "reg11_5"
        Me.reg11_5.Size = New System.Drawing.Size(116, 21)
        Me.reg11_5.TabIndex = 47
        Me.reg11_5.Text = "5: PFD Up En"
        Me.reg11_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_write
        '
        Me.cmd_reg_11_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_11_write.Location = New System.Drawing.Point(251, 42)
        Me.cmd_reg_11_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_11_write.Name = "cmd_reg_11_write"
        Me.cmd_reg_11_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_11_write.TabIndex = 52
        Me.cmd_reg_11_write.Text = "Write"
        Me.cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'reg18_1
        '
        Me.reg18_1.AutoSize = True
        Me.reg18_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.reg18_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg18_1.Location = New System.Drawing.Point(15, 41)
        Me.reg18_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg18_1.Name = "reg18_1"
        Me.reg18_1.Size = New System.Drawing.Size(153, 21)
        Me.reg18_1.TabIndex = 226
        Me.reg18_1.Text = "12h: Lock Detect"
        Me.reg18_1.UseVisualStyleBackColor = True
        '
        'reg18_0
        '
        Me.reg18_0.AutoSize = True
        Me.reg18_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg18_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg18_0.Location = New System.Drawing.Point(13, 20)
        Me.reg18_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg18_0.Name = "reg18_0"
        Me.reg18_0.Size = New System.Drawing.Size(109, 21)
        Me.reg18_0.TabIndex = 225
        Me.reg18_0.Text = "12h[0]: GPO"
        Me.reg18_0.UseVisualStyleBackColor = True
        '
        'reg19_16
        '
        Me.reg19_16.AutoSize = True
        Me.reg19_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg19_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg19_16.Location = New System.Drawing.Point(16, 101)
        Me.reg19_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_16.Name = "reg19_16"
        Me.reg19_16.Size = New System.Drawing.Size(120, 21)
        Me.reg19_16.TabIndex = 224
        Me.reg19_16.Text = "[16]: Bist Busy"
        Me.reg19_16.UseVisualStyleBackColor = True
        '
        'reg19_15_to_0
        '
        Me.reg19_15_to_0.Location = New System.Drawing.Point(13, 69)
        Me.reg19_15_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_15_to_0.Name = "reg19_15_to_0"
        Me.reg19_15_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg19_15_to_0.TabIndex = 223
        '
        'reg11_21_to_20
        '
        Me.reg11_21_to_20.FormattingEnabled = True
        Me.reg11_21_to_20.Items.AddRange(New Object() {"00: Short (Default)", "01: Med", "10: Long", "11: Longest"})
        Me.reg11_21_to_20.Location = New System.Drawing.Point(8, 239)
        Me.reg11_21_to_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_21_to_20.Name = "reg11_21_to_20"
        Me.reg11_21_to_20.Size = New System.Drawing.Size(117, 24)
        Me.reg11_21_to_20.TabIndex = 223
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(115, 73)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(143, 17)
        Me.Label18.TabIndex = 222
        Me.Label18.Text = "[15:0] BIST Signature"
        '
        'reg20_2_to_0
        '
        Me.reg20_2_to_0.Location = New System.Drawing.Point(13, 126)
        Me.reg20_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_2_to_0.Name = "reg20_2_to_0"
        Me.reg20_2_to_0.Size = New System.Drawing.Size(92, 22)
        Me.reg20_2_to_0.TabIndex = 220
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox15.Controls.Add(Me.reg20_3)
        Me.GroupBox15.Controls.Add(Me.reg18_1)
        Me.GroupBox15.Controls.Add(Me.reg18_0)
        Me.GroupBox15.Controls.Add(Me.reg19_16)
        Me.GroupBox15.Controls.Add(Me.reg19_15_to_0)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Controls.Add(Me.reg20_2_to_0)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.cmd_reg_18_read)
        Me.GroupBox15.Location = New System.Drawing.Point(983, 496)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(315, 190)
        Me.GroupBox15.TabIndex = 237
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Read Only Registers 12H-14H"
        '
        'reg20_3
        '
        Me.reg20_3.AutoSize = True
        Me.reg20_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg20_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg20_3.Location = New System.Drawing.Point(13, 156)
        Me.reg20_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_3.Name = "reg20_3"
        Me.reg20_3.Size = New System.Drawing.Size(148, 21)
        Me.reg20_3.TabIndex = 227
        Me.reg20_3.Text = "Training Busy Flag"
        Me.reg20_3.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(120, 130)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(137, 17)
        Me.Label17.TabIndex = 219
        Me.Label17.Text = "[2:0] Training Speed"
        '
        'cmd_reg_18_read
        '
        Me.cmd_reg_18_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_18_read.Location = New System.Drawing.Point(229, 17)
        Me.cmd_reg_18_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_18_read.Name = "cmd_reg_18_read"
        Me.cmd_reg_18_read.Size = New System.Drawing.Size(75, 28)
        Me.cmd_reg_18_read.TabIndex = 94
        Me.cmd_reg_18_read.Text = "Read All"
        Me.cmd_reg_18_read.UseVisualStyleBackColor = True
        '
        'reg15_4_to_0
        '
        Me.reg15_4_to_0.FormattingEnabled = True
        Me.reg15_4_to_0.Items.AddRange(New Object() {"0: Static test", "1: Lock detect", "2: Oneshot trig", "3: Oneshot pulse", "4: RingOsc test", "5: Pullup Hard from FL", "6: Pulldn Hard from DL", "7: Vtune busy", "8: clk_xtal", "9: clk_rdiv", "10: clk_vdiv", "11: clk sd from vdiv", "12: clk aux", "13: spivco_clk", "14: spivco_ena", "15: spivco_dout", "16: pfd dn", "17: pfd up", "18: clk_sd3_dly", "19: clk_sd3_core", "20: autostr int", "21: autostr frac", "22: autostr vcospi", "23: SPI LE", "24: VDIV syncrst", "25: seed_load_str", "26: 0", "27: 0", "28: 0", "29: 0", "30: spi_outbuff_en", "31: soft_rstb", ""})
        Me.reg15_4_to_0.Location = New System.Drawing.Point(8, 17)
        Me.reg15_4_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_4_to_0.Name = "reg15_4_to_0"
        Me.reg15_4_to_0.Size = New System.Drawing.Size(149, 24)
        Me.reg15_4_to_0.TabIndex = 202
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(159, 22)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 15)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "GPO Select [4:0]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(131, 242)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(179, 17)
        Me.Label7.TabIndex = 224
        Me.Label7.Text = "Divider Pulse Width [21:20]"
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
        Me.GroupBox14.Location = New System.Drawing.Point(983, 364)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(315, 124)
        Me.GroupBox14.TabIndex = 236
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Register 0FH: GPO/LDO/SDO Select"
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
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.reg11_8_to_7)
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
        Me.GroupBox1.Location = New System.Drawing.Point(975, 17)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(323, 265)
        Me.GroupBox1.TabIndex = 225
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Register 0Bh: PFD/CP Control"
        '
        'reg00_0
        '
        Me.reg00_0.AutoSize = True
        Me.reg00_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg00_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg00_0.Location = New System.Drawing.Point(19, 23)
        Me.reg00_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg00_0.Name = "reg00_0"
        Me.reg00_0.Size = New System.Drawing.Size(194, 21)
        Me.reg00_0.TabIndex = 91
        Me.reg00_0.Text = "05: Reset Strobe Register"
        Me.reg00_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_00_write
        '
        Me.cmd_reg_00_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_00_write.Location = New System.Drawing.Point(244, 17)
        Me.cmd_reg_00_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_00_write.Name = "cmd_reg_00_write"
        Me.cmd_reg_00_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_00_write.TabIndex = 88
        Me.cmd_reg_00_write.Text = "Write"
        Me.cmd_reg_00_write.UseVisualStyleBackColor = True
        '
        'cmd_read_all
        '
        Me.cmd_read_all.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_read_all.Location = New System.Drawing.Point(983, 693)
        Me.cmd_read_all.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.Size = New System.Drawing.Size(147, 52)
        Me.cmd_read_all.TabIndex = 230
        Me.cmd_read_all.Text = "Read All Registers"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.reg02_13_to_0)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_write)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_read)
        Me.GroupBox9.Location = New System.Drawing.Point(16, 475)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(315, 85)
        Me.GroupBox9.TabIndex = 229
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Register 02h:Reference Divider Setpoint"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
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
        Me.cmd_reg_02_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_02_write.Location = New System.Drawing.Point(241, 50)
        Me.cmd_reg_02_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_write.Name = "cmd_reg_02_write"
        Me.cmd_reg_02_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_write.TabIndex = 69
        Me.cmd_reg_02_write.Text = "Write"
        Me.cmd_reg_02_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_02_read
        '
        Me.cmd_reg_02_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_02_read.Location = New System.Drawing.Point(241, 15)
        Me.cmd_reg_02_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_read.Name = "cmd_reg_02_read"
        Me.cmd_reg_02_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_read.TabIndex = 68
        Me.cmd_reg_02_read.Text = "Read"
        Me.cmd_reg_02_read.UseVisualStyleBackColor = True
        '
        'reg07_2_to_0
        '
        Me.reg07_2_to_0.FormattingEnabled = True
        Me.reg07_2_to_0.Items.AddRange(New Object() {"0: 5", "1: 32", "2: 96", "3: 256", "4: 512", "5: 2048", "6: 8192", "7: 65535"})
        Me.reg07_2_to_0.Location = New System.Drawing.Point(8, 18)
        Me.reg07_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_2_to_0.Name = "reg07_2_to_0"
        Me.reg07_2_to_0.Size = New System.Drawing.Size(95, 24)
        Me.reg07_2_to_0.TabIndex = 194
        '
        'cmd_reg_07_write
        '
        Me.cmd_reg_07_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_07_write.Location = New System.Drawing.Point(248, 82)
        Me.cmd_reg_07_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_07_write.Name = "cmd_reg_07_write"
        Me.cmd_reg_07_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_07_write.TabIndex = 190
        Me.cmd_reg_07_write.Text = "Write"
        Me.cmd_reg_07_write.UseVisualStyleBackColor = True
        '
        'reg07_6
        '
        Me.reg07_6.AutoSize = True
        Me.reg07_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_6.Location = New System.Drawing.Point(8, 116)
        Me.reg07_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_6.Name = "reg07_6"
        Me.reg07_6.Size = New System.Drawing.Size(277, 21)
        Me.reg07_6.TabIndex = 191
        Me.reg07_6.Text = "6:  Digital (1) or Analog (0) LD timer sel"
        Me.reg07_6.UseVisualStyleBackColor = True
        '
        'reg07_13
        '
        Me.reg07_13.AutoSize = True
        Me.reg07_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_13.Location = New System.Drawing.Point(8, 225)
        Me.reg07_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_13.Name = "reg07_13"
        Me.reg07_13.Size = New System.Drawing.Size(281, 21)
        Me.reg07_13.TabIndex = 189
        Me.reg07_13.Text = "13: Reattempt lock when LD falls (once)"
        Me.reg07_13.UseVisualStyleBackColor = True
        '
        'reg07_11_to_10
        '
        Me.reg07_11_to_10.FormattingEnabled = True
        Me.reg07_11_to_10.Items.AddRange(New Object() {"00: Fastest", "01: Slower", "10: Slower", "11: Slowest"})
        Me.reg07_11_to_10.Location = New System.Drawing.Point(8, 176)
        Me.reg07_11_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_11_to_10.Name = "reg07_11_to_10"
        Me.reg07_11_to_10.Size = New System.Drawing.Size(72, 24)
        Me.reg07_11_to_10.TabIndex = 134
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(84, 181)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(162, 17)
        Me.Label57.TabIndex = 133
        Me.Label57.Text = " Ring Osc Config [11:10]"
        '
        'reg07_3
        '
        Me.reg07_3.AutoSize = True
        Me.reg07_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_3.Location = New System.Drawing.Point(8, 57)
        Me.reg07_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_3.Name = "reg07_3"
        Me.reg07_3.Size = New System.Drawing.Size(220, 21)
        Me.reg07_3.TabIndex = 188
        Me.reg07_3.Text = "3: Enable Internal Lock Detect"
        Me.reg07_3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(13, 26)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 17)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "intg [18:0]d"
        '
        'reg03_18_to_0
        '
        Me.reg03_18_to_0.Location = New System.Drawing.Point(13, 48)
        Me.reg03_18_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg03_18_to_0.Name = "reg03_18_to_0"
        Me.reg03_18_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg03_18_to_0.TabIndex = 74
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
        'cmd_reg_04_fractohex
        '
        Me.cmd_reg_04_fractohex.ImeMode = System.Windows.Forms.ImeMode.NoControl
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
        Me.cmd_reg_04_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_write.Location = New System.Drawing.Point(241, 98)
        Me.cmd_reg_04_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_write.Name = "cmd_reg_04_write"
        Me.cmd_reg_04_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_04_write.TabIndex = 69
        Me.cmd_reg_04_write.Text = "Write"
        Me.cmd_reg_04_write.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_write)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_read)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 676)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(317, 178)
        Me.GroupBox6.TabIndex = 227
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Register 04h: DSM Frac Divider Setpoint"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.reg00_0)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_00_write)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 114)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(317, 57)
        Me.GroupBox2.TabIndex = 231
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Register 00h: Strobe Register"
        '
        'cmd_reg_03_read
        '
        Me.cmd_reg_03_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_03_read.Location = New System.Drawing.Point(241, 16)
        Me.cmd_reg_03_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_read.Name = "cmd_reg_03_read"
        Me.cmd_reg_03_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_read.TabIndex = 68
        Me.cmd_reg_03_read.Text = "Read"
        Me.cmd_reg_03_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_03_write
        '
        Me.cmd_reg_03_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_03_write.Location = New System.Drawing.Point(241, 48)
        Me.cmd_reg_03_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_write.Name = "cmd_reg_03_write"
        Me.cmd_reg_03_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_write.TabIndex = 69
        Me.cmd_reg_03_write.Text = "Write"
        Me.cmd_reg_03_write.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.reg03_18_to_0)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_write)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_read)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 587)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(317, 81)
        Me.GroupBox8.TabIndex = 228
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Register 03h:SD Integer Divider"
        '
        'reg07_5
        '
        Me.reg07_5.AutoSize = True
        Me.reg07_5.Enabled = False
        Me.reg07_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_5.Location = New System.Drawing.Point(8, 95)
        Me.reg07_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_5.Name = "reg07_5"
        Me.reg07_5.Size = New System.Drawing.Size(167, 21)
        Me.reg07_5.TabIndex = 190
        Me.reg07_5.Text = "5: Reserved Default = 0"
        Me.reg07_5.UseCompatibleTextRendering = True
        Me.reg07_5.UseVisualStyleBackColor = True
        '
        'reg07_4
        '
        Me.reg07_4.AutoSize = True
        Me.reg07_4.Enabled = False
        Me.reg07_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg07_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_4.Location = New System.Drawing.Point(8, 76)
        Me.reg07_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_4.Name = "reg07_4"
        Me.reg07_4.Size = New System.Drawing.Size(180, 21)
        Me.reg07_4.TabIndex = 189
        Me.reg07_4.Text = "4: Reserved Default = 0"
        Me.reg07_4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Controls.Add(Me.reg07_2_to_0)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_write)
        Me.GroupBox4.Controls.Add(Me.reg07_6)
        Me.GroupBox4.Controls.Add(Me.reg07_13)
        Me.GroupBox4.Controls.Add(Me.reg07_11_to_10)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.reg07_3)
        Me.GroupBox4.Controls.Add(Me.reg07_4)
        Me.GroupBox4.Controls.Add(Me.reg07_5)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_read)
        Me.GroupBox4.Controls.Add(Me.reg07_12)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.reg07_9_to_7)
        Me.GroupBox4.Location = New System.Drawing.Point(339, 608)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(312, 247)
        Me.GroupBox4.TabIndex = 232
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Register 07h: Lock Detect"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(101, 22)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(162, 17)
        Me.Label56.TabIndex = 186
        Me.Label56.Text = " lock detect counts[2:0]h"
        '
        'cmd_reg_07_read
        '
        Me.cmd_reg_07_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_07_read.Location = New System.Drawing.Point(248, 44)
        Me.cmd_reg_07_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_07_read.Name = "cmd_reg_07_read"
        Me.cmd_reg_07_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_07_read.TabIndex = 68
        Me.cmd_reg_07_read.Text = "Read"
        Me.cmd_reg_07_read.UseVisualStyleBackColor = True
        '
        'reg07_12
        '
        Me.reg07_12.AutoSize = True
        Me.reg07_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg07_12.Location = New System.Drawing.Point(8, 203)
        Me.reg07_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_12.Name = "reg07_12"
        Me.reg07_12.Size = New System.Drawing.Size(257, 21)
        Me.reg07_12.TabIndex = 188
        Me.reg07_12.Text = "12:  Ring Osc Test Mode (1 Enable)"
        Me.reg07_12.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(92, 151)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(154, 17)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "On Shot  Duration [9:7]"
        '
        'reg07_9_to_7
        '
        Me.reg07_9_to_7.FormattingEnabled = True
        Me.reg07_9_to_7.Items.AddRange(New Object() {"000: 1/2 cycle", "001: 1 cycle", "010: 2 cycles", "011: 4 cycles", "100: 8 cycle", "101: 16 cycles", "110: 32 cycles", "111: 64 cycles"})
        Me.reg07_9_to_7.Location = New System.Drawing.Point(8, 146)
        Me.reg07_9_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_9_to_7.Name = "reg07_9_to_7"
        Me.reg07_9_to_7.Size = New System.Drawing.Size(72, 24)
        Me.reg07_9_to_7.TabIndex = 187
        '
        'cmd_efrom_gui
        '
        Me.cmd_efrom_gui.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_efrom_gui.Location = New System.Drawing.Point(1149, 693)
        Me.cmd_efrom_gui.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_efrom_gui.Name = "cmd_efrom_gui"
        Me.cmd_efrom_gui.Size = New System.Drawing.Size(147, 52)
        Me.cmd_efrom_gui.TabIndex = 242
        Me.cmd_efrom_gui.Text = "Manage EFROM"
        Me.cmd_efrom_gui.UseVisualStyleBackColor = True
        '
        'DetailSettings97318
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1304, 863)
        Me.Controls.Add(Me.cmd_efrom_gui)
        Me.Controls.Add(Me.cmd_open_Main)
        Me.Controls.Add(Me.group_reg01)
        Me.Controls.Add(Me.group_reg09)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button_Clear_Reg_History)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmd_read_all)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "DetailSettings97318"
        Me.Text = "Detailed Settings 97318"
        Me.group_reg01.ResumeLayout(False)
        Me.group_reg01.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.group_reg09.ResumeLayout(False)
        Me.group_reg09.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
