Partial Class DetailedSettings703
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettings703))
        Me.reg07_15 = New System.Windows.Forms.CheckBox()
        Me.reg05_23_to_0frac = New System.Windows.Forms.MaskedTextBox()
        Me.reg05_23_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_07_write = New System.Windows.Forms.Button()
        Me.reg07_14 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.reg07_09_to_08 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.cmd_reg_05_hextofrac = New System.Windows.Forms.Button()
        Me.cmd_reg_05_fractohex = New System.Windows.Forms.Button()
        Me.cmd_reg_05_write = New System.Windows.Forms.Button()
        Me.reg07_03 = New System.Windows.Forms.CheckBox()
        Me.reg07_04 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_05_read = New System.Windows.Forms.Button()
        Me.reg07_11 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cmd_reg_07_read = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.reg07_21 = New System.Windows.Forms.CheckBox()
        Me.reg07_20 = New System.Windows.Forms.CheckBox()
        Me.reg07_19 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.reg07_18_to_16 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.reg07_13_to_12 = New System.Windows.Forms.ComboBox()
        Me.reg07_02_to_00 = New System.Windows.Forms.ComboBox()
        Me.reg07_10 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.reg07_07_to_05 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_00_write = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.reg04_23_to_0frac = New System.Windows.Forms.MaskedTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.reg04_23_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmd_reg_04_hextofrac = New System.Windows.Forms.Button()
        Me.reg03_15_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_03_write = New System.Windows.Forms.Button()
        Me.reg00_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_03_read = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_02_write = New System.Windows.Forms.Button()
        Me.cmd_reg_02_read = New System.Windows.Forms.Button()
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
        Me.Label11 = New System.Windows.Forms.Label()
        Me.reg12_15_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.cmd_reg_12_read = New System.Windows.Forms.Button()
        Me.cmd_reg_15_read = New System.Windows.Forms.Button()
        Me.cmd_open_Main = New System.Windows.Forms.Button()
        Me.reg15_5 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_15_write = New System.Windows.Forms.Button()
        Me.reg15_9 = New System.Windows.Forms.CheckBox()
        Me.reg15_8 = New System.Windows.Forms.CheckBox()
        Me.reg15_7 = New System.Windows.Forms.CheckBox()
        Me.reg15_6 = New System.Windows.Forms.CheckBox()
        Me.reg15_4_to_0 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.reg10_23_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.reg08_19 = New System.Windows.Forms.CheckBox()
        Me.reg08_18 = New System.Windows.Forms.CheckBox()
        Me.reg08_17 = New System.Windows.Forms.CheckBox()
        Me.reg08_16 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_10_write = New System.Windows.Forms.Button()
        Me.reg08_9 = New System.Windows.Forms.CheckBox()
        Me.reg08_8 = New System.Windows.Forms.CheckBox()
        Me.reg08_7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.reg08_15_13 = New System.Windows.Forms.Label()
        Me.reg08_15_to_13 = New System.Windows.Forms.ComboBox()
        Me.reg08_12_10 = New System.Windows.Forms.Label()
        Me.reg08_12_to_10 = New System.Windows.Forms.ComboBox()
        Me.reg08_6 = New System.Windows.Forms.CheckBox()
        Me.reg08_5 = New System.Windows.Forms.CheckBox()
        Me.reg08_4 = New System.Windows.Forms.CheckBox()
        Me.reg08_3 = New System.Windows.Forms.CheckBox()
        Me.reg08_2 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_08_write = New System.Windows.Forms.Button()
        Me.cmd_reg_08_read = New System.Windows.Forms.Button()
        Me.reg08_1 = New System.Windows.Forms.CheckBox()
        Me.reg08_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_10_read = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_04_read = New System.Windows.Forms.Button()
        Me.reg09_6_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg09_13_to_7 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_09_read = New System.Windows.Forms.Button()
        Me.cmd_reg_09_write = New System.Windows.Forms.Button()
        Me.group_reg09 = New System.Windows.Forms.GroupBox()
        Me.reg09_23 = New System.Windows.Forms.CheckBox()
        Me.reg09_22 = New System.Windows.Forms.CheckBox()
        Me.reg09_21 = New System.Windows.Forms.CheckBox()
        Me.reg09_20_14 = New System.Windows.Forms.Label()
        Me.reg09_20_to_14 = New System.Windows.Forms.ComboBox()
        Me.reg09_6_0 = New System.Windows.Forms.Label()
        Me.reg9_13_7 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.reg06_20 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.reg06_16_to_15 = New System.Windows.Forms.ComboBox()
        Me.reg06_1 = New System.Windows.Forms.CheckBox()
        Me.reg06_23 = New System.Windows.Forms.CheckBox()
        Me.reg06_22 = New System.Windows.Forms.CheckBox()
        Me.reg06_21 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.reg06_18_to_17 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.reg06_12_to_11 = New System.Windows.Forms.ComboBox()
        Me.reg06_4_to_2 = New System.Windows.Forms.ComboBox()
        Me.reg06_0 = New System.Windows.Forms.CheckBox()
        Me.reg06_19 = New System.Windows.Forms.CheckBox()
        Me.reg06_14 = New System.Windows.Forms.CheckBox()
        Me.reg06_13 = New System.Windows.Forms.CheckBox()
        Me.reg06_10 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_06_write = New System.Windows.Forms.Button()
        Me.cmd_reg_06_read = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.reg06_7_to_5 = New System.Windows.Forms.ComboBox()
        Me.reg06_09 = New System.Windows.Forms.CheckBox()
        Me.reg06_08 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_04_fractohex = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_04_write = New System.Windows.Forms.Button()
        Me.reg11_5 = New System.Windows.Forms.CheckBox()
        Me.reg11_6 = New System.Windows.Forms.CheckBox()
        Me.reg11_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.reg11_18 = New System.Windows.Forms.CheckBox()
        Me.reg11_17 = New System.Windows.Forms.CheckBox()
        Me.reg11_16_15 = New System.Windows.Forms.Label()
        Me.reg11_16_to_15 = New System.Windows.Forms.ComboBox()
        Me.reg11_14_13 = New System.Windows.Forms.Label()
        Me.reg11_14_to_13 = New System.Windows.Forms.ComboBox()
        Me.reg11_12_10 = New System.Windows.Forms.Label()
        Me.reg11_12_to_10 = New System.Windows.Forms.ComboBox()
        Me.reg11_9 = New System.Windows.Forms.CheckBox()
        Me.reg11_8 = New System.Windows.Forms.CheckBox()
        Me.reg11_7 = New System.Windows.Forms.CheckBox()
        Me.reg11_4 = New System.Windows.Forms.CheckBox()
        Me.reg11_3 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_11_write = New System.Windows.Forms.Button()
        Me.cmd_reg_11_read = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reg13_23_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_13_write = New System.Windows.Forms.Button()
        Me.cmd_reg_13_read = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.cmd_reg_14_read = New System.Windows.Forms.Button()
        Me.reg14_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_14_write = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.reg19_16 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.reg19_15_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_19_read = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.reg18_2 = New System.Windows.Forms.CheckBox()
        Me.reg18_1 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_18_read = New System.Windows.Forms.Button()
        Me.reg18_0 = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.reg20_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg20_3 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_20_read = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.group_reg01.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.group_reg09.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.SuspendLayout()
        '
        'reg07_15
        '
        Me.reg07_15.AutoSize = True
        Me.reg07_15.Location = New System.Drawing.Point(8, 240)
        Me.reg07_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_15.Name = "reg07_15"
        Me.reg07_15.Size = New System.Drawing.Size(127, 21)
        Me.reg07_15.TabIndex = 191
        Me.reg07_15.Text = "15: Reserved 1"
        Me.reg07_15.UseVisualStyleBackColor = True
        '
        'reg05_23_to_0frac
        '
        Me.reg05_23_to_0frac.Location = New System.Drawing.Point(13, 110)
        Me.reg05_23_to_0frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_23_to_0frac.Name = "reg05_23_to_0frac"
        Me.reg05_23_to_0frac.Size = New System.Drawing.Size(148, 22)
        Me.reg05_23_to_0frac.TabIndex = 78
        '
        'reg05_23_to_0
        '
        Me.reg05_23_to_0.Location = New System.Drawing.Point(15, 18)
        Me.reg05_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg05_23_to_0.Name = "reg05_23_to_0"
        Me.reg05_23_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg05_23_to_0.TabIndex = 74
        '
        'cmd_reg_07_write
        '
        Me.cmd_reg_07_write.Location = New System.Drawing.Point(239, 318)
        Me.cmd_reg_07_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_07_write.Name = "cmd_reg_07_write"
        Me.cmd_reg_07_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_07_write.TabIndex = 190
        Me.cmd_reg_07_write.Text = "Write"
        Me.cmd_reg_07_write.UseVisualStyleBackColor = True
        '
        'reg07_14
        '
        Me.reg07_14.AutoSize = True
        Me.reg07_14.Location = New System.Drawing.Point(8, 220)
        Me.reg07_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_14.Name = "reg07_14"
        Me.reg07_14.Size = New System.Drawing.Size(127, 21)
        Me.reg07_14.TabIndex = 189
        Me.reg07_14.Text = "14: Reserved 1"
        Me.reg07_14.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(168, 23)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 17)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "seed {23:0}hex"
        '
        'reg07_09_to_08
        '
        Me.reg07_09_to_08.FormattingEnabled = True
        Me.reg07_09_to_08.Items.AddRange(New Object() {"00: Fastest", "01: Slower", "10: Slower", "11: Slowest"})
        Me.reg07_09_to_08.Location = New System.Drawing.Point(8, 122)
        Me.reg07_09_to_08.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_09_to_08.Name = "reg07_09_to_08"
        Me.reg07_09_to_08.Size = New System.Drawing.Size(96, 24)
        Me.reg07_09_to_08.TabIndex = 134
        Me.reg07_09_to_08.Text = "."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(107, 130)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(104, 17)
        Me.Label57.TabIndex = 133
        Me.Label57.Text = "Dont Care [9:8]"
        '
        'cmd_reg_05_hextofrac
        '
        Me.cmd_reg_05_hextofrac.Location = New System.Drawing.Point(13, 79)
        Me.cmd_reg_05_hextofrac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_hextofrac.Name = "cmd_reg_05_hextofrac"
        Me.cmd_reg_05_hextofrac.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_05_hextofrac.TabIndex = 77
        Me.cmd_reg_05_hextofrac.Text = "To Frac"
        Me.cmd_reg_05_hextofrac.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_fractohex
        '
        Me.cmd_reg_05_fractohex.Location = New System.Drawing.Point(13, 48)
        Me.cmd_reg_05_fractohex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_fractohex.Name = "cmd_reg_05_fractohex"
        Me.cmd_reg_05_fractohex.Size = New System.Drawing.Size(149, 28)
        Me.cmd_reg_05_fractohex.TabIndex = 76
        Me.cmd_reg_05_fractohex.Text = "To Hex"
        Me.cmd_reg_05_fractohex.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_write
        '
        Me.cmd_reg_05_write.Location = New System.Drawing.Point(248, 80)
        Me.cmd_reg_05_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_write.Name = "cmd_reg_05_write"
        Me.cmd_reg_05_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_05_write.TabIndex = 69
        Me.cmd_reg_05_write.Text = "Write"
        Me.cmd_reg_05_write.UseVisualStyleBackColor = True
        '
        'reg07_03
        '
        Me.reg07_03.AutoSize = True
        Me.reg07_03.Location = New System.Drawing.Point(7, 53)
        Me.reg07_03.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_03.Name = "reg07_03"
        Me.reg07_03.Size = New System.Drawing.Size(127, 21)
        Me.reg07_03.TabIndex = 188
        Me.reg07_03.Text = "03: Reserved 0"
        Me.reg07_03.UseVisualStyleBackColor = True
        '
        'reg07_04
        '
        Me.reg07_04.AutoSize = True
        Me.reg07_04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg07_04.Location = New System.Drawing.Point(7, 74)
        Me.reg07_04.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_04.Name = "reg07_04"
        Me.reg07_04.Size = New System.Drawing.Size(127, 21)
        Me.reg07_04.TabIndex = 189
        Me.reg07_04.Text = "04: Reserved 0"
        Me.reg07_04.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_read
        '
        Me.cmd_reg_05_read.Location = New System.Drawing.Point(248, 48)
        Me.cmd_reg_05_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_05_read.Name = "cmd_reg_05_read"
        Me.cmd_reg_05_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_05_read.TabIndex = 68
        Me.cmd_reg_05_read.Text = "Read"
        Me.cmd_reg_05_read.UseVisualStyleBackColor = True
        '
        'reg07_11
        '
        Me.reg07_11.AutoSize = True
        Me.reg07_11.Location = New System.Drawing.Point(8, 169)
        Me.reg07_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_11.Name = "reg07_11"
        Me.reg07_11.Size = New System.Drawing.Size(138, 21)
        Me.reg07_11.TabIndex = 190
        Me.reg07_11.Text = "11: Master LKD en"
        Me.reg07_11.UseCompatibleTextRendering = True
        Me.reg07_11.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(168, 113)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 17)
        Me.Label16.TabIndex = 79
        Me.Label16.Text = "seed {23:0} frac"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(109, 30)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(155, 17)
        Me.Label56.TabIndex = 186
        Me.Label56.Text = "Lock detect counts[2:0]"
        '
        'cmd_reg_07_read
        '
        Me.cmd_reg_07_read.Location = New System.Drawing.Point(239, 287)
        Me.cmd_reg_07_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_07_read.Name = "cmd_reg_07_read"
        Me.cmd_reg_07_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_07_read.TabIndex = 68
        Me.cmd_reg_07_read.Text = "Read"
        Me.cmd_reg_07_read.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Controls.Add(Me.reg07_21)
        Me.GroupBox4.Controls.Add(Me.reg07_20)
        Me.GroupBox4.Controls.Add(Me.reg07_19)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.reg07_18_to_16)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.reg07_13_to_12)
        Me.GroupBox4.Controls.Add(Me.reg07_02_to_00)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_write)
        Me.GroupBox4.Controls.Add(Me.reg07_15)
        Me.GroupBox4.Controls.Add(Me.reg07_14)
        Me.GroupBox4.Controls.Add(Me.reg07_09_to_08)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.reg07_03)
        Me.GroupBox4.Controls.Add(Me.reg07_04)
        Me.GroupBox4.Controls.Add(Me.reg07_11)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.cmd_reg_07_read)
        Me.GroupBox4.Controls.Add(Me.reg07_10)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.reg07_07_to_05)
        Me.GroupBox4.Location = New System.Drawing.Point(327, 448)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(312, 411)
        Me.GroupBox4.TabIndex = 211
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Reg 07: LKD/CSP Register"
        '
        'reg07_21
        '
        Me.reg07_21.AutoSize = True
        Me.reg07_21.Location = New System.Drawing.Point(8, 327)
        Me.reg07_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_21.Name = "reg07_21"
        Me.reg07_21.Size = New System.Drawing.Size(176, 21)
        Me.reg07_21.TabIndex = 199
        Me.reg07_21.Text = "21: CSP Conserv mode"
        Me.reg07_21.UseVisualStyleBackColor = True
        '
        'reg07_20
        '
        Me.reg07_20.AutoSize = True
        Me.reg07_20.Location = New System.Drawing.Point(8, 309)
        Me.reg07_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_20.Name = "reg07_20"
        Me.reg07_20.Size = New System.Drawing.Size(196, 21)
        Me.reg07_20.TabIndex = 198
        Me.reg07_20.Text = "20: Lock Detect Train Req"
        Me.reg07_20.UseVisualStyleBackColor = True
        '
        'reg07_19
        '
        Me.reg07_19.AutoSize = True
        Me.reg07_19.Location = New System.Drawing.Point(8, 289)
        Me.reg07_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_19.Name = "reg07_19"
        Me.reg07_19.Size = New System.Drawing.Size(127, 21)
        Me.reg07_19.TabIndex = 197
        Me.reg07_19.Text = "19: Reserved 0"
        Me.reg07_19.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(117, 267)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(123, 17)
        Me.Label22.TabIndex = 196
        Me.Label22.Text = "Don't Care [18:16]"
        '
        'reg07_18_to_16
        '
        Me.reg07_18_to_16.FormattingEnabled = True
        Me.reg07_18_to_16.Items.AddRange(New Object() {"000: 16ns", "001: 11.5ns", "010: ", "011: ", "100: ", "101:", "110: 6.9ns", "111: 6.3ns"})
        Me.reg07_18_to_16.Location = New System.Drawing.Point(9, 261)
        Me.reg07_18_to_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_18_to_16.Name = "reg07_18_to_16"
        Me.reg07_18_to_16.Size = New System.Drawing.Size(103, 24)
        Me.reg07_18_to_16.TabIndex = 195
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(193, 196)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 17)
        Me.Label7.TabIndex = 194
        Me.Label7.Text = "Dig CSP [13:12]"
        '
        'reg07_13_to_12
        '
        Me.reg07_13_to_12.FormattingEnabled = True
        Me.reg07_13_to_12.Items.AddRange(New Object() {"00: disabled", "01: pherr > 2ns", "10: pherr > 6ns", "11: pherr > 10ns"})
        Me.reg07_13_to_12.Location = New System.Drawing.Point(8, 192)
        Me.reg07_13_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_13_to_12.Name = "reg07_13_to_12"
        Me.reg07_13_to_12.Size = New System.Drawing.Size(183, 24)
        Me.reg07_13_to_12.TabIndex = 193
        '
        'reg07_02_to_00
        '
        Me.reg07_02_to_00.FormattingEnabled = True
        Me.reg07_02_to_00.Items.AddRange(New Object() {"000: 5", "001: 32", "010: 96", "011: 256", "100: 512", "101: 2048", "110: 8192", "111: 65535"})
        Me.reg07_02_to_00.Location = New System.Drawing.Point(5, 25)
        Me.reg07_02_to_00.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_02_to_00.Name = "reg07_02_to_00"
        Me.reg07_02_to_00.Size = New System.Drawing.Size(97, 24)
        Me.reg07_02_to_00.TabIndex = 192
        '
        'reg07_10
        '
        Me.reg07_10.AutoSize = True
        Me.reg07_10.Location = New System.Drawing.Point(8, 150)
        Me.reg07_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_10.Name = "reg07_10"
        Me.reg07_10.Size = New System.Drawing.Size(164, 21)
        Me.reg07_10.TabIndex = 188
        Me.reg07_10.Text = "10:  Proccess test En"
        Me.reg07_10.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(107, 98)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(104, 17)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "Dont Care [7:5]"
        '
        'reg07_07_to_05
        '
        Me.reg07_07_to_05.FormattingEnabled = True
        Me.reg07_07_to_05.Items.AddRange(New Object() {"000:", "001:", "010: ", "011: ", "100: ", "101:", "110: ", "111: "})
        Me.reg07_07_to_05.Location = New System.Drawing.Point(7, 94)
        Me.reg07_07_to_05.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg07_07_to_05.Name = "reg07_07_to_05"
        Me.reg07_07_to_05.Size = New System.Drawing.Size(97, 24)
        Me.reg07_07_to_05.TabIndex = 187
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
        Me.GroupBox3.Location = New System.Drawing.Point(11, 694)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(312, 165)
        Me.GroupBox3.TabIndex = 210
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reg 05: SD Seed Register"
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
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(160, 103)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 17)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "frac"
        '
        'reg04_23_to_0frac
        '
        Me.reg04_23_to_0frac.Location = New System.Drawing.Point(5, 98)
        Me.reg04_23_to_0frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg04_23_to_0frac.Name = "reg04_23_to_0frac"
        Me.reg04_23_to_0frac.Size = New System.Drawing.Size(148, 22)
        Me.reg04_23_to_0frac.TabIndex = 75
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(161, 20)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 17)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "hex"
        '
        'reg04_23_to_0
        '
        Me.reg04_23_to_0.Location = New System.Drawing.Point(5, 16)
        Me.reg04_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg04_23_to_0.Name = "reg04_23_to_0"
        Me.reg04_23_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg04_23_to_0.TabIndex = 73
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
        'cmd_reg_04_hextofrac
        '
        Me.cmd_reg_04_hextofrac.Location = New System.Drawing.Point(5, 70)
        Me.cmd_reg_04_hextofrac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_hextofrac.Name = "cmd_reg_04_hextofrac"
        Me.cmd_reg_04_hextofrac.Size = New System.Drawing.Size(149, 25)
        Me.cmd_reg_04_hextofrac.TabIndex = 72
        Me.cmd_reg_04_hextofrac.Text = "To Frac"
        Me.cmd_reg_04_hextofrac.UseVisualStyleBackColor = True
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
        Me.cmd_reg_03_write.Location = New System.Drawing.Point(251, 46)
        Me.cmd_reg_03_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_write.Name = "cmd_reg_03_write"
        Me.cmd_reg_03_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_write.TabIndex = 69
        Me.cmd_reg_03_write.Text = "Write"
        Me.cmd_reg_03_write.UseVisualStyleBackColor = True
        '
        'reg00_5
        '
        Me.reg00_5.AutoSize = True
        Me.reg00_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg00_5.Location = New System.Drawing.Point(21, 26)
        Me.reg00_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg00_5.Name = "reg00_5"
        Me.reg00_5.Size = New System.Drawing.Size(190, 21)
        Me.reg00_5.TabIndex = 91
        Me.reg00_5.Text = "05: Reset Srobe Register"
        Me.reg00_5.UseVisualStyleBackColor = True
        '
        'cmd_reg_03_read
        '
        Me.cmd_reg_03_read.Location = New System.Drawing.Point(251, 18)
        Me.cmd_reg_03_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_read.Name = "cmd_reg_03_read"
        Me.cmd_reg_03_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_read.TabIndex = 68
        Me.cmd_reg_03_read.Text = "Read"
        Me.cmd_reg_03_read.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(65, 17)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(151, 17)
        Me.Label26.TabIndex = 75
        Me.Label26.Text = "ref divider ratio [13:0]d"
        '
        'reg02_13_to_0
        '
        Me.reg02_13_to_0.Location = New System.Drawing.Point(63, 38)
        Me.reg02_13_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg02_13_to_0.Name = "reg02_13_to_0"
        Me.reg02_13_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg02_13_to_0.TabIndex = 74
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.reg00_5)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_00_write)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 78)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(317, 57)
        Me.GroupBox2.TabIndex = 209
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reg 00: Strobe Register"
        '
        'cmd_read_all
        '
        Me.cmd_read_all.Location = New System.Drawing.Point(953, 690)
        Me.cmd_read_all.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.Size = New System.Drawing.Size(312, 54)
        Me.cmd_read_all.TabIndex = 208
        Me.cmd_read_all.Text = "Read All"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.reg02_13_to_0)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_write)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_read)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 366)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(315, 75)
        Me.GroupBox9.TabIndex = 207
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Reg 02:Reference Divider"
        '
        'cmd_reg_02_write
        '
        Me.cmd_reg_02_write.Location = New System.Drawing.Point(249, 39)
        Me.cmd_reg_02_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_write.Name = "cmd_reg_02_write"
        Me.cmd_reg_02_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_write.TabIndex = 69
        Me.cmd_reg_02_write.Text = "Write"
        Me.cmd_reg_02_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_02_read
        '
        Me.cmd_reg_02_read.Location = New System.Drawing.Point(249, 11)
        Me.cmd_reg_02_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_read.Name = "cmd_reg_02_read"
        Me.cmd_reg_02_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_read.TabIndex = 68
        Me.cmd_reg_02_read.Text = "Read"
        Me.cmd_reg_02_read.UseVisualStyleBackColor = True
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
        Me.group_reg01.Location = New System.Drawing.Point(9, 137)
        Me.group_reg01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Size = New System.Drawing.Size(315, 226)
        Me.group_reg01.TabIndex = 201
        Me.group_reg01.TabStop = False
        Me.group_reg01.Text = "Reg 01: RST Register"
        '
        'cmd_reg_01_write
        '
        Me.cmd_reg_01_write.Location = New System.Drawing.Point(252, 186)
        Me.cmd_reg_01_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_01_write.Name = "cmd_reg_01_write"
        Me.cmd_reg_01_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_01_write.TabIndex = 50
        Me.cmd_reg_01_write.Text = "Write"
        Me.cmd_reg_01_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_01_read
        '
        Me.cmd_reg_01_read.Location = New System.Drawing.Point(252, 156)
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
        Me.reg01_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_10.Location = New System.Drawing.Point(19, 206)
        Me.reg01_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_10.Name = "reg01_10"
        Me.reg01_10.Size = New System.Drawing.Size(197, 21)
        Me.reg01_10.TabIndex = 35
        Me.reg01_10.Text = "10: En Synch Chip Disable"
        Me.reg01_10.UseVisualStyleBackColor = True
        '
        'reg01_9
        '
        Me.reg01_9.AutoSize = True
        Me.reg01_9.Location = New System.Drawing.Point(19, 188)
        Me.reg01_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_9.Name = "reg01_9"
        Me.reg01_9.Size = New System.Drawing.Size(169, 21)
        Me.reg01_9.TabIndex = 34
        Me.reg01_9.Text = "09: keep VCODIVB on"
        Me.reg01_9.UseVisualStyleBackColor = True
        '
        'reg01_8
        '
        Me.reg01_8.AutoSize = True
        Me.reg01_8.Location = New System.Drawing.Point(19, 171)
        Me.reg01_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_8.Name = "reg01_8"
        Me.reg01_8.Size = New System.Drawing.Size(169, 21)
        Me.reg01_8.TabIndex = 33
        Me.reg01_8.Text = "08: keep VCODIVA on"
        Me.reg01_8.UseVisualStyleBackColor = True
        '
        'reg01_0
        '
        Me.reg01_0.AutoSize = True
        Me.reg01_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_0.Location = New System.Drawing.Point(19, 20)
        Me.reg01_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_0.Name = "reg01_0"
        Me.reg01_0.Size = New System.Drawing.Size(163, 21)
        Me.reg01_0.TabIndex = 32
        Me.reg01_0.Text = "00: Enable Pin select"
        Me.reg01_0.UseVisualStyleBackColor = True
        '
        'reg01_1
        '
        Me.reg01_1.AutoSize = True
        Me.reg01_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_1.Location = New System.Drawing.Point(19, 38)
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
        Me.reg01_7.Location = New System.Drawing.Point(19, 153)
        Me.reg01_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_7.Name = "reg01_7"
        Me.reg01_7.Size = New System.Drawing.Size(140, 21)
        Me.reg01_7.TabIndex = 30
        Me.reg01_7.Text = "07: keep GPO on"
        Me.reg01_7.UseVisualStyleBackColor = True
        '
        'reg01_6
        '
        Me.reg01_6.AutoSize = True
        Me.reg01_6.Location = New System.Drawing.Point(19, 134)
        Me.reg01_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_6.Name = "reg01_6"
        Me.reg01_6.Size = New System.Drawing.Size(158, 21)
        Me.reg01_6.TabIndex = 29
        Me.reg01_6.Text = "06: keep VCObuf on"
        Me.reg01_6.UseVisualStyleBackColor = True
        '
        'reg01_5
        '
        Me.reg01_5.AutoSize = True
        Me.reg01_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_5.Location = New System.Drawing.Point(19, 116)
        Me.reg01_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_5.Name = "reg01_5"
        Me.reg01_5.Size = New System.Drawing.Size(173, 21)
        Me.reg01_5.TabIndex = 28
        Me.reg01_5.Text = "05: keep Ref Buffer on"
        Me.reg01_5.UseVisualStyleBackColor = True
        '
        'reg01_4
        '
        Me.reg01_4.AutoSize = True
        Me.reg01_4.Location = New System.Drawing.Point(19, 97)
        Me.reg01_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_4.Name = "reg01_4"
        Me.reg01_4.Size = New System.Drawing.Size(137, 21)
        Me.reg01_4.TabIndex = 27
        Me.reg01_4.Text = "04: keep CHP on"
        Me.reg01_4.UseVisualStyleBackColor = True
        '
        'reg01_3
        '
        Me.reg01_3.AutoSize = True
        Me.reg01_3.Location = New System.Drawing.Point(19, 78)
        Me.reg01_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_3.Name = "reg01_3"
        Me.reg01_3.Size = New System.Drawing.Size(136, 21)
        Me.reg01_3.TabIndex = 26
        Me.reg01_3.Text = "03: keep PFD on"
        Me.reg01_3.UseVisualStyleBackColor = True
        '
        'reg01_2
        '
        Me.reg01_2.AutoSize = True
        Me.reg01_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_2.Location = New System.Drawing.Point(19, 58)
        Me.reg01_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.Size = New System.Drawing.Size(136, 21)
        Me.reg01_2.TabIndex = 25
        Me.reg01_2.Text = "02: keep Bias on"
        Me.reg01_2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 17)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 17)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "Stop Int/Alt Int [15:0]d"
        '
        'reg12_15_to_0
        '
        Me.reg12_15_to_0.Location = New System.Drawing.Point(8, 37)
        Me.reg12_15_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg12_15_to_0.Name = "reg12_15_to_0"
        Me.reg12_15_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg12_15_to_0.TabIndex = 74
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.reg12_15_to_0)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox13.Controls.Add(Me.cmd_reg_12_read)
        Me.GroupBox13.Location = New System.Drawing.Point(953, 5)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(315, 73)
        Me.GroupBox13.TabIndex = 214
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Reg 0C: ALTINT Register"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(161, 39)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 17)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "dec"
        '
        'cmd_reg_12_write
        '
        Me.cmd_reg_12_write.Location = New System.Drawing.Point(245, 39)
        Me.cmd_reg_12_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_write.Name = "cmd_reg_12_write"
        Me.cmd_reg_12_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_write.TabIndex = 69
        Me.cmd_reg_12_write.Text = "Write"
        Me.cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_12_read
        '
        Me.cmd_reg_12_read.Location = New System.Drawing.Point(245, 11)
        Me.cmd_reg_12_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_read.Name = "cmd_reg_12_read"
        Me.cmd_reg_12_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_read.TabIndex = 68
        Me.cmd_reg_12_read.Text = "Read"
        Me.cmd_reg_12_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_read
        '
        Me.cmd_reg_15_read.Location = New System.Drawing.Point(244, 98)
        Me.cmd_reg_15_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_read.Name = "cmd_reg_15_read"
        Me.cmd_reg_15_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_15_read.TabIndex = 94
        Me.cmd_reg_15_read.Text = "Read"
        Me.cmd_reg_15_read.UseVisualStyleBackColor = True
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.Location = New System.Drawing.Point(955, 804)
        Me.cmd_open_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(312, 50)
        Me.cmd_open_Main.TabIndex = 218
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
        '
        'reg15_5
        '
        Me.reg15_5.AutoSize = True
        Me.reg15_5.Location = New System.Drawing.Point(11, 57)
        Me.reg15_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_5.Name = "reg15_5"
        Me.reg15_5.Size = New System.Drawing.Size(258, 21)
        Me.reg15_5.TabIndex = 95
        Me.reg15_5.Text = "05: GPO Static Test Value (vdd/vss)"
        Me.reg15_5.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(317, 68)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 217
        Me.PictureBox1.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox16.Controls.Add(Me.cmd_reg_15_write)
        Me.GroupBox16.Controls.Add(Me.reg15_9)
        Me.GroupBox16.Controls.Add(Me.reg15_8)
        Me.GroupBox16.Controls.Add(Me.reg15_7)
        Me.GroupBox16.Controls.Add(Me.reg15_6)
        Me.GroupBox16.Controls.Add(Me.reg15_4_to_0)
        Me.GroupBox16.Controls.Add(Me.reg15_5)
        Me.GroupBox16.Controls.Add(Me.cmd_reg_15_read)
        Me.GroupBox16.Location = New System.Drawing.Point(955, 204)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(312, 174)
        Me.GroupBox16.TabIndex = 216
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Reg 0F: GPO Register"
        '
        'cmd_reg_15_write
        '
        Me.cmd_reg_15_write.Location = New System.Drawing.Point(244, 130)
        Me.cmd_reg_15_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_15_write.Name = "cmd_reg_15_write"
        Me.cmd_reg_15_write.Size = New System.Drawing.Size(56, 27)
        Me.cmd_reg_15_write.TabIndex = 101
        Me.cmd_reg_15_write.Text = "Write"
        Me.cmd_reg_15_write.UseVisualStyleBackColor = True
        '
        'reg15_9
        '
        Me.reg15_9.AutoSize = True
        Me.reg15_9.Location = New System.Drawing.Point(11, 145)
        Me.reg15_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_9.Name = "reg15_9"
        Me.reg15_9.Size = New System.Drawing.Size(223, 21)
        Me.reg15_9.TabIndex = 100
        Me.reg15_9.Text = "09: Force GPO Pull Dn disable"
        Me.reg15_9.UseVisualStyleBackColor = True
        '
        'reg15_8
        '
        Me.reg15_8.AutoSize = True
        Me.reg15_8.Location = New System.Drawing.Point(11, 123)
        Me.reg15_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_8.Name = "reg15_8"
        Me.reg15_8.Size = New System.Drawing.Size(223, 21)
        Me.reg15_8.TabIndex = 99
        Me.reg15_8.Text = "08: Force GPO Pull Up disable"
        Me.reg15_8.UseVisualStyleBackColor = True
        '
        'reg15_7
        '
        Me.reg15_7.AutoSize = True
        Me.reg15_7.Location = New System.Drawing.Point(11, 102)
        Me.reg15_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_7.Name = "reg15_7"
        Me.reg15_7.Size = New System.Drawing.Size(225, 21)
        Me.reg15_7.TabIndex = 98
        Me.reg15_7.Text = "07: Ignore Auto/Smart Tri-state"
        Me.reg15_7.UseVisualStyleBackColor = True
        '
        'reg15_6
        '
        Me.reg15_6.AutoSize = True
        Me.reg15_6.Location = New System.Drawing.Point(11, 78)
        Me.reg15_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_6.Name = "reg15_6"
        Me.reg15_6.Size = New System.Drawing.Size(258, 21)
        Me.reg15_6.TabIndex = 97
        Me.reg15_6.Text = "06: GPO Always (Prevent SDO mux)"
        Me.reg15_6.UseVisualStyleBackColor = True
        '
        'reg15_4_to_0
        '
        Me.reg15_4_to_0.FormattingEnabled = True
        Me.reg15_4_to_0.Items.AddRange(New Object() {"0: static test", "1: lock detect", "2: lkd trigger", "3: lkd windows", "4: process osc test", "5: csp  up", "6: csp dn", "7: rdiv core", "8: xtal", "9: rdiv pfd", "10: vdiv pfd", "11: mcnt sd", "12: ramp busy", "13: ramp started", "14: ramp trig pulse", "15: bist busy", "16: dn", "17: up", "18: bist clk", "19: ramp clk", "20: intg strobe", "21: frac strobe", "22: spi strobe", "23: SPI sle", "24: sd reload", "25: sd full reload", "26: ", "27:", "28:", "29: lkd  training", "30: out buff "})
        Me.reg15_4_to_0.Location = New System.Drawing.Point(8, 23)
        Me.reg15_4_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_4_to_0.Name = "reg15_4_to_0"
        Me.reg15_4_to_0.Size = New System.Drawing.Size(291, 24)
        Me.reg15_4_to_0.TabIndex = 96
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 17)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(169, 17)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "Ramp/PM Mod Step[23:0]"
        '
        'reg10_23_to_0
        '
        Me.reg10_23_to_0.Location = New System.Drawing.Point(8, 37)
        Me.reg10_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_23_to_0.Name = "reg10_23_to_0"
        Me.reg10_23_to_0.Size = New System.Drawing.Size(143, 22)
        Me.reg10_23_to_0.TabIndex = 74
        '
        'reg08_19
        '
        Me.reg08_19.AutoSize = True
        Me.reg08_19.Location = New System.Drawing.Point(8, 310)
        Me.reg08_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_19.Name = "reg08_19"
        Me.reg08_19.Size = New System.Drawing.Size(153, 21)
        Me.reg08_19.TabIndex = 81
        Me.reg08_19.Text = "19: Xtal DisSat Prot"
        Me.reg08_19.UseVisualStyleBackColor = True
        '
        'reg08_18
        '
        Me.reg08_18.AutoSize = True
        Me.reg08_18.Location = New System.Drawing.Point(8, 293)
        Me.reg08_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_18.Name = "reg08_18"
        Me.reg08_18.Size = New System.Drawing.Size(183, 21)
        Me.reg08_18.TabIndex = 80
        Me.reg08_18.Text = "18: Xtal High Freq Mode"
        Me.reg08_18.UseVisualStyleBackColor = True
        '
        'reg08_17
        '
        Me.reg08_17.AutoSize = True
        Me.reg08_17.Location = New System.Drawing.Point(8, 274)
        Me.reg08_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_17.Name = "reg08_17"
        Me.reg08_17.Size = New System.Drawing.Size(120, 21)
        Me.reg08_17.TabIndex = 79
        Me.reg08_17.Text = "17: RFDiv2Sel"
        Me.reg08_17.UseVisualStyleBackColor = True
        '
        'reg08_16
        '
        Me.reg08_16.AutoSize = True
        Me.reg08_16.Location = New System.Drawing.Point(8, 256)
        Me.reg08_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_16.Name = "reg08_16"
        Me.reg08_16.Size = New System.Drawing.Size(115, 21)
        Me.reg08_16.TabIndex = 78
        Me.reg08_16.Text = "16: Reserved"
        Me.reg08_16.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_write
        '
        Me.cmd_reg_10_write.Location = New System.Drawing.Point(243, 38)
        Me.cmd_reg_10_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_10_write.Name = "cmd_reg_10_write"
        Me.cmd_reg_10_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_10_write.TabIndex = 69
        Me.cmd_reg_10_write.Text = "Write"
        Me.cmd_reg_10_write.UseVisualStyleBackColor = True
        '
        'reg08_9
        '
        Me.reg08_9.AutoSize = True
        Me.reg08_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg08_9.Location = New System.Drawing.Point(8, 178)
        Me.reg08_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_9.Name = "reg08_9"
        Me.reg08_9.Size = New System.Drawing.Size(118, 21)
        Me.reg08_9.TabIndex = 77
        Me.reg08_9.Text = "09: EnOpAmp"
        Me.reg08_9.UseVisualStyleBackColor = True
        '
        'reg08_8
        '
        Me.reg08_8.AutoSize = True
        Me.reg08_8.Location = New System.Drawing.Point(8, 160)
        Me.reg08_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_8.Name = "reg08_8"
        Me.reg08_8.Size = New System.Drawing.Size(127, 21)
        Me.reg08_8.TabIndex = 76
        Me.reg08_8.Text = "08: EnVCOBias"
        Me.reg08_8.UseVisualStyleBackColor = True
        '
        'reg08_7
        '
        Me.reg08_7.AutoSize = True
        Me.reg08_7.Location = New System.Drawing.Point(8, 142)
        Me.reg08_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_7.Name = "reg08_7"
        Me.reg08_7.Size = New System.Drawing.Size(89, 21)
        Me.reg08_7.TabIndex = 75
        Me.reg08_7.Text = "07: EnPS"
        Me.reg08_7.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Controls.Add(Me.reg08_15_13)
        Me.GroupBox10.Controls.Add(Me.reg08_15_to_13)
        Me.GroupBox10.Controls.Add(Me.reg08_12_10)
        Me.GroupBox10.Controls.Add(Me.reg08_12_to_10)
        Me.GroupBox10.Controls.Add(Me.reg08_19)
        Me.GroupBox10.Controls.Add(Me.reg08_18)
        Me.GroupBox10.Controls.Add(Me.reg08_17)
        Me.GroupBox10.Controls.Add(Me.reg08_16)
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
        Me.GroupBox10.Location = New System.Drawing.Point(639, 5)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(312, 332)
        Me.GroupBox10.TabIndex = 212
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Reg 08: Analog Enable Register"
        '
        'reg08_15_13
        '
        Me.reg08_15_13.AutoSize = True
        Me.reg08_15_13.Location = New System.Drawing.Point(139, 238)
        Me.reg08_15_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg08_15_13.Name = "reg08_15_13"
        Me.reg08_15_13.Size = New System.Drawing.Size(146, 17)
        Me.reg08_15_13.TabIndex = 85
        Me.reg08_15_13.Text = "VCO C2C Bias [15:13]"
        '
        'reg08_15_to_13
        '
        Me.reg08_15_to_13.FormattingEnabled = True
        Me.reg08_15_to_13.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        Me.reg08_15_to_13.Location = New System.Drawing.Point(8, 228)
        Me.reg08_15_to_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_15_to_13.Name = "reg08_15_to_13"
        Me.reg08_15_to_13.Size = New System.Drawing.Size(121, 24)
        Me.reg08_15_to_13.TabIndex = 84
        '
        'reg08_12_10
        '
        Me.reg08_12_10.AutoSize = True
        Me.reg08_12_10.Location = New System.Drawing.Point(137, 204)
        Me.reg08_12_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg08_12_10.Name = "reg08_12_10"
        Me.reg08_12_10.Size = New System.Drawing.Size(144, 17)
        Me.reg08_12_10.TabIndex = 83
        Me.reg08_12_10.Text = "VCO Rsy Bias [12:10]"
        '
        'reg08_12_to_10
        '
        Me.reg08_12_to_10.FormattingEnabled = True
        Me.reg08_12_to_10.Items.AddRange(New Object() {"000: Disabled", "001: Low", "010: Low", "011: Nominal", "100: Low", "101: Nominal", "110: Nominal", "111: High"})
        Me.reg08_12_to_10.Location = New System.Drawing.Point(7, 197)
        Me.reg08_12_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_12_to_10.Name = "reg08_12_to_10"
        Me.reg08_12_to_10.Size = New System.Drawing.Size(123, 24)
        Me.reg08_12_to_10.TabIndex = 82
        '
        'reg08_6
        '
        Me.reg08_6.AutoSize = True
        Me.reg08_6.Location = New System.Drawing.Point(8, 123)
        Me.reg08_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_6.Name = "reg08_6"
        Me.reg08_6.Size = New System.Drawing.Size(101, 21)
        Me.reg08_6.TabIndex = 74
        Me.reg08_6.Text = "06: EnMcnt"
        Me.reg08_6.UseVisualStyleBackColor = True
        '
        'reg08_5
        '
        Me.reg08_5.AutoSize = True
        Me.reg08_5.Location = New System.Drawing.Point(8, 105)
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
        Me.reg08_4.Location = New System.Drawing.Point(8, 86)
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
        Me.reg08_3.Location = New System.Drawing.Point(8, 68)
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
        Me.reg08_2.Location = New System.Drawing.Point(8, 50)
        Me.reg08_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_2.Name = "reg08_2"
        Me.reg08_2.Size = New System.Drawing.Size(121, 21)
        Me.reg08_2.TabIndex = 70
        Me.reg08_2.Text = "02: pfd enable"
        Me.reg08_2.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_write
        '
        Me.cmd_reg_08_write.Location = New System.Drawing.Point(243, 298)
        Me.cmd_reg_08_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_08_write.Name = "cmd_reg_08_write"
        Me.cmd_reg_08_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_08_write.TabIndex = 69
        Me.cmd_reg_08_write.Text = "Write"
        Me.cmd_reg_08_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_read
        '
        Me.cmd_reg_08_read.Location = New System.Drawing.Point(243, 268)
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
        Me.reg08_1.Location = New System.Drawing.Point(8, 33)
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
        Me.reg08_0.Location = New System.Drawing.Point(8, 16)
        Me.reg08_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg08_0.Name = "reg08_0"
        Me.reg08_0.Size = New System.Drawing.Size(127, 21)
        Me.reg08_0.TabIndex = 27
        Me.reg08_0.Text = "00: bias enable"
        Me.reg08_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_read
        '
        Me.cmd_reg_10_read.Location = New System.Drawing.Point(243, 10)
        Me.cmd_reg_10_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_10_read.Name = "cmd_reg_10_read"
        Me.cmd_reg_10_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_10_read.TabIndex = 68
        Me.cmd_reg_10_read.Text = "Read"
        Me.cmd_reg_10_read.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.reg10_23_to_0)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_write)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_read)
        Me.GroupBox12.Location = New System.Drawing.Point(639, 496)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(312, 66)
        Me.GroupBox12.TabIndex = 213
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Reg 0A: Auxilliary Register"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(156, 43)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 17)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "hex"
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
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.reg03_15_to_0)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_write)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_read)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 448)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(317, 81)
        Me.GroupBox8.TabIndex = 206
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Reg 03: Frequency Register  Integer Part"
        '
        'cmd_reg_04_read
        '
        Me.cmd_reg_04_read.Location = New System.Drawing.Point(251, 69)
        Me.cmd_reg_04_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_read.Name = "cmd_reg_04_read"
        Me.cmd_reg_04_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_04_read.TabIndex = 68
        Me.cmd_reg_04_read.Text = "Read"
        Me.cmd_reg_04_read.UseVisualStyleBackColor = True
        '
        'reg09_6_to_0
        '
        Me.reg09_6_to_0.FormattingEnabled = True
        Me.reg09_6_to_0.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        Me.reg09_6_to_0.Location = New System.Drawing.Point(8, 18)
        Me.reg09_6_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_6_to_0.Name = "reg09_6_to_0"
        Me.reg09_6_to_0.Size = New System.Drawing.Size(113, 24)
        Me.reg09_6_to_0.TabIndex = 12
        '
        'reg09_13_to_7
        '
        Me.reg09_13_to_7.FormattingEnabled = True
        Me.reg09_13_to_7.Items.AddRange(New Object() {"0: 0 mA", "1: 0.02 mA", "2: 0.04 mA", "3: 0.06 mA", "4: 0.08 mA", "5: 0.1 mA", "6: 0.12 mA", "7: 0.14 mA", "8: 0.16 mA", "9: 0.18 mA", "10: 0.2 mA", "11: 0.22 mA", "12: 0.24 mA", "13: 0.26 mA", "14: 0.28 mA", "15: 0.3 mA", "16: 0.32 mA", "17: 0.34 mA", "18: 0.36 mA", "19: 0.38 mA", "20: 0.4 mA", "21: 0.42 mA", "22: 0.44 mA", "23: 0.46 mA", "24: 0.48 mA", "25: 0.5 mA", "26: 0.52 mA", "27: 0.54 mA", "28: 0.56 mA", "29: 0.58 mA", "30: 0.6 mA", "31: 0.62 mA", "32: 0.64 mA", "33: 0.66 mA", "34: 0.68 mA", "35: 0.7 mA", "36: 0.72 mA", "37: 0.74 mA", "38: 0.76 mA", "39: 0.78 mA", "40: 0.8 mA", "41: 0.82 mA", "42: 0.84 mA", "43: 0.86 mA", "44: 0.88 mA", "45: 0.9 mA", "46: 0.92 mA", "47: 0.94 mA", "48: 0.96 mA", "49: 0.98 mA", "50: 1 mA", "51: 1.02 mA", "52: 1.04 mA", "53: 1.06 mA", "54: 1.08 mA", "55: 1.1 mA", "56: 1.12 mA", "57: 1.14 mA", "58: 1.16 mA", "59: 1.18 mA", "60: 1.2 mA", "61: 1.22 mA", "62: 1.24 mA", "63: 1.26 mA", "64: 1.28 mA", "65: 1.3 mA", "66: 1.32 mA", "67: 1.34 mA", "68: 1.36 mA", "69: 1.38 mA", "70: 1.4 mA", "71: 1.42 mA", "72: 1.44 mA", "73: 1.46 mA", "74: 1.48 mA", "75: 1.5 mA", "76: 1.52 mA", "77: 1.54 mA", "78: 1.56 mA", "79: 1.58 mA", "80: 1.6 mA", "81: 1.62 mA", "82: 1.64 mA", "83: 1.66 mA", "84: 1.68 mA", "85: 1.7 mA", "86: 1.72 mA", "87: 1.74 mA", "88: 1.76 mA", "89: 1.78 mA", "90: 1.8 mA", "91: 1.82 mA", "92: 1.84 mA", "93: 1.86 mA", "94: 1.88 mA", "95: 1.9 mA", "96: 1.92 mA", "97: 1.94 mA", "98: 1.96 mA", "99: 1.98 mA", "100: 2 mA", "101: 2.02 mA", "102: 2.04 mA", "103: 2.06 mA", "104: 2.08 mA", "105: 2.1 mA", "106: 2.12 mA", "107: 2.14 mA", "108: 2.16 mA", "109: 2.18 mA", "110: 2.2 mA", "111: 2.22 mA", "112: 2.24 mA", "113: 2.26 mA", "114: 2.28 mA", "115: 2.3 mA", "116: 2.32 mA", "117: 2.34 mA", "118: 2.36 mA", "119: 2.38 mA", "120: 2.4 mA", "121: 2.42 mA", "122: 2.44 mA", "123: 2.46 mA", "124: 2.48 mA", "125: 2.5 mA", "126: 2.52 mA", "127: 2.54 mA"})
        Me.reg09_13_to_7.Location = New System.Drawing.Point(9, 47)
        Me.reg09_13_to_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_13_to_7.Name = "reg09_13_to_7"
        Me.reg09_13_to_7.Size = New System.Drawing.Size(113, 24)
        Me.reg09_13_to_7.TabIndex = 13
        '
        'cmd_reg_09_read
        '
        Me.cmd_reg_09_read.Location = New System.Drawing.Point(243, 91)
        Me.cmd_reg_09_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_09_read.Name = "cmd_reg_09_read"
        Me.cmd_reg_09_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_09_read.TabIndex = 51
        Me.cmd_reg_09_read.Text = "Read"
        Me.cmd_reg_09_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_write
        '
        Me.cmd_reg_09_write.Location = New System.Drawing.Point(243, 118)
        Me.cmd_reg_09_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_09_write.Name = "cmd_reg_09_write"
        Me.cmd_reg_09_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_09_write.TabIndex = 52
        Me.cmd_reg_09_write.Text = "Write"
        Me.cmd_reg_09_write.UseVisualStyleBackColor = True
        '
        'group_reg09
        '
        Me.group_reg09.BackColor = System.Drawing.Color.Silver
        Me.group_reg09.Controls.Add(Me.reg09_23)
        Me.group_reg09.Controls.Add(Me.reg09_22)
        Me.group_reg09.Controls.Add(Me.reg09_21)
        Me.group_reg09.Controls.Add(Me.reg09_20_14)
        Me.group_reg09.Controls.Add(Me.reg09_20_to_14)
        Me.group_reg09.Controls.Add(Me.cmd_reg_09_write)
        Me.group_reg09.Controls.Add(Me.cmd_reg_09_read)
        Me.group_reg09.Controls.Add(Me.reg09_13_to_7)
        Me.group_reg09.Controls.Add(Me.reg09_6_to_0)
        Me.group_reg09.Controls.Add(Me.reg09_6_0)
        Me.group_reg09.Controls.Add(Me.reg9_13_7)
        Me.group_reg09.Location = New System.Drawing.Point(639, 338)
        Me.group_reg09.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg09.Name = "group_reg09"
        Me.group_reg09.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg09.Size = New System.Drawing.Size(313, 159)
        Me.group_reg09.TabIndex = 202
        Me.group_reg09.TabStop = False
        Me.group_reg09.Text = "Reg 09: Charge Pump Register"
        '
        'reg09_23
        '
        Me.reg09_23.AutoSize = True
        Me.reg09_23.Location = New System.Drawing.Point(9, 135)
        Me.reg09_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_23.Name = "reg09_23"
        Me.reg09_23.Size = New System.Drawing.Size(74, 21)
        Me.reg09_23.TabIndex = 57
        Me.reg09_23.Text = "CP HiK"
        Me.reg09_23.UseVisualStyleBackColor = True
        '
        'reg09_22
        '
        Me.reg09_22.AutoSize = True
        Me.reg09_22.Location = New System.Drawing.Point(9, 119)
        Me.reg09_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_22.Name = "reg09_22"
        Me.reg09_22.Size = New System.Drawing.Size(183, 21)
        Me.reg09_22.TabIndex = 56
        Me.reg09_22.Text = "Sink CP Offset (-ve=DN)"
        Me.reg09_22.UseVisualStyleBackColor = True
        '
        'reg09_21
        '
        Me.reg09_21.AutoSize = True
        Me.reg09_21.Location = New System.Drawing.Point(9, 102)
        Me.reg09_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_21.Name = "reg09_21"
        Me.reg09_21.Size = New System.Drawing.Size(196, 21)
        Me.reg09_21.TabIndex = 55
        Me.reg09_21.Text = "Soure CP Offset (+ve=UP)"
        Me.reg09_21.UseVisualStyleBackColor = True
        '
        'reg09_20_14
        '
        Me.reg09_20_14.AutoSize = True
        Me.reg09_20_14.Location = New System.Drawing.Point(128, 81)
        Me.reg09_20_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg09_20_14.Name = "reg09_20_14"
        Me.reg09_20_14.Size = New System.Drawing.Size(112, 17)
        Me.reg09_20_14.TabIndex = 54
        Me.reg09_20_14.Text = "CPOffset [20:14]"
        '
        'reg09_20_to_14
        '
        Me.reg09_20_to_14.FormattingEnabled = True
        Me.reg09_20_to_14.Items.AddRange(New Object() {"0: 0 mA", "1: 0.005 mA", "2: 0.01 mA", "3: 0.015 mA", "4: 0.02 mA", "5: 0.025 mA", "6: 0.03 mA", "7: 0.035 mA", "8: 0.04 mA", "9: 0.045 mA", "10: 0.05 mA", "11: 0.055 mA", "12: 0.06 mA", "13: 0.065 mA", "14: 0.07 mA", "15: 0.075 mA", "16: 0.08 mA", "17: 0.085 mA", "18: 0.09 mA", "19: 0.095 mA", "20: 0.1 mA", "21: 0.105 mA", "22: 0.11 mA", "23: 0.115 mA", "24: 0.12 mA", "25: 0.125 mA", "26: 0.13 mA", "27: 0.135 mA", "28: 0.14 mA", "29: 0.145 mA", "30: 0.15 mA", "31: 0.155 mA", "32: 0.16 mA", "33: 0.165 mA", "34: 0.17 mA", "35: 0.175 mA", "36: 0.18 mA", "37: 0.185 mA", "38: 0.19 mA", "39: 0.195 mA", "40: 0.2 mA", "41: 0.205 mA", "42: 0.21 mA", "43: 0.215 mA", "44: 0.22 mA", "45: 0.225 mA", "46: 0.23 mA", "47: 0.235 mA", "48: 0.24 mA", "49: 0.245 mA", "50: 0.25 mA", "51: 0.255 mA", "52: 0.26 mA", "53: 0.265 mA", "54: 0.27 mA", "55: 0.275 mA", "56: 0.28 mA", "57: 0.285 mA", "58: 0.29 mA", "59: 0.295 mA", "60: 0.3 mA", "61: 0.305 mA", "62: 0.31 mA", "63: 0.315 mA", "64: 0.32 mA", "65: 0.325 mA", "66: 0.33 mA", "67: 0.335 mA", "68: 0.34 mA", "69: 0.345 mA", "70: 0.35 mA", "71: 0.355 mA", "72: 0.36 mA", "73: 0.365 mA", "74: 0.37 mA", "75: 0.375 mA", "76: 0.38 mA", "77: 0.385 mA", "78: 0.39 mA", "79: 0.395 mA", "80: 0.4 mA", "81: 0.405 mA", "82: 0.41 mA", "83: 0.415 mA", "84: 0.42 mA", "85: 0.425 mA", "86: 0.43 mA", "87: 0.435 mA", "88: 0.44 mA", "89: 0.445 mA", "90: 0.45 mA", "91: 0.455 mA", "92: 0.46 mA", "93: 0.465 mA", "94: 0.47 mA", "95: 0.475 mA", "96: 0.48 mA", "97: 0.485 mA", "98: 0.49 mA", "99: 0.495 mA", "100: 0.5 mA", "101: 0.505 mA", "102: 0.51 mA", "103: 0.515 mA", "104: 0.52 mA", "105: 0.525 mA", "106: 0.53 mA", "107: 0.535 mA", "108: 0.54 mA", "109: 0.545 mA", "110: 0.55 mA", "111: 0.555 mA", "112: 0.56 mA", "113: 0.565 mA", "114: 0.57 mA", "115: 0.575 mA", "116: 0.58 mA", "117: 0.585 mA", "118: 0.59 mA", "119: 0.595 mA", "120: 0.6 mA", "121: 0.605 mA", "122: 0.61 mA", "123: 0.615 mA", "124: 0.62 mA", "125: 0.625 mA", "126: 0.63 mA", "127: 0.635 mA"})
        Me.reg09_20_to_14.Location = New System.Drawing.Point(9, 75)
        Me.reg09_20_to_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg09_20_to_14.Name = "reg09_20_to_14"
        Me.reg09_20_to_14.Size = New System.Drawing.Size(112, 24)
        Me.reg09_20_to_14.TabIndex = 53
        '
        'reg09_6_0
        '
        Me.reg09_6_0.AutoSize = True
        Me.reg09_6_0.Location = New System.Drawing.Point(129, 23)
        Me.reg09_6_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg09_6_0.Name = "reg09_6_0"
        Me.reg09_6_0.Size = New System.Drawing.Size(80, 17)
        Me.reg09_6_0.TabIndex = 3
        Me.reg09_6_0.Text = "Dn Icp [6:0]"
        '
        'reg9_13_7
        '
        Me.reg9_13_7.AutoSize = True
        Me.reg9_13_7.Location = New System.Drawing.Point(128, 53)
        Me.reg9_13_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg9_13_7.Name = "reg9_13_7"
        Me.reg9_13_7.Size = New System.Drawing.Size(88, 17)
        Me.reg9_13_7.TabIndex = 2
        Me.reg9_13_7.Text = "Up Icp [13:7]"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.reg06_20)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.reg06_16_to_15)
        Me.GroupBox5.Controls.Add(Me.reg06_1)
        Me.GroupBox5.Controls.Add(Me.reg06_23)
        Me.GroupBox5.Controls.Add(Me.reg06_22)
        Me.GroupBox5.Controls.Add(Me.reg06_21)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.reg06_18_to_17)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.reg06_12_to_11)
        Me.GroupBox5.Controls.Add(Me.reg06_4_to_2)
        Me.GroupBox5.Controls.Add(Me.reg06_0)
        Me.GroupBox5.Controls.Add(Me.reg06_19)
        Me.GroupBox5.Controls.Add(Me.reg06_14)
        Me.GroupBox5.Controls.Add(Me.reg06_13)
        Me.GroupBox5.Controls.Add(Me.reg06_10)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_write)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_read)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.reg06_7_to_5)
        Me.GroupBox5.Controls.Add(Me.reg06_09)
        Me.GroupBox5.Controls.Add(Me.reg06_08)
        Me.GroupBox5.Location = New System.Drawing.Point(324, 5)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(312, 436)
        Me.GroupBox5.TabIndex = 204
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Reg 06: SD CFG Register"
        '
        'reg06_20
        '
        Me.reg06_20.AutoSize = True
        Me.reg06_20.ForeColor = System.Drawing.Color.Gray
        Me.reg06_20.Location = New System.Drawing.Point(8, 334)
        Me.reg06_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_20.Name = "reg06_20"
        Me.reg06_20.Size = New System.Drawing.Size(110, 21)
        Me.reg06_20.TabIndex = 51
        Me.reg06_20.Text = "20: reserved"
        Me.reg06_20.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Location = New System.Drawing.Point(109, 252)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 17)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Bist Length [16:15]"
        '
        'reg06_16_to_15
        '
        Me.reg06_16_to_15.FormattingEnabled = True
        Me.reg06_16_to_15.Items.AddRange(New Object() {"0 2^10", "1 2^11", "2 2^12", "3 2^13"})
        Me.reg06_16_to_15.Location = New System.Drawing.Point(8, 249)
        Me.reg06_16_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_16_to_15.Name = "reg06_16_to_15"
        Me.reg06_16_to_15.Size = New System.Drawing.Size(92, 24)
        Me.reg06_16_to_15.TabIndex = 92
        '
        'reg06_1
        '
        Me.reg06_1.AutoSize = True
        Me.reg06_1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg06_1.Location = New System.Drawing.Point(8, 38)
        Me.reg06_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_1.Name = "reg06_1"
        Me.reg06_1.Size = New System.Drawing.Size(137, 21)
        Me.reg06_1.TabIndex = 91
        Me.reg06_1.Text = "01: Reserved (1)"
        Me.reg06_1.UseVisualStyleBackColor = True
        '
        'reg06_23
        '
        Me.reg06_23.AutoSize = True
        Me.reg06_23.Location = New System.Drawing.Point(8, 395)
        Me.reg06_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_23.Name = "reg06_23"
        Me.reg06_23.Size = New System.Drawing.Size(167, 21)
        Me.reg06_23.TabIndex = 90
        Me.reg06_23.Text = "23: Ramp Single Step"
        Me.reg06_23.UseVisualStyleBackColor = True
        '
        'reg06_22
        '
        Me.reg06_22.AutoSize = True
        Me.reg06_22.Location = New System.Drawing.Point(8, 374)
        Me.reg06_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_22.Name = "reg06_22"
        Me.reg06_22.Size = New System.Drawing.Size(217, 21)
        Me.reg06_22.TabIndex = 89
        Me.reg06_22.Text = "22: Ramp Gentle (Dont reset)"
        Me.reg06_22.UseVisualStyleBackColor = True
        '
        'reg06_21
        '
        Me.reg06_21.AutoSize = True
        Me.reg06_21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg06_21.Location = New System.Drawing.Point(8, 356)
        Me.reg06_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_21.Name = "reg06_21"
        Me.reg06_21.Size = New System.Drawing.Size(150, 21)
        Me.reg06_21.TabIndex = 88
        Me.reg06_21.Text = "21: Rdiv Force Byp"
        Me.reg06_21.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label19.Location = New System.Drawing.Point(109, 288)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 17)
        Me.Label19.TabIndex = 85
        Me.Label19.Text = "SD Alt Clk (0) [18:17]"
        '
        'reg06_18_to_17
        '
        Me.reg06_18_to_17.FormattingEnabled = True
        Me.reg06_18_to_17.Items.AddRange(New Object() {"00: Recommended", "01: VDiv", "10: RDiv", "11: Xtal(Req for BIST)"})
        Me.reg06_18_to_17.Location = New System.Drawing.Point(8, 282)
        Me.reg06_18_to_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_18_to_17.Name = "reg06_18_to_17"
        Me.reg06_18_to_17.Size = New System.Drawing.Size(92, 24)
        Me.reg06_18_to_17.TabIndex = 84
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(111, 186)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(157, 17)
        Me.Label14.TabIndex = 83
        Me.Label14.Text = "Frac B Accel (3) [12:11]"
        '
        'reg06_12_to_11
        '
        Me.reg06_12_to_11.FormattingEnabled = True
        Me.reg06_12_to_11.Items.AddRange(New Object() {"00: drop none", "01: drop  8", "10: drop 16", "11: drop 16"})
        Me.reg06_12_to_11.Location = New System.Drawing.Point(8, 178)
        Me.reg06_12_to_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_12_to_11.Name = "reg06_12_to_11"
        Me.reg06_12_to_11.Size = New System.Drawing.Size(92, 24)
        Me.reg06_12_to_11.TabIndex = 82
        '
        'reg06_4_to_2
        '
        Me.reg06_4_to_2.FormattingEnabled = True
        Me.reg06_4_to_2.Items.AddRange(New Object() {"000: disable", "001:", "010:", "011:", "100:", "101:", "110:", "111: Max"})
        Me.reg06_4_to_2.Location = New System.Drawing.Point(8, 59)
        Me.reg06_4_to_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_4_to_2.Name = "reg06_4_to_2"
        Me.reg06_4_to_2.Size = New System.Drawing.Size(93, 24)
        Me.reg06_4_to_2.TabIndex = 81
        '
        'reg06_0
        '
        Me.reg06_0.AutoSize = True
        Me.reg06_0.Location = New System.Drawing.Point(8, 18)
        Me.reg06_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_0.Name = "reg06_0"
        Me.reg06_0.Size = New System.Drawing.Size(219, 21)
        Me.reg06_0.TabIndex = 80
        Me.reg06_0.Text = "00: Modulator Type (1-A, 0-B)"
        Me.reg06_0.UseVisualStyleBackColor = True
        '
        'reg06_19
        '
        Me.reg06_19.AutoSize = True
        Me.reg06_19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg06_19.Location = New System.Drawing.Point(8, 311)
        Me.reg06_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_19.Name = "reg06_19"
        Me.reg06_19.Size = New System.Drawing.Size(180, 21)
        Me.reg06_19.TabIndex = 76
        Me.reg06_19.Text = "19: invert SD clk enable"
        Me.reg06_19.UseVisualStyleBackColor = True
        '
        'reg06_14
        '
        Me.reg06_14.AutoSize = True
        Me.reg06_14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg06_14.Location = New System.Drawing.Point(8, 228)
        Me.reg06_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_14.Name = "reg06_14"
        Me.reg06_14.Size = New System.Drawing.Size(154, 21)
        Me.reg06_14.TabIndex = 72
        Me.reg06_14.Text = "14: BIST Enable (0)"
        Me.reg06_14.UseVisualStyleBackColor = True
        '
        'reg06_13
        '
        Me.reg06_13.AutoSize = True
        Me.reg06_13.Location = New System.Drawing.Point(8, 209)
        Me.reg06_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_13.Name = "reg06_13"
        Me.reg06_13.Size = New System.Drawing.Size(248, 21)
        Me.reg06_13.TabIndex = 71
        Me.reg06_13.Text = "13: Force DSM On (Despite mode)"
        Me.reg06_13.UseVisualStyleBackColor = True
        '
        'reg06_10
        '
        Me.reg06_10.AutoSize = True
        Me.reg06_10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg06_10.Location = New System.Drawing.Point(8, 158)
        Me.reg06_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_10.Name = "reg06_10"
        Me.reg06_10.Size = New System.Drawing.Size(127, 21)
        Me.reg06_10.TabIndex = 70
        Me.reg06_10.Text = "10: Reserved 1"
        Me.reg06_10.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_write
        '
        Me.cmd_reg_06_write.Location = New System.Drawing.Point(244, 364)
        Me.cmd_reg_06_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_06_write.Name = "cmd_reg_06_write"
        Me.cmd_reg_06_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_06_write.TabIndex = 69
        Me.cmd_reg_06_write.Text = "Write"
        Me.cmd_reg_06_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_read
        '
        Me.cmd_reg_06_read.Location = New System.Drawing.Point(244, 334)
        Me.cmd_reg_06_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_06_read.Name = "cmd_reg_06_read"
        Me.cmd_reg_06_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_06_read.TabIndex = 68
        Me.cmd_reg_06_read.Text = "Read"
        Me.cmd_reg_06_read.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label23.Location = New System.Drawing.Point(120, 64)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(186, 17)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "Int Path Delay(7= auto) [4:2]"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(207, 94)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 17)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Op Mode [7:5]"
        '
        'reg06_7_to_5
        '
        Me.reg06_7_to_5.FormattingEnabled = True
        Me.reg06_7_to_5.Items.AddRange(New Object() {"0: Normal Frac (double buffer)", "1: Integer (bypass and kill DSM)", "2: Exact Freq mode (use Reg13d) ", "3: FM mode ", "4: PM mode", "5: Ramp 1-way ", "6: Ramp 2-way", "7: Ramp 2-way auto"})
        Me.reg06_7_to_5.Location = New System.Drawing.Point(8, 89)
        Me.reg06_7_to_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_7_to_5.Name = "reg06_7_to_5"
        Me.reg06_7_to_5.Size = New System.Drawing.Size(200, 24)
        Me.reg06_7_to_5.TabIndex = 30
        '
        'reg06_09
        '
        Me.reg06_09.AutoSize = True
        Me.reg06_09.Location = New System.Drawing.Point(8, 139)
        Me.reg06_09.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_09.Name = "reg06_09"
        Me.reg06_09.Size = New System.Drawing.Size(154, 21)
        Me.reg06_09.TabIndex = 28
        Me.reg06_09.Text = "09: External Trig en"
        Me.reg06_09.UseVisualStyleBackColor = True
        '
        'reg06_08
        '
        Me.reg06_08.AutoSize = True
        Me.reg06_08.Location = New System.Drawing.Point(8, 121)
        Me.reg06_08.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_08.Name = "reg06_08"
        Me.reg06_08.Size = New System.Drawing.Size(276, 21)
        Me.reg06_08.TabIndex = 27
        Me.reg06_08.Text = "08: ReSeed on Trig / Unidirectional PM"
        Me.reg06_08.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_fractohex
        '
        Me.cmd_reg_04_fractohex.Location = New System.Drawing.Point(5, 44)
        Me.cmd_reg_04_fractohex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_fractohex.Name = "cmd_reg_04_fractohex"
        Me.cmd_reg_04_fractohex.Size = New System.Drawing.Size(149, 26)
        Me.cmd_reg_04_fractohex.TabIndex = 71
        Me.cmd_reg_04_fractohex.Text = "To Hex"
        Me.cmd_reg_04_fractohex.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0frac)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_hextofrac)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_fractohex)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(203, 134)
        Me.GroupBox7.TabIndex = 70
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Calculator"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_write)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_read)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 532)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(317, 161)
        Me.GroupBox6.TabIndex = 205
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Reg 04: Frequency Register Fractional Part"
        '
        'cmd_reg_04_write
        '
        Me.cmd_reg_04_write.Location = New System.Drawing.Point(251, 100)
        Me.cmd_reg_04_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_write.Name = "cmd_reg_04_write"
        Me.cmd_reg_04_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_04_write.TabIndex = 69
        Me.cmd_reg_04_write.Text = "Write"
        Me.cmd_reg_04_write.UseVisualStyleBackColor = True
        '
        'reg11_5
        '
        Me.reg11_5.AutoSize = True
        Me.reg11_5.Location = New System.Drawing.Point(11, 75)
        Me.reg11_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_5.Name = "reg11_5"
        Me.reg11_5.Size = New System.Drawing.Size(124, 21)
        Me.reg11_5.TabIndex = 47
        Me.reg11_5.Text = "05: PFD Up En"
        Me.reg11_5.UseVisualStyleBackColor = True
        '
        'reg11_6
        '
        Me.reg11_6.AutoSize = True
        Me.reg11_6.Location = New System.Drawing.Point(11, 94)
        Me.reg11_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_6.Name = "reg11_6"
        Me.reg11_6.Size = New System.Drawing.Size(124, 21)
        Me.reg11_6.TabIndex = 48
        Me.reg11_6.Text = "06: PFD Dn En"
        Me.reg11_6.UseVisualStyleBackColor = True
        '
        'reg11_2_to_0
        '
        Me.reg11_2_to_0.FormattingEnabled = True
        Me.reg11_2_to_0.Items.AddRange(New Object() {"0 ~1ns", "1", "2", "3 ~3ns", "4 na", "5 na", "6 na", "7 na"})
        Me.reg11_2_to_0.Location = New System.Drawing.Point(9, 16)
        Me.reg11_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_2_to_0.Name = "reg11_2_to_0"
        Me.reg11_2_to_0.Size = New System.Drawing.Size(88, 24)
        Me.reg11_2_to_0.TabIndex = 49
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.reg11_18)
        Me.GroupBox1.Controls.Add(Me.reg11_17)
        Me.GroupBox1.Controls.Add(Me.reg11_16_15)
        Me.GroupBox1.Controls.Add(Me.reg11_16_to_15)
        Me.GroupBox1.Controls.Add(Me.reg11_14_13)
        Me.GroupBox1.Controls.Add(Me.reg11_14_to_13)
        Me.GroupBox1.Controls.Add(Me.reg11_12_10)
        Me.GroupBox1.Controls.Add(Me.reg11_12_to_10)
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
        Me.GroupBox1.Location = New System.Drawing.Point(639, 565)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(312, 294)
        Me.GroupBox1.TabIndex = 203
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reg 0B: PD Register"
        '
        'reg11_18
        '
        Me.reg11_18.AutoSize = True
        Me.reg11_18.Location = New System.Drawing.Point(9, 270)
        Me.reg11_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_18.Name = "reg11_18"
        Me.reg11_18.Size = New System.Drawing.Size(175, 21)
        Me.reg11_18.TabIndex = 65
        Me.reg11_18.Text = "18: Process Test to CP"
        Me.reg11_18.UseVisualStyleBackColor = True
        '
        'reg11_17
        '
        Me.reg11_17.AutoSize = True
        Me.reg11_17.Location = New System.Drawing.Point(9, 250)
        Me.reg11_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_17.Name = "reg11_17"
        Me.reg11_17.Size = New System.Drawing.Size(179, 21)
        Me.reg11_17.TabIndex = 64
        Me.reg11_17.Text = "17: VDIV Duty Cycle Ext"
        Me.reg11_17.UseVisualStyleBackColor = True
        '
        'reg11_16_15
        '
        Me.reg11_16_15.AutoSize = True
        Me.reg11_16_15.Location = New System.Drawing.Point(92, 226)
        Me.reg11_16_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg11_16_15.Name = "reg11_16_15"
        Me.reg11_16_15.Size = New System.Drawing.Size(160, 17)
        Me.reg11_16_15.TabIndex = 63
        Me.reg11_16_15.Text = "McntClkGate Sel [16:15]"
        '
        'reg11_16_to_15
        '
        Me.reg11_16_to_15.FormattingEnabled = True
        Me.reg11_16_to_15.Items.AddRange(New Object() {"0: 16-31", "1: 16-127", "2: 16-1023", "3: 16...MAX"})
        Me.reg11_16_to_15.Location = New System.Drawing.Point(7, 223)
        Me.reg11_16_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_16_to_15.Name = "reg11_16_to_15"
        Me.reg11_16_to_15.Size = New System.Drawing.Size(88, 24)
        Me.reg11_16_to_15.TabIndex = 62
        '
        'reg11_14_13
        '
        Me.reg11_14_13.AutoSize = True
        Me.reg11_14_13.Location = New System.Drawing.Point(93, 197)
        Me.reg11_14_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg11_14_13.Name = "reg11_14_13"
        Me.reg11_14_13.Size = New System.Drawing.Size(154, 17)
        Me.reg11_14_13.TabIndex = 61
        Me.reg11_14_13.Text = "OpAmpBias Sel [14:13]"
        '
        'reg11_14_to_13
        '
        Me.reg11_14_to_13.FormattingEnabled = True
        Me.reg11_14_to_13.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.reg11_14_to_13.Location = New System.Drawing.Point(7, 193)
        Me.reg11_14_to_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_14_to_13.Name = "reg11_14_to_13"
        Me.reg11_14_to_13.Size = New System.Drawing.Size(88, 24)
        Me.reg11_14_to_13.TabIndex = 60
        '
        'reg11_12_10
        '
        Me.reg11_12_10.AutoSize = True
        Me.reg11_12_10.Location = New System.Drawing.Point(97, 171)
        Me.reg11_12_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.reg11_12_10.Name = "reg11_12_10"
        Me.reg11_12_10.Size = New System.Drawing.Size(129, 17)
        Me.reg11_12_10.TabIndex = 59
        Me.reg11_12_10.Text = "PS Bias Sel [12:10]"
        '
        'reg11_12_to_10
        '
        Me.reg11_12_to_10.FormattingEnabled = True
        Me.reg11_12_to_10.Items.AddRange(New Object() {"000: Nominal", "001: +20% RF buffer", "010: +25% ResyncLatch ", "011: ", "100: +50% 2/3s, rstLog, buffer", "101:", "110:", "111:"})
        Me.reg11_12_to_10.Location = New System.Drawing.Point(8, 166)
        Me.reg11_12_to_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_12_to_10.Name = "reg11_12_to_10"
        Me.reg11_12_to_10.Size = New System.Drawing.Size(87, 24)
        Me.reg11_12_to_10.TabIndex = 58
        '
        'reg11_9
        '
        Me.reg11_9.AutoSize = True
        Me.reg11_9.Location = New System.Drawing.Point(11, 146)
        Me.reg11_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_9.Name = "reg11_9"
        Me.reg11_9.Size = New System.Drawing.Size(147, 21)
        Me.reg11_9.TabIndex = 57
        Me.reg11_9.Text = "09: PFD Force Mid"
        Me.reg11_9.UseVisualStyleBackColor = True
        '
        'reg11_8
        '
        Me.reg11_8.AutoSize = True
        Me.reg11_8.Location = New System.Drawing.Point(11, 129)
        Me.reg11_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_8.Name = "reg11_8"
        Me.reg11_8.Size = New System.Drawing.Size(143, 21)
        Me.reg11_8.TabIndex = 56
        Me.reg11_8.Text = "08: PFD Force Dn"
        Me.reg11_8.UseVisualStyleBackColor = True
        '
        'reg11_7
        '
        Me.reg11_7.AutoSize = True
        Me.reg11_7.Location = New System.Drawing.Point(11, 111)
        Me.reg11_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_7.Name = "reg11_7"
        Me.reg11_7.Size = New System.Drawing.Size(141, 21)
        Me.reg11_7.TabIndex = 55
        Me.reg11_7.Text = "07: PFD Force up"
        Me.reg11_7.UseVisualStyleBackColor = True
        '
        'reg11_4
        '
        Me.reg11_4.AutoSize = True
        Me.reg11_4.Location = New System.Drawing.Point(11, 57)
        Me.reg11_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_4.Name = "reg11_4"
        Me.reg11_4.Size = New System.Drawing.Size(103, 21)
        Me.reg11_4.TabIndex = 54
        Me.reg11_4.Text = "04: PFDInv "
        Me.reg11_4.UseVisualStyleBackColor = True
        '
        'reg11_3
        '
        Me.reg11_3.AutoSize = True
        Me.reg11_3.Location = New System.Drawing.Point(11, 41)
        Me.reg11_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_3.Name = "reg11_3"
        Me.reg11_3.Size = New System.Drawing.Size(115, 21)
        Me.reg11_3.TabIndex = 53
        Me.reg11_3.Text = "03: PFDShort"
        Me.reg11_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_write
        '
        Me.cmd_reg_11_write.Location = New System.Drawing.Point(251, 239)
        Me.cmd_reg_11_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_11_write.Name = "cmd_reg_11_write"
        Me.cmd_reg_11_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_11_write.TabIndex = 52
        Me.cmd_reg_11_write.Text = "Write"
        Me.cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        Me.cmd_reg_11_read.Location = New System.Drawing.Point(251, 203)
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
        Me.Label8.Location = New System.Drawing.Point(107, 20)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Delay Sel [2:0]"
        '
        'Button_Clear_Reg_History
        '
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(953, 748)
        Me.Button_Clear_Reg_History.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(312, 52)
        Me.Button_Clear_Reg_History.TabIndex = 219
        Me.Button_Clear_Reg_History.Text = "ClearRegister History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.reg13_23_to_0)
        Me.GroupBox11.Controls.Add(Me.cmd_reg_13_write)
        Me.GroupBox11.Controls.Add(Me.cmd_reg_13_read)
        Me.GroupBox11.Location = New System.Drawing.Point(952, 80)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(315, 74)
        Me.GroupBox11.TabIndex = 220
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Reg 0D: ALTFRAC Register"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(163, 41)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 17)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "hex"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 17)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Stop Frac/Channels per  [23:0]"
        '
        'reg13_23_to_0
        '
        Me.reg13_23_to_0.Location = New System.Drawing.Point(8, 36)
        Me.reg13_23_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_23_to_0.Name = "reg13_23_to_0"
        Me.reg13_23_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg13_23_to_0.TabIndex = 74
        '
        'cmd_reg_13_write
        '
        Me.cmd_reg_13_write.Location = New System.Drawing.Point(245, 42)
        Me.cmd_reg_13_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_13_write.Name = "cmd_reg_13_write"
        Me.cmd_reg_13_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_13_write.TabIndex = 69
        Me.cmd_reg_13_write.Text = "Write"
        Me.cmd_reg_13_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_13_read
        '
        Me.cmd_reg_13_read.Location = New System.Drawing.Point(245, 12)
        Me.cmd_reg_13_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_13_read.Name = "cmd_reg_13_read"
        Me.cmd_reg_13_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_13_read.TabIndex = 68
        Me.cmd_reg_13_read.Text = "Read"
        Me.cmd_reg_13_read.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox14.Controls.Add(Me.cmd_reg_14_read)
        Me.GroupBox14.Controls.Add(Me.reg14_0)
        Me.GroupBox14.Controls.Add(Me.cmd_reg_14_write)
        Me.GroupBox14.Location = New System.Drawing.Point(952, 156)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(317, 44)
        Me.GroupBox14.TabIndex = 221
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Reg 0E: SPI TRIG"
        '
        'cmd_reg_14_read
        '
        Me.cmd_reg_14_read.Location = New System.Drawing.Point(191, 10)
        Me.cmd_reg_14_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_14_read.Name = "cmd_reg_14_read"
        Me.cmd_reg_14_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_14_read.TabIndex = 92
        Me.cmd_reg_14_read.Text = "Read"
        Me.cmd_reg_14_read.UseVisualStyleBackColor = True
        '
        'reg14_0
        '
        Me.reg14_0.AutoSize = True
        Me.reg14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg14_0.Location = New System.Drawing.Point(13, 20)
        Me.reg14_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg14_0.Name = "reg14_0"
        Me.reg14_0.Size = New System.Drawing.Size(104, 21)
        Me.reg14_0.TabIndex = 91
        Me.reg14_0.Text = "00: SPI Trig"
        Me.reg14_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_14_write
        '
        Me.cmd_reg_14_write.Location = New System.Drawing.Point(249, 10)
        Me.cmd_reg_14_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_14_write.Name = "cmd_reg_14_write"
        Me.cmd_reg_14_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_14_write.TabIndex = 88
        Me.cmd_reg_14_write.Text = "Write"
        Me.cmd_reg_14_write.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox15.Controls.Add(Me.reg19_16)
        Me.GroupBox15.Controls.Add(Me.Label6)
        Me.GroupBox15.Controls.Add(Me.Label12)
        Me.GroupBox15.Controls.Add(Me.reg19_15_to_0)
        Me.GroupBox15.Controls.Add(Me.cmd_reg_19_read)
        Me.GroupBox15.Location = New System.Drawing.Point(955, 494)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(315, 90)
        Me.GroupBox15.TabIndex = 222
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Reg 13H: BIST Register"
        '
        'reg19_16
        '
        Me.reg19_16.AutoSize = True
        Me.reg19_16.Location = New System.Drawing.Point(9, 65)
        Me.reg19_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_16.Name = "reg19_16"
        Me.reg19_16.Size = New System.Drawing.Size(116, 21)
        Me.reg19_16.TabIndex = 80
        Me.reg19_16.Text = " 16: Bist Busy"
        Me.reg19_16.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(161, 39)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 17)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "dec"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 17)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 17)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Signature[15:0]d"
        '
        'reg19_15_to_0
        '
        Me.reg19_15_to_0.Location = New System.Drawing.Point(8, 37)
        Me.reg19_15_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg19_15_to_0.Name = "reg19_15_to_0"
        Me.reg19_15_to_0.Size = New System.Drawing.Size(148, 22)
        Me.reg19_15_to_0.TabIndex = 74
        '
        'cmd_reg_19_read
        '
        Me.cmd_reg_19_read.Location = New System.Drawing.Point(244, 53)
        Me.cmd_reg_19_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_19_read.Name = "cmd_reg_19_read"
        Me.cmd_reg_19_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_19_read.TabIndex = 68
        Me.cmd_reg_19_read.Text = "Read"
        Me.cmd_reg_19_read.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox17.Controls.Add(Me.reg18_2)
        Me.GroupBox17.Controls.Add(Me.reg18_1)
        Me.GroupBox17.Controls.Add(Me.cmd_reg_18_read)
        Me.GroupBox17.Controls.Add(Me.reg18_0)
        Me.GroupBox17.Location = New System.Drawing.Point(952, 382)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(317, 106)
        Me.GroupBox17.TabIndex = 223
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Reg 12H: SPI TRIG"
        '
        'reg18_2
        '
        Me.reg18_2.AutoSize = True
        Me.reg18_2.Location = New System.Drawing.Point(13, 63)
        Me.reg18_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg18_2.Name = "reg18_2"
        Me.reg18_2.Size = New System.Drawing.Size(126, 21)
        Me.reg18_2.TabIndex = 94
        Me.reg18_2.Text = "02: Ramp Busy"
        Me.reg18_2.UseVisualStyleBackColor = True
        '
        'reg18_1
        '
        Me.reg18_1.AutoSize = True
        Me.reg18_1.Location = New System.Drawing.Point(13, 41)
        Me.reg18_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg18_1.Name = "reg18_1"
        Me.reg18_1.Size = New System.Drawing.Size(129, 21)
        Me.reg18_1.TabIndex = 93
        Me.reg18_1.Text = "01: Lock Detect"
        Me.reg18_1.UseVisualStyleBackColor = True
        '
        'cmd_reg_18_read
        '
        Me.cmd_reg_18_read.Location = New System.Drawing.Point(248, 65)
        Me.cmd_reg_18_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_18_read.Name = "cmd_reg_18_read"
        Me.cmd_reg_18_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_18_read.TabIndex = 92
        Me.cmd_reg_18_read.Text = "Read"
        Me.cmd_reg_18_read.UseVisualStyleBackColor = True
        '
        'reg18_0
        '
        Me.reg18_0.AutoSize = True
        Me.reg18_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg18_0.Location = New System.Drawing.Point(13, 20)
        Me.reg18_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg18_0.Name = "reg18_0"
        Me.reg18_0.Size = New System.Drawing.Size(122, 21)
        Me.reg18_0.TabIndex = 91
        Me.reg18_0.Text = "00: GPO State"
        Me.reg18_0.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox18.Controls.Add(Me.reg20_2_to_0)
        Me.GroupBox18.Controls.Add(Me.reg20_3)
        Me.GroupBox18.Controls.Add(Me.cmd_reg_20_read)
        Me.GroupBox18.Location = New System.Drawing.Point(952, 591)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox18.Size = New System.Drawing.Size(315, 90)
        Me.GroupBox18.TabIndex = 224
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Reg 14H:  Lock Detect Register"
        '
        'reg20_2_to_0
        '
        Me.reg20_2_to_0.FormattingEnabled = True
        Me.reg20_2_to_0.Items.AddRange(New Object() {"000:", "001: ", "010:", "011: ", "100: ", "101:", "110:", "111:"})
        Me.reg20_2_to_0.Location = New System.Drawing.Point(11, 22)
        Me.reg20_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_2_to_0.Name = "reg20_2_to_0"
        Me.reg20_2_to_0.Size = New System.Drawing.Size(87, 24)
        Me.reg20_2_to_0.TabIndex = 81
        '
        'reg20_3
        '
        Me.reg20_3.AutoSize = True
        Me.reg20_3.Location = New System.Drawing.Point(12, 60)
        Me.reg20_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg20_3.Name = "reg20_3"
        Me.reg20_3.Size = New System.Drawing.Size(85, 21)
        Me.reg20_3.TabIndex = 80
        Me.reg20_3.Text = "03: Busy"
        Me.reg20_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_20_read
        '
        Me.cmd_reg_20_read.Location = New System.Drawing.Point(248, 49)
        Me.cmd_reg_20_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_20_read.Name = "cmd_reg_20_read"
        Me.cmd_reg_20_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_20_read.TabIndex = 68
        Me.cmd_reg_20_read.Text = "Read"
        Me.cmd_reg_20_read.UseVisualStyleBackColor = True
        '
        'DetailedSettings703
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1273, 864)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_read_all)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.group_reg01)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.cmd_open_Main)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.group_reg09)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_Clear_Reg_History)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "DetailedSettings703"
        Me.Text = "DetailedSettings703"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.group_reg01.ResumeLayout(False)
        Me.group_reg01.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.group_reg09.ResumeLayout(False)
        Me.group_reg09.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
