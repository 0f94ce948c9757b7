Partial Class DetailedSettings87797
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettings87797))
        Me.cmd_open_Main = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.reg18_1 = New System.Windows.Forms.CheckBox()
        Me.reg18_0 = New System.Windows.Forms.CheckBox()
        Me.reg19_16 = New System.Windows.Forms.CheckBox()
        Me.reg19_15_to_0 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.reg17_19 = New System.Windows.Forms.CheckBox()
        Me.reg17_18_to_0 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.reg16_8 = New System.Windows.Forms.CheckBox()
        Me.reg16_7_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_16_read = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.reg15_9 = New System.Windows.Forms.CheckBox()
        Me.reg15_8 = New System.Windows.Forms.CheckBox()
        Me.reg15_7 = New System.Windows.Forms.CheckBox()
        Me.reg15_6 = New System.Windows.Forms.CheckBox()
        Me.reg15_5 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.reg13_12_to_11 = New System.Windows.Forms.ComboBox()
        Me.reg13_10 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_15_write = New System.Windows.Forms.Button()
        Me.cmd_reg_15_read = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.reg15_4_to_0 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.reg11_21_to_20 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_11_write = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.reg11_18_to_17 = New System.Windows.Forms.ComboBox()
        Me.reg11_16_to_15 = New System.Windows.Forms.ComboBox()
        Me.reg11_14_to_12 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.reg11_8_to_7 = New System.Windows.Forms.ComboBox()
        Me.reg11_10 = New System.Windows.Forms.CheckBox()
        Me.reg11_11 = New System.Windows.Forms.CheckBox()
        Me.reg11_9 = New System.Windows.Forms.CheckBox()
        Me.reg11_4 = New System.Windows.Forms.CheckBox()
        Me.reg11_3 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_11_read = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.reg11_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg11_6 = New System.Windows.Forms.CheckBox()
        Me.reg11_5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.reg10_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.reg10_16 = New System.Windows.Forms.CheckBox()
        Me.reg10_15 = New System.Windows.Forms.CheckBox()
        Me.reg10_12 = New System.Windows.Forms.CheckBox()
        Me.reg10_11 = New System.Windows.Forms.CheckBox()
        Me.reg10_10 = New System.Windows.Forms.CheckBox()
        Me.reg10_14_to_13 = New System.Windows.Forms.ComboBox()
        Me.reg10_7_to_6 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.reg10_5_to_3 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.reg10_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_10_write = New System.Windows.Forms.Button()
        Me.cmd_reg_10_read = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.reg07_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_07_write = New System.Windows.Forms.Button()
        Me.reg07_6 = New System.Windows.Forms.CheckBox()
        Me.reg07_13 = New System.Windows.Forms.CheckBox()
        Me.reg07_11_to_10 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.reg07_3 = New System.Windows.Forms.CheckBox()
        Me.reg07_4 = New System.Windows.Forms.CheckBox()
        Me.reg07_5 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cmd_reg_07_read = New System.Windows.Forms.Button()
        Me.reg07_12 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.reg07_9_to_7 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.reg00_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_00_write = New System.Windows.Forms.Button()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_02_write = New System.Windows.Forms.Button()
        Me.cmd_reg_02_read = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.reg03_18_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_03_write = New System.Windows.Forms.Button()
        Me.cmd_reg_03_read = New System.Windows.Forms.Button()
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.reg06_22 = New System.Windows.Forms.CheckBox()
        Me.reg06_21 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.reg06_20_to_19 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.reg06_17_to_16 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.reg06_15_to_14 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.reg06_6_to_4 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.reg06_1_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg06_18 = New System.Windows.Forms.CheckBox()
        Me.reg06_13 = New System.Windows.Forms.CheckBox()
        Me.reg06_12 = New System.Windows.Forms.CheckBox()
        Me.reg06_11 = New System.Windows.Forms.CheckBox()
        Me.reg06_10 = New System.Windows.Forms.CheckBox()
        Me.reg06_9 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_06_write = New System.Windows.Forms.Button()
        Me.cmd_reg_06_read = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.reg06_3_to_2 = New System.Windows.Forms.ComboBox()
        Me.reg06_8 = New System.Windows.Forms.CheckBox()
        Me.reg06_7 = New System.Windows.Forms.CheckBox()
        Me.group_reg09 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.chkAutoLeakAdj = New System.Windows.Forms.CheckBox()
        Me.txtVCOcycles = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.reg09_23 = New System.Windows.Forms.CheckBox()
        Me.reg09_22 = New System.Windows.Forms.CheckBox()
        Me.reg09_21 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_09_write = New System.Windows.Forms.Button()
        Me.cmd_reg_09_read = New System.Windows.Forms.Button()
        Me.reg09_6_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg09_13_to_7 = New System.Windows.Forms.ComboBox()
        Me.reg09_20_to_14 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.cmdVcoSpiGui = New System.Windows.Forms.Button()
        Me.reg05_2_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.reg05_6_to_3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.reg05_15_to_7 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_05_write = New System.Windows.Forms.Button()
        Me.cmd_reg_05_read = New System.Windows.Forms.Button()
        Me.ToolTip87797 = New System.Windows.Forms.ToolTip(Me.components)
        Me.reg08_0 = New System.Windows.Forms.CheckBox()
        Me.reg08_1 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_08_read = New System.Windows.Forms.Button()
        Me.cmd_reg_08_write = New System.Windows.Forms.Button()
        Me.reg08_2 = New System.Windows.Forms.CheckBox()
        Me.reg08_3 = New System.Windows.Forms.CheckBox()
        Me.reg08_4 = New System.Windows.Forms.CheckBox()
        Me.reg08_5 = New System.Windows.Forms.CheckBox()
        Me.reg08_6 = New System.Windows.Forms.CheckBox()
        Me.reg08_7 = New System.Windows.Forms.CheckBox()
        Me.reg08_8 = New System.Windows.Forms.CheckBox()
        Me.reg08_9 = New System.Windows.Forms.CheckBox()
        Me.reg08_10 = New System.Windows.Forms.CheckBox()
        Me.reg08_11 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.reg08_21 = New System.Windows.Forms.CheckBox()
        Me.reg08_20 = New System.Windows.Forms.CheckBox()
        Me.reg08_18 = New System.Windows.Forms.CheckBox()
        Me.reg08_19 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.reg08_17_to_15 = New System.Windows.Forms.ComboBox()
        Me.reg08_14_to_12 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.reg12_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.cmd_reg_12_read = New System.Windows.Forms.Button()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.group_reg09.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.group_reg01.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_open_Main
        '
        resources.ApplyResources(Me.cmd_open_Main, "cmd_open_Main")
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox15.Controls.Add(Me.reg18_1)
        Me.GroupBox15.Controls.Add(Me.reg18_0)
        Me.GroupBox15.Controls.Add(Me.reg19_16)
        Me.GroupBox15.Controls.Add(Me.reg19_15_to_0)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Controls.Add(Me.reg17_19)
        Me.GroupBox15.Controls.Add(Me.reg17_18_to_0)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.reg16_8)
        Me.GroupBox15.Controls.Add(Me.reg16_7_to_0)
        Me.GroupBox15.Controls.Add(Me.cmd_reg_16_read)
        Me.GroupBox15.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'reg18_1
        '
        resources.ApplyResources(Me.reg18_1, "reg18_1")
        Me.reg18_1.Name = "reg18_1"
        Me.reg18_1.UseVisualStyleBackColor = True
        '
        'reg18_0
        '
        resources.ApplyResources(Me.reg18_0, "reg18_0")
        Me.reg18_0.Name = "reg18_0"
        Me.reg18_0.UseVisualStyleBackColor = True
        '
        'reg19_16
        '
        resources.ApplyResources(Me.reg19_16, "reg19_16")
        Me.reg19_16.Name = "reg19_16"
        Me.reg19_16.UseVisualStyleBackColor = True
        '
        'reg19_15_to_0
        '
        resources.ApplyResources(Me.reg19_15_to_0, "reg19_15_to_0")
        Me.reg19_15_to_0.Name = "reg19_15_to_0"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'reg17_19
        '
        resources.ApplyResources(Me.reg17_19, "reg17_19")
        Me.reg17_19.Name = "reg17_19"
        Me.reg17_19.UseVisualStyleBackColor = True
        '
        'reg17_18_to_0
        '
        resources.ApplyResources(Me.reg17_18_to_0, "reg17_18_to_0")
        Me.reg17_18_to_0.Name = "reg17_18_to_0"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'reg16_8
        '
        resources.ApplyResources(Me.reg16_8, "reg16_8")
        Me.reg16_8.Name = "reg16_8"
        Me.reg16_8.UseVisualStyleBackColor = True
        '
        'reg16_7_to_0
        '
        resources.ApplyResources(Me.reg16_7_to_0, "reg16_7_to_0")
        Me.reg16_7_to_0.Name = "reg16_7_to_0"
        '
        'cmd_reg_16_read
        '
        resources.ApplyResources(Me.cmd_reg_16_read, "cmd_reg_16_read")
        Me.cmd_reg_16_read.Name = "cmd_reg_16_read"
        Me.cmd_reg_16_read.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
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
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'reg15_9
        '
        resources.ApplyResources(Me.reg15_9, "reg15_9")
        Me.reg15_9.Name = "reg15_9"
        Me.reg15_9.UseVisualStyleBackColor = True
        '
        'reg15_8
        '
        resources.ApplyResources(Me.reg15_8, "reg15_8")
        Me.reg15_8.Name = "reg15_8"
        Me.reg15_8.UseVisualStyleBackColor = True
        '
        'reg15_7
        '
        resources.ApplyResources(Me.reg15_7, "reg15_7")
        Me.reg15_7.Name = "reg15_7"
        Me.reg15_7.UseVisualStyleBackColor = True
        '
        'reg15_6
        '
        resources.ApplyResources(Me.reg15_6, "reg15_6")
        Me.reg15_6.Name = "reg15_6"
        Me.reg15_6.UseVisualStyleBackColor = True
        '
        'reg15_5
        '
        resources.ApplyResources(Me.reg15_5, "reg15_5")
        Me.reg15_5.Name = "reg15_5"
        Me.reg15_5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'reg13_12_to_11
        '
        Me.reg13_12_to_11.FormattingEnabled = True
        Me.reg13_12_to_11.Items.AddRange(New Object() {resources.GetString("reg13_12_to_11.Items"), resources.GetString("reg13_12_to_11.Items1"), resources.GetString("reg13_12_to_11.Items2"), resources.GetString("reg13_12_to_11.Items3")})
        resources.ApplyResources(Me.reg13_12_to_11, "reg13_12_to_11")
        Me.reg13_12_to_11.Name = "reg13_12_to_11"
        '
        'reg13_10
        '
        resources.ApplyResources(Me.reg13_10, "reg13_10")
        Me.reg13_10.Name = "reg13_10"
        Me.reg13_10.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_write
        '
        resources.ApplyResources(Me.cmd_reg_15_write, "cmd_reg_15_write")
        Me.cmd_reg_15_write.Name = "cmd_reg_15_write"
        Me.cmd_reg_15_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_15_read
        '
        resources.ApplyResources(Me.cmd_reg_15_read, "cmd_reg_15_read")
        Me.cmd_reg_15_read.Name = "cmd_reg_15_read"
        Me.cmd_reg_15_read.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'reg15_4_to_0
        '
        Me.reg15_4_to_0.FormattingEnabled = True
        Me.reg15_4_to_0.Items.AddRange(New Object() {resources.GetString("reg15_4_to_0.Items"), resources.GetString("reg15_4_to_0.Items1"), resources.GetString("reg15_4_to_0.Items2"), resources.GetString("reg15_4_to_0.Items3"), resources.GetString("reg15_4_to_0.Items4"), resources.GetString("reg15_4_to_0.Items5"), resources.GetString("reg15_4_to_0.Items6"), resources.GetString("reg15_4_to_0.Items7"), resources.GetString("reg15_4_to_0.Items8"), resources.GetString("reg15_4_to_0.Items9"), resources.GetString("reg15_4_to_0.Items10"), resources.GetString("reg15_4_to_0.Items11"), resources.GetString("reg15_4_to_0.Items12"), resources.GetString("reg15_4_to_0.Items13"), resources.GetString("reg15_4_to_0.Items14"), resources.GetString("reg15_4_to_0.Items15"), resources.GetString("reg15_4_to_0.Items16"), resources.GetString("reg15_4_to_0.Items17"), resources.GetString("reg15_4_to_0.Items18"), resources.GetString("reg15_4_to_0.Items19"), resources.GetString("reg15_4_to_0.Items20"), resources.GetString("reg15_4_to_0.Items21"), resources.GetString("reg15_4_to_0.Items22"), resources.GetString("reg15_4_to_0.Items23"), resources.GetString("reg15_4_to_0.Items24"), resources.GetString("reg15_4_to_0.Items25"), resources.GetString("reg15_4_to_0.Items26"), resources.GetString("reg15_4_to_0.Items27"), resources.GetString("reg15_4_to_0.Items28"), resources.GetString("reg15_4_to_0.Items29"), resources.GetString("reg15_4_to_0.Items30"), resources.GetString("reg15_4_to_0.Items31"), resources.GetString("reg15_4_to_0.Items32")})
        resources.ApplyResources(Me.reg15_4_to_0, "reg15_4_to_0")
        Me.reg15_4_to_0.Name = "reg15_4_to_0"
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
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'reg11_21_to_20
        '
        Me.reg11_21_to_20.FormattingEnabled = True
        Me.reg11_21_to_20.Items.AddRange(New Object() {resources.GetString("reg11_21_to_20.Items"), resources.GetString("reg11_21_to_20.Items1"), resources.GetString("reg11_21_to_20.Items2"), resources.GetString("reg11_21_to_20.Items3")})
        resources.ApplyResources(Me.reg11_21_to_20, "reg11_21_to_20")
        Me.reg11_21_to_20.Name = "reg11_21_to_20"
        '
        'cmd_reg_11_write
        '
        resources.ApplyResources(Me.cmd_reg_11_write, "cmd_reg_11_write")
        Me.cmd_reg_11_write.Name = "cmd_reg_11_write"
        Me.cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'reg11_18_to_17
        '
        Me.reg11_18_to_17.FormattingEnabled = True
        Me.reg11_18_to_17.Items.AddRange(New Object() {resources.GetString("reg11_18_to_17.Items"), resources.GetString("reg11_18_to_17.Items1"), resources.GetString("reg11_18_to_17.Items2"), resources.GetString("reg11_18_to_17.Items3")})
        resources.ApplyResources(Me.reg11_18_to_17, "reg11_18_to_17")
        Me.reg11_18_to_17.Name = "reg11_18_to_17"
        '
        'reg11_16_to_15
        '
        Me.reg11_16_to_15.FormattingEnabled = True
        Me.reg11_16_to_15.Items.AddRange(New Object() {resources.GetString("reg11_16_to_15.Items"), resources.GetString("reg11_16_to_15.Items1"), resources.GetString("reg11_16_to_15.Items2"), resources.GetString("reg11_16_to_15.Items3")})
        resources.ApplyResources(Me.reg11_16_to_15, "reg11_16_to_15")
        Me.reg11_16_to_15.Name = "reg11_16_to_15"
        '
        'reg11_14_to_12
        '
        Me.reg11_14_to_12.FormattingEnabled = True
        Me.reg11_14_to_12.Items.AddRange(New Object() {resources.GetString("reg11_14_to_12.Items"), resources.GetString("reg11_14_to_12.Items1"), resources.GetString("reg11_14_to_12.Items2"), resources.GetString("reg11_14_to_12.Items3"), resources.GetString("reg11_14_to_12.Items4"), resources.GetString("reg11_14_to_12.Items5"), resources.GetString("reg11_14_to_12.Items6"), resources.GetString("reg11_14_to_12.Items7")})
        resources.ApplyResources(Me.reg11_14_to_12, "reg11_14_to_12")
        Me.reg11_14_to_12.Name = "reg11_14_to_12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'reg11_8_to_7
        '
        Me.reg11_8_to_7.FormattingEnabled = True
        Me.reg11_8_to_7.Items.AddRange(New Object() {resources.GetString("reg11_8_to_7.Items"), resources.GetString("reg11_8_to_7.Items1"), resources.GetString("reg11_8_to_7.Items2"), resources.GetString("reg11_8_to_7.Items3")})
        resources.ApplyResources(Me.reg11_8_to_7, "reg11_8_to_7")
        Me.reg11_8_to_7.Name = "reg11_8_to_7"
        '
        'reg11_10
        '
        resources.ApplyResources(Me.reg11_10, "reg11_10")
        Me.reg11_10.Name = "reg11_10"
        Me.reg11_10.UseVisualStyleBackColor = True
        '
        'reg11_11
        '
        resources.ApplyResources(Me.reg11_11, "reg11_11")
        Me.reg11_11.Name = "reg11_11"
        Me.reg11_11.UseVisualStyleBackColor = True
        '
        'reg11_9
        '
        resources.ApplyResources(Me.reg11_9, "reg11_9")
        Me.reg11_9.Name = "reg11_9"
        Me.reg11_9.UseVisualStyleBackColor = True
        '
        'reg11_4
        '
        resources.ApplyResources(Me.reg11_4, "reg11_4")
        Me.reg11_4.Name = "reg11_4"
        Me.reg11_4.UseVisualStyleBackColor = True
        '
        'reg11_3
        '
        resources.ApplyResources(Me.reg11_3, "reg11_3")
        Me.reg11_3.Name = "reg11_3"
        Me.reg11_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        resources.ApplyResources(Me.cmd_reg_11_read, "cmd_reg_11_read")
        Me.cmd_reg_11_read.Name = "cmd_reg_11_read"
        Me.cmd_reg_11_read.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'reg11_2_to_0
        '
        Me.reg11_2_to_0.FormattingEnabled = True
        Me.reg11_2_to_0.Items.AddRange(New Object() {resources.GetString("reg11_2_to_0.Items"), resources.GetString("reg11_2_to_0.Items1"), resources.GetString("reg11_2_to_0.Items2"), resources.GetString("reg11_2_to_0.Items3"), resources.GetString("reg11_2_to_0.Items4"), resources.GetString("reg11_2_to_0.Items5"), resources.GetString("reg11_2_to_0.Items6"), resources.GetString("reg11_2_to_0.Items7")})
        resources.ApplyResources(Me.reg11_2_to_0, "reg11_2_to_0")
        Me.reg11_2_to_0.Name = "reg11_2_to_0"
        '
        'reg11_6
        '
        resources.ApplyResources(Me.reg11_6, "reg11_6")
        Me.reg11_6.Name = "reg11_6"
        Me.reg11_6.UseVisualStyleBackColor = True
        '
        'reg11_5
        '
        resources.ApplyResources(Me.reg11_5, "reg11_5")
        Me.reg11_5.Name = "reg11_5"
        Me.reg11_5.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Controls.Add(Me.reg10_9_to_8)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.reg10_16)
        Me.GroupBox12.Controls.Add(Me.reg10_15)
        Me.GroupBox12.Controls.Add(Me.reg10_12)
        Me.GroupBox12.Controls.Add(Me.reg10_11)
        Me.GroupBox12.Controls.Add(Me.reg10_10)
        Me.GroupBox12.Controls.Add(Me.reg10_14_to_13)
        Me.GroupBox12.Controls.Add(Me.reg10_7_to_6)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.reg10_5_to_3)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.reg10_2_to_0)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_write)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_read)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'reg10_9_to_8
        '
        Me.reg10_9_to_8.FormattingEnabled = True
        Me.reg10_9_to_8.Items.AddRange(New Object() {resources.GetString("reg10_9_to_8.Items"), resources.GetString("reg10_9_to_8.Items1"), resources.GetString("reg10_9_to_8.Items2"), resources.GetString("reg10_9_to_8.Items3")})
        resources.ApplyResources(Me.reg10_9_to_8, "reg10_9_to_8")
        Me.reg10_9_to_8.Name = "reg10_9_to_8"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'reg10_16
        '
        resources.ApplyResources(Me.reg10_16, "reg10_16")
        Me.reg10_16.Name = "reg10_16"
        Me.reg10_16.UseVisualStyleBackColor = True
        '
        'reg10_15
        '
        resources.ApplyResources(Me.reg10_15, "reg10_15")
        Me.reg10_15.Name = "reg10_15"
        Me.reg10_15.UseVisualStyleBackColor = True
        '
        'reg10_12
        '
        resources.ApplyResources(Me.reg10_12, "reg10_12")
        Me.reg10_12.Name = "reg10_12"
        Me.reg10_12.UseVisualStyleBackColor = True
        '
        'reg10_11
        '
        resources.ApplyResources(Me.reg10_11, "reg10_11")
        Me.reg10_11.Name = "reg10_11"
        Me.reg10_11.UseVisualStyleBackColor = True
        '
        'reg10_10
        '
        resources.ApplyResources(Me.reg10_10, "reg10_10")
        Me.reg10_10.Name = "reg10_10"
        Me.reg10_10.UseVisualStyleBackColor = True
        '
        'reg10_14_to_13
        '
        Me.reg10_14_to_13.FormattingEnabled = True
        Me.reg10_14_to_13.Items.AddRange(New Object() {resources.GetString("reg10_14_to_13.Items"), resources.GetString("reg10_14_to_13.Items1"), resources.GetString("reg10_14_to_13.Items2"), resources.GetString("reg10_14_to_13.Items3")})
        resources.ApplyResources(Me.reg10_14_to_13, "reg10_14_to_13")
        Me.reg10_14_to_13.Name = "reg10_14_to_13"
        '
        'reg10_7_to_6
        '
        Me.reg10_7_to_6.FormattingEnabled = True
        Me.reg10_7_to_6.Items.AddRange(New Object() {resources.GetString("reg10_7_to_6.Items"), resources.GetString("reg10_7_to_6.Items1"), resources.GetString("reg10_7_to_6.Items2"), resources.GetString("reg10_7_to_6.Items3"), resources.GetString("reg10_7_to_6.Items4")})
        resources.ApplyResources(Me.reg10_7_to_6, "reg10_7_to_6")
        Me.reg10_7_to_6.Name = "reg10_7_to_6"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'reg10_5_to_3
        '
        Me.reg10_5_to_3.FormattingEnabled = True
        Me.reg10_5_to_3.Items.AddRange(New Object() {resources.GetString("reg10_5_to_3.Items"), resources.GetString("reg10_5_to_3.Items1"), resources.GetString("reg10_5_to_3.Items2"), resources.GetString("reg10_5_to_3.Items3"), resources.GetString("reg10_5_to_3.Items4"), resources.GetString("reg10_5_to_3.Items5"), resources.GetString("reg10_5_to_3.Items6"), resources.GetString("reg10_5_to_3.Items7")})
        resources.ApplyResources(Me.reg10_5_to_3, "reg10_5_to_3")
        Me.reg10_5_to_3.Name = "reg10_5_to_3"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'reg10_2_to_0
        '
        Me.reg10_2_to_0.FormattingEnabled = True
        Me.reg10_2_to_0.Items.AddRange(New Object() {resources.GetString("reg10_2_to_0.Items"), resources.GetString("reg10_2_to_0.Items1"), resources.GetString("reg10_2_to_0.Items2"), resources.GetString("reg10_2_to_0.Items3"), resources.GetString("reg10_2_to_0.Items4"), resources.GetString("reg10_2_to_0.Items5"), resources.GetString("reg10_2_to_0.Items6"), resources.GetString("reg10_2_to_0.Items7"), resources.GetString("reg10_2_to_0.Items8")})
        resources.ApplyResources(Me.reg10_2_to_0, "reg10_2_to_0")
        Me.reg10_2_to_0.Name = "reg10_2_to_0"
        '
        'cmd_reg_10_write
        '
        resources.ApplyResources(Me.cmd_reg_10_write, "cmd_reg_10_write")
        Me.cmd_reg_10_write.Name = "cmd_reg_10_write"
        Me.cmd_reg_10_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_read
        '
        resources.ApplyResources(Me.cmd_reg_10_read, "cmd_reg_10_read")
        Me.cmd_reg_10_read.Name = "cmd_reg_10_read"
        Me.cmd_reg_10_read.UseVisualStyleBackColor = True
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
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'reg07_2_to_0
        '
        Me.reg07_2_to_0.FormattingEnabled = True
        Me.reg07_2_to_0.Items.AddRange(New Object() {resources.GetString("reg07_2_to_0.Items"), resources.GetString("reg07_2_to_0.Items1"), resources.GetString("reg07_2_to_0.Items2"), resources.GetString("reg07_2_to_0.Items3"), resources.GetString("reg07_2_to_0.Items4"), resources.GetString("reg07_2_to_0.Items5"), resources.GetString("reg07_2_to_0.Items6"), resources.GetString("reg07_2_to_0.Items7")})
        resources.ApplyResources(Me.reg07_2_to_0, "reg07_2_to_0")
        Me.reg07_2_to_0.Name = "reg07_2_to_0"
        '
        'cmd_reg_07_write
        '
        resources.ApplyResources(Me.cmd_reg_07_write, "cmd_reg_07_write")
        Me.cmd_reg_07_write.Name = "cmd_reg_07_write"
        Me.cmd_reg_07_write.UseVisualStyleBackColor = True
        '
        'reg07_6
        '
        resources.ApplyResources(Me.reg07_6, "reg07_6")
        Me.reg07_6.Name = "reg07_6"
        Me.reg07_6.UseVisualStyleBackColor = True
        '
        'reg07_13
        '
        resources.ApplyResources(Me.reg07_13, "reg07_13")
        Me.reg07_13.Name = "reg07_13"
        Me.reg07_13.UseVisualStyleBackColor = True
        '
        'reg07_11_to_10
        '
        Me.reg07_11_to_10.FormattingEnabled = True
        Me.reg07_11_to_10.Items.AddRange(New Object() {resources.GetString("reg07_11_to_10.Items"), resources.GetString("reg07_11_to_10.Items1"), resources.GetString("reg07_11_to_10.Items2"), resources.GetString("reg07_11_to_10.Items3")})
        resources.ApplyResources(Me.reg07_11_to_10, "reg07_11_to_10")
        Me.reg07_11_to_10.Name = "reg07_11_to_10"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'reg07_3
        '
        resources.ApplyResources(Me.reg07_3, "reg07_3")
        Me.reg07_3.Name = "reg07_3"
        Me.reg07_3.UseVisualStyleBackColor = True
        '
        'reg07_4
        '
        resources.ApplyResources(Me.reg07_4, "reg07_4")
        Me.reg07_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg07_4.Name = "reg07_4"
        Me.reg07_4.UseVisualStyleBackColor = True
        '
        'reg07_5
        '
        resources.ApplyResources(Me.reg07_5, "reg07_5")
        Me.reg07_5.Name = "reg07_5"
        Me.reg07_5.UseCompatibleTextRendering = True
        Me.reg07_5.UseVisualStyleBackColor = True
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'cmd_reg_07_read
        '
        resources.ApplyResources(Me.cmd_reg_07_read, "cmd_reg_07_read")
        Me.cmd_reg_07_read.Name = "cmd_reg_07_read"
        Me.cmd_reg_07_read.UseVisualStyleBackColor = True
        '
        'reg07_12
        '
        resources.ApplyResources(Me.reg07_12, "reg07_12")
        Me.reg07_12.Name = "reg07_12"
        Me.reg07_12.UseVisualStyleBackColor = True
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'reg07_9_to_7
        '
        Me.reg07_9_to_7.FormattingEnabled = True
        Me.reg07_9_to_7.Items.AddRange(New Object() {resources.GetString("reg07_9_to_7.Items"), resources.GetString("reg07_9_to_7.Items1"), resources.GetString("reg07_9_to_7.Items2"), resources.GetString("reg07_9_to_7.Items3"), resources.GetString("reg07_9_to_7.Items4"), resources.GetString("reg07_9_to_7.Items5"), resources.GetString("reg07_9_to_7.Items6"), resources.GetString("reg07_9_to_7.Items7")})
        resources.ApplyResources(Me.reg07_9_to_7, "reg07_9_to_7")
        Me.reg07_9_to_7.Name = "reg07_9_to_7"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.reg00_0)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_00_write)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'reg00_0
        '
        resources.ApplyResources(Me.reg00_0, "reg00_0")
        Me.reg00_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg00_0.Name = "reg00_0"
        Me.reg00_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_00_write
        '
        resources.ApplyResources(Me.cmd_reg_00_write, "cmd_reg_00_write")
        Me.cmd_reg_00_write.Name = "cmd_reg_00_write"
        Me.cmd_reg_00_write.UseVisualStyleBackColor = True
        '
        'cmd_read_all
        '
        resources.ApplyResources(Me.cmd_read_all, "cmd_read_all")
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.reg02_13_to_0)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_write)
        Me.GroupBox9.Controls.Add(Me.cmd_reg_02_read)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'reg02_13_to_0
        '
        resources.ApplyResources(Me.reg02_13_to_0, "reg02_13_to_0")
        Me.reg02_13_to_0.Name = "reg02_13_to_0"
        '
        'cmd_reg_02_write
        '
        resources.ApplyResources(Me.cmd_reg_02_write, "cmd_reg_02_write")
        Me.cmd_reg_02_write.Name = "cmd_reg_02_write"
        Me.cmd_reg_02_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_02_read
        '
        resources.ApplyResources(Me.cmd_reg_02_read, "cmd_reg_02_read")
        Me.cmd_reg_02_read.Name = "cmd_reg_02_read"
        Me.cmd_reg_02_read.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.reg03_18_to_0)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_write)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_read)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'reg03_18_to_0
        '
        resources.ApplyResources(Me.reg03_18_to_0, "reg03_18_to_0")
        Me.reg03_18_to_0.Name = "reg03_18_to_0"
        '
        'cmd_reg_03_write
        '
        resources.ApplyResources(Me.cmd_reg_03_write, "cmd_reg_03_write")
        Me.cmd_reg_03_write.Name = "cmd_reg_03_write"
        Me.cmd_reg_03_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_03_read
        '
        resources.ApplyResources(Me.cmd_reg_03_read, "cmd_reg_03_read")
        Me.cmd_reg_03_read.Name = "cmd_reg_03_read"
        Me.cmd_reg_03_read.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_write)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_read)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0frac)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_hextofrac)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_fractohex)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'reg04_23_to_0frac
        '
        resources.ApplyResources(Me.reg04_23_to_0frac, "reg04_23_to_0frac")
        Me.reg04_23_to_0frac.Name = "reg04_23_to_0frac"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'reg04_23_to_0
        '
        resources.ApplyResources(Me.reg04_23_to_0, "reg04_23_to_0")
        Me.reg04_23_to_0.Name = "reg04_23_to_0"
        '
        'cmd_reg_04_hextofrac
        '
        resources.ApplyResources(Me.cmd_reg_04_hextofrac, "cmd_reg_04_hextofrac")
        Me.cmd_reg_04_hextofrac.Name = "cmd_reg_04_hextofrac"
        Me.cmd_reg_04_hextofrac.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_fractohex
        '
        resources.ApplyResources(Me.cmd_reg_04_fractohex, "cmd_reg_04_fractohex")
        Me.cmd_reg_04_fractohex.Name = "cmd_reg_04_fractohex"
        Me.cmd_reg_04_fractohex.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_write
        '
        resources.ApplyResources(Me.cmd_reg_04_write, "cmd_reg_04_write")
        Me.cmd_reg_04_write.Name = "cmd_reg_04_write"
        Me.cmd_reg_04_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_read
        '
        resources.ApplyResources(Me.cmd_reg_04_read, "cmd_reg_04_read")
        Me.cmd_reg_04_read.Name = "cmd_reg_04_read"
        Me.cmd_reg_04_read.UseVisualStyleBackColor = True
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
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'reg06_22
        '
        resources.ApplyResources(Me.reg06_22, "reg06_22")
        Me.reg06_22.Name = "reg06_22"
        Me.reg06_22.UseVisualStyleBackColor = True
        '
        'reg06_21
        '
        resources.ApplyResources(Me.reg06_21, "reg06_21")
        Me.reg06_21.Name = "reg06_21"
        Me.reg06_21.UseVisualStyleBackColor = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'reg06_20_to_19
        '
        Me.reg06_20_to_19.FormattingEnabled = True
        Me.reg06_20_to_19.Items.AddRange(New Object() {resources.GetString("reg06_20_to_19.Items"), resources.GetString("reg06_20_to_19.Items1"), resources.GetString("reg06_20_to_19.Items2"), resources.GetString("reg06_20_to_19.Items3")})
        resources.ApplyResources(Me.reg06_20_to_19, "reg06_20_to_19")
        Me.reg06_20_to_19.Name = "reg06_20_to_19"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'reg06_17_to_16
        '
        Me.reg06_17_to_16.FormattingEnabled = True
        Me.reg06_17_to_16.Items.AddRange(New Object() {resources.GetString("reg06_17_to_16.Items"), resources.GetString("reg06_17_to_16.Items1"), resources.GetString("reg06_17_to_16.Items2"), resources.GetString("reg06_17_to_16.Items3")})
        resources.ApplyResources(Me.reg06_17_to_16, "reg06_17_to_16")
        Me.reg06_17_to_16.Name = "reg06_17_to_16"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'reg06_15_to_14
        '
        Me.reg06_15_to_14.FormattingEnabled = True
        Me.reg06_15_to_14.Items.AddRange(New Object() {resources.GetString("reg06_15_to_14.Items"), resources.GetString("reg06_15_to_14.Items1"), resources.GetString("reg06_15_to_14.Items2"), resources.GetString("reg06_15_to_14.Items3")})
        resources.ApplyResources(Me.reg06_15_to_14, "reg06_15_to_14")
        Me.reg06_15_to_14.Name = "reg06_15_to_14"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'reg06_6_to_4
        '
        Me.reg06_6_to_4.FormattingEnabled = True
        Me.reg06_6_to_4.Items.AddRange(New Object() {resources.GetString("reg06_6_to_4.Items"), resources.GetString("reg06_6_to_4.Items1"), resources.GetString("reg06_6_to_4.Items2"), resources.GetString("reg06_6_to_4.Items3"), resources.GetString("reg06_6_to_4.Items4"), resources.GetString("reg06_6_to_4.Items5"), resources.GetString("reg06_6_to_4.Items6"), resources.GetString("reg06_6_to_4.Items7")})
        resources.ApplyResources(Me.reg06_6_to_4, "reg06_6_to_4")
        Me.reg06_6_to_4.Name = "reg06_6_to_4"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'reg06_1_to_0
        '
        Me.reg06_1_to_0.FormattingEnabled = True
        Me.reg06_1_to_0.Items.AddRange(New Object() {resources.GetString("reg06_1_to_0.Items"), resources.GetString("reg06_1_to_0.Items1"), resources.GetString("reg06_1_to_0.Items2"), resources.GetString("reg06_1_to_0.Items3")})
        resources.ApplyResources(Me.reg06_1_to_0, "reg06_1_to_0")
        Me.reg06_1_to_0.Name = "reg06_1_to_0"
        '
        'reg06_18
        '
        resources.ApplyResources(Me.reg06_18, "reg06_18")
        Me.reg06_18.Name = "reg06_18"
        Me.reg06_18.UseVisualStyleBackColor = True
        '
        'reg06_13
        '
        resources.ApplyResources(Me.reg06_13, "reg06_13")
        Me.reg06_13.Name = "reg06_13"
        Me.reg06_13.UseVisualStyleBackColor = True
        '
        'reg06_12
        '
        resources.ApplyResources(Me.reg06_12, "reg06_12")
        Me.reg06_12.Name = "reg06_12"
        Me.reg06_12.UseVisualStyleBackColor = True
        '
        'reg06_11
        '
        resources.ApplyResources(Me.reg06_11, "reg06_11")
        Me.reg06_11.Name = "reg06_11"
        Me.reg06_11.UseVisualStyleBackColor = True
        '
        'reg06_10
        '
        resources.ApplyResources(Me.reg06_10, "reg06_10")
        Me.reg06_10.Name = "reg06_10"
        Me.reg06_10.UseVisualStyleBackColor = True
        '
        'reg06_9
        '
        resources.ApplyResources(Me.reg06_9, "reg06_9")
        Me.reg06_9.Name = "reg06_9"
        Me.reg06_9.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_write
        '
        resources.ApplyResources(Me.cmd_reg_06_write, "cmd_reg_06_write")
        Me.cmd_reg_06_write.Name = "cmd_reg_06_write"
        Me.cmd_reg_06_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_06_read
        '
        resources.ApplyResources(Me.cmd_reg_06_read, "cmd_reg_06_read")
        Me.cmd_reg_06_read.Name = "cmd_reg_06_read"
        Me.cmd_reg_06_read.UseVisualStyleBackColor = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'reg06_3_to_2
        '
        Me.reg06_3_to_2.FormattingEnabled = True
        Me.reg06_3_to_2.Items.AddRange(New Object() {resources.GetString("reg06_3_to_2.Items"), resources.GetString("reg06_3_to_2.Items1"), resources.GetString("reg06_3_to_2.Items2"), resources.GetString("reg06_3_to_2.Items3")})
        resources.ApplyResources(Me.reg06_3_to_2, "reg06_3_to_2")
        Me.reg06_3_to_2.Name = "reg06_3_to_2"
        '
        'reg06_8
        '
        resources.ApplyResources(Me.reg06_8, "reg06_8")
        Me.reg06_8.Name = "reg06_8"
        Me.reg06_8.UseVisualStyleBackColor = True
        '
        'reg06_7
        '
        resources.ApplyResources(Me.reg06_7, "reg06_7")
        Me.reg06_7.Name = "reg06_7"
        Me.reg06_7.UseVisualStyleBackColor = True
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
        resources.ApplyResources(Me.group_reg09, "group_reg09")
        Me.group_reg09.Name = "group_reg09"
        Me.group_reg09.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.chkAutoLeakAdj)
        Me.GroupBox17.Controls.Add(Me.txtVCOcycles)
        Me.GroupBox17.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'chkAutoLeakAdj
        '
        resources.ApplyResources(Me.chkAutoLeakAdj, "chkAutoLeakAdj")
        Me.chkAutoLeakAdj.Name = "chkAutoLeakAdj"
        Me.chkAutoLeakAdj.UseVisualStyleBackColor = True
        '
        'txtVCOcycles
        '
        resources.ApplyResources(Me.txtVCOcycles, "txtVCOcycles")
        Me.txtVCOcycles.Name = "txtVCOcycles"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'reg09_23
        '
        resources.ApplyResources(Me.reg09_23, "reg09_23")
        Me.reg09_23.Name = "reg09_23"
        Me.reg09_23.UseVisualStyleBackColor = True
        '
        'reg09_22
        '
        resources.ApplyResources(Me.reg09_22, "reg09_22")
        Me.reg09_22.Name = "reg09_22"
        Me.reg09_22.UseVisualStyleBackColor = True
        '
        'reg09_21
        '
        resources.ApplyResources(Me.reg09_21, "reg09_21")
        Me.reg09_21.Name = "reg09_21"
        Me.reg09_21.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_write
        '
        resources.ApplyResources(Me.cmd_reg_09_write, "cmd_reg_09_write")
        Me.cmd_reg_09_write.Name = "cmd_reg_09_write"
        Me.cmd_reg_09_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_09_read
        '
        resources.ApplyResources(Me.cmd_reg_09_read, "cmd_reg_09_read")
        Me.cmd_reg_09_read.Name = "cmd_reg_09_read"
        Me.cmd_reg_09_read.UseVisualStyleBackColor = True
        '
        'reg09_6_to_0
        '
        Me.reg09_6_to_0.FormattingEnabled = True
        Me.reg09_6_to_0.Items.AddRange(New Object() {resources.GetString("reg09_6_to_0.Items"), resources.GetString("reg09_6_to_0.Items1"), resources.GetString("reg09_6_to_0.Items2"), resources.GetString("reg09_6_to_0.Items3"), resources.GetString("reg09_6_to_0.Items4"), resources.GetString("reg09_6_to_0.Items5"), resources.GetString("reg09_6_to_0.Items6"), resources.GetString("reg09_6_to_0.Items7"), resources.GetString("reg09_6_to_0.Items8"), resources.GetString("reg09_6_to_0.Items9"), resources.GetString("reg09_6_to_0.Items10"), resources.GetString("reg09_6_to_0.Items11"), resources.GetString("reg09_6_to_0.Items12"), resources.GetString("reg09_6_to_0.Items13"), resources.GetString("reg09_6_to_0.Items14"), resources.GetString("reg09_6_to_0.Items15"), resources.GetString("reg09_6_to_0.Items16"), resources.GetString("reg09_6_to_0.Items17"), resources.GetString("reg09_6_to_0.Items18"), resources.GetString("reg09_6_to_0.Items19"), resources.GetString("reg09_6_to_0.Items20"), resources.GetString("reg09_6_to_0.Items21"), resources.GetString("reg09_6_to_0.Items22"), resources.GetString("reg09_6_to_0.Items23"), resources.GetString("reg09_6_to_0.Items24"), resources.GetString("reg09_6_to_0.Items25"), resources.GetString("reg09_6_to_0.Items26"), resources.GetString("reg09_6_to_0.Items27"), resources.GetString("reg09_6_to_0.Items28"), resources.GetString("reg09_6_to_0.Items29"), resources.GetString("reg09_6_to_0.Items30"), resources.GetString("reg09_6_to_0.Items31"), resources.GetString("reg09_6_to_0.Items32"), resources.GetString("reg09_6_to_0.Items33"), resources.GetString("reg09_6_to_0.Items34"), resources.GetString("reg09_6_to_0.Items35"), resources.GetString("reg09_6_to_0.Items36"), resources.GetString("reg09_6_to_0.Items37"), resources.GetString("reg09_6_to_0.Items38"), resources.GetString("reg09_6_to_0.Items39"), resources.GetString("reg09_6_to_0.Items40"), resources.GetString("reg09_6_to_0.Items41"), resources.GetString("reg09_6_to_0.Items42"), resources.GetString("reg09_6_to_0.Items43"), resources.GetString("reg09_6_to_0.Items44"), resources.GetString("reg09_6_to_0.Items45"), resources.GetString("reg09_6_to_0.Items46"), resources.GetString("reg09_6_to_0.Items47"), resources.GetString("reg09_6_to_0.Items48"), resources.GetString("reg09_6_to_0.Items49"), resources.GetString("reg09_6_to_0.Items50"), resources.GetString("reg09_6_to_0.Items51"), resources.GetString("reg09_6_to_0.Items52"), resources.GetString("reg09_6_to_0.Items53"), resources.GetString("reg09_6_to_0.Items54"), resources.GetString("reg09_6_to_0.Items55"), resources.GetString("reg09_6_to_0.Items56"), resources.GetString("reg09_6_to_0.Items57"), resources.GetString("reg09_6_to_0.Items58"), resources.GetString("reg09_6_to_0.Items59"), resources.GetString("reg09_6_to_0.Items60"), resources.GetString("reg09_6_to_0.Items61"), resources.GetString("reg09_6_to_0.Items62"), resources.GetString("reg09_6_to_0.Items63"), resources.GetString("reg09_6_to_0.Items64"), resources.GetString("reg09_6_to_0.Items65"), resources.GetString("reg09_6_to_0.Items66"), resources.GetString("reg09_6_to_0.Items67"), resources.GetString("reg09_6_to_0.Items68"), resources.GetString("reg09_6_to_0.Items69"), resources.GetString("reg09_6_to_0.Items70"), resources.GetString("reg09_6_to_0.Items71"), resources.GetString("reg09_6_to_0.Items72"), resources.GetString("reg09_6_to_0.Items73"), resources.GetString("reg09_6_to_0.Items74"), resources.GetString("reg09_6_to_0.Items75"), resources.GetString("reg09_6_to_0.Items76"), resources.GetString("reg09_6_to_0.Items77"), resources.GetString("reg09_6_to_0.Items78"), resources.GetString("reg09_6_to_0.Items79"), resources.GetString("reg09_6_to_0.Items80"), resources.GetString("reg09_6_to_0.Items81"), resources.GetString("reg09_6_to_0.Items82"), resources.GetString("reg09_6_to_0.Items83"), resources.GetString("reg09_6_to_0.Items84"), resources.GetString("reg09_6_to_0.Items85"), resources.GetString("reg09_6_to_0.Items86"), resources.GetString("reg09_6_to_0.Items87"), resources.GetString("reg09_6_to_0.Items88"), resources.GetString("reg09_6_to_0.Items89"), resources.GetString("reg09_6_to_0.Items90"), resources.GetString("reg09_6_to_0.Items91"), resources.GetString("reg09_6_to_0.Items92"), resources.GetString("reg09_6_to_0.Items93"), resources.GetString("reg09_6_to_0.Items94"), resources.GetString("reg09_6_to_0.Items95"), resources.GetString("reg09_6_to_0.Items96"), resources.GetString("reg09_6_to_0.Items97"), resources.GetString("reg09_6_to_0.Items98"), resources.GetString("reg09_6_to_0.Items99"), resources.GetString("reg09_6_to_0.Items100"), resources.GetString("reg09_6_to_0.Items101"), resources.GetString("reg09_6_to_0.Items102"), resources.GetString("reg09_6_to_0.Items103"), resources.GetString("reg09_6_to_0.Items104"), resources.GetString("reg09_6_to_0.Items105"), resources.GetString("reg09_6_to_0.Items106"), resources.GetString("reg09_6_to_0.Items107"), resources.GetString("reg09_6_to_0.Items108"), resources.GetString("reg09_6_to_0.Items109"), resources.GetString("reg09_6_to_0.Items110"), resources.GetString("reg09_6_to_0.Items111"), resources.GetString("reg09_6_to_0.Items112"), resources.GetString("reg09_6_to_0.Items113"), resources.GetString("reg09_6_to_0.Items114"), resources.GetString("reg09_6_to_0.Items115"), resources.GetString("reg09_6_to_0.Items116"), resources.GetString("reg09_6_to_0.Items117"), resources.GetString("reg09_6_to_0.Items118"), resources.GetString("reg09_6_to_0.Items119"), resources.GetString("reg09_6_to_0.Items120"), resources.GetString("reg09_6_to_0.Items121"), resources.GetString("reg09_6_to_0.Items122"), resources.GetString("reg09_6_to_0.Items123"), resources.GetString("reg09_6_to_0.Items124"), resources.GetString("reg09_6_to_0.Items125"), resources.GetString("reg09_6_to_0.Items126"), resources.GetString("reg09_6_to_0.Items127")})
        resources.ApplyResources(Me.reg09_6_to_0, "reg09_6_to_0")
        Me.reg09_6_to_0.Name = "reg09_6_to_0"
        '
        'reg09_13_to_7
        '
        Me.reg09_13_to_7.FormattingEnabled = True
        Me.reg09_13_to_7.Items.AddRange(New Object() {resources.GetString("reg09_13_to_7.Items"), resources.GetString("reg09_13_to_7.Items1"), resources.GetString("reg09_13_to_7.Items2"), resources.GetString("reg09_13_to_7.Items3"), resources.GetString("reg09_13_to_7.Items4"), resources.GetString("reg09_13_to_7.Items5"), resources.GetString("reg09_13_to_7.Items6"), resources.GetString("reg09_13_to_7.Items7"), resources.GetString("reg09_13_to_7.Items8"), resources.GetString("reg09_13_to_7.Items9"), resources.GetString("reg09_13_to_7.Items10"), resources.GetString("reg09_13_to_7.Items11"), resources.GetString("reg09_13_to_7.Items12"), resources.GetString("reg09_13_to_7.Items13"), resources.GetString("reg09_13_to_7.Items14"), resources.GetString("reg09_13_to_7.Items15"), resources.GetString("reg09_13_to_7.Items16"), resources.GetString("reg09_13_to_7.Items17"), resources.GetString("reg09_13_to_7.Items18"), resources.GetString("reg09_13_to_7.Items19"), resources.GetString("reg09_13_to_7.Items20"), resources.GetString("reg09_13_to_7.Items21"), resources.GetString("reg09_13_to_7.Items22"), resources.GetString("reg09_13_to_7.Items23"), resources.GetString("reg09_13_to_7.Items24"), resources.GetString("reg09_13_to_7.Items25"), resources.GetString("reg09_13_to_7.Items26"), resources.GetString("reg09_13_to_7.Items27"), resources.GetString("reg09_13_to_7.Items28"), resources.GetString("reg09_13_to_7.Items29"), resources.GetString("reg09_13_to_7.Items30"), resources.GetString("reg09_13_to_7.Items31"), resources.GetString("reg09_13_to_7.Items32"), resources.GetString("reg09_13_to_7.Items33"), resources.GetString("reg09_13_to_7.Items34"), resources.GetString("reg09_13_to_7.Items35"), resources.GetString("reg09_13_to_7.Items36"), resources.GetString("reg09_13_to_7.Items37"), resources.GetString("reg09_13_to_7.Items38"), resources.GetString("reg09_13_to_7.Items39"), resources.GetString("reg09_13_to_7.Items40"), resources.GetString("reg09_13_to_7.Items41"), resources.GetString("reg09_13_to_7.Items42"), resources.GetString("reg09_13_to_7.Items43"), resources.GetString("reg09_13_to_7.Items44"), resources.GetString("reg09_13_to_7.Items45"), resources.GetString("reg09_13_to_7.Items46"), resources.GetString("reg09_13_to_7.Items47"), resources.GetString("reg09_13_to_7.Items48"), resources.GetString("reg09_13_to_7.Items49"), resources.GetString("reg09_13_to_7.Items50"), resources.GetString("reg09_13_to_7.Items51"), resources.GetString("reg09_13_to_7.Items52"), resources.GetString("reg09_13_to_7.Items53"), resources.GetString("reg09_13_to_7.Items54"), resources.GetString("reg09_13_to_7.Items55"), resources.GetString("reg09_13_to_7.Items56"), resources.GetString("reg09_13_to_7.Items57"), resources.GetString("reg09_13_to_7.Items58"), resources.GetString("reg09_13_to_7.Items59"), resources.GetString("reg09_13_to_7.Items60"), resources.GetString("reg09_13_to_7.Items61"), resources.GetString("reg09_13_to_7.Items62"), resources.GetString("reg09_13_to_7.Items63"), resources.GetString("reg09_13_to_7.Items64"), resources.GetString("reg09_13_to_7.Items65"), resources.GetString("reg09_13_to_7.Items66"), resources.GetString("reg09_13_to_7.Items67"), resources.GetString("reg09_13_to_7.Items68"), resources.GetString("reg09_13_to_7.Items69"), resources.GetString("reg09_13_to_7.Items70"), resources.GetString("reg09_13_to_7.Items71"), resources.GetString("reg09_13_to_7.Items72"), resources.GetString("reg09_13_to_7.Items73"), resources.GetString("reg09_13_to_7.Items74"), resources.GetString("reg09_13_to_7.Items75"), resources.GetString("reg09_13_to_7.Items76"), resources.GetString("reg09_13_to_7.Items77"), resources.GetString("reg09_13_to_7.Items78"), resources.GetString("reg09_13_to_7.Items79"), resources.GetString("reg09_13_to_7.Items80"), resources.GetString("reg09_13_to_7.Items81"), resources.GetString("reg09_13_to_7.Items82"), resources.GetString("reg09_13_to_7.Items83"), resources.GetString("reg09_13_to_7.Items84"), resources.GetString("reg09_13_to_7.Items85"), resources.GetString("reg09_13_to_7.Items86"), resources.GetString("reg09_13_to_7.Items87"), resources.GetString("reg09_13_to_7.Items88"), resources.GetString("reg09_13_to_7.Items89"), resources.GetString("reg09_13_to_7.Items90"), resources.GetString("reg09_13_to_7.Items91"), resources.GetString("reg09_13_to_7.Items92"), resources.GetString("reg09_13_to_7.Items93"), resources.GetString("reg09_13_to_7.Items94"), resources.GetString("reg09_13_to_7.Items95"), resources.GetString("reg09_13_to_7.Items96"), resources.GetString("reg09_13_to_7.Items97"), resources.GetString("reg09_13_to_7.Items98"), resources.GetString("reg09_13_to_7.Items99"), resources.GetString("reg09_13_to_7.Items100"), resources.GetString("reg09_13_to_7.Items101"), resources.GetString("reg09_13_to_7.Items102"), resources.GetString("reg09_13_to_7.Items103"), resources.GetString("reg09_13_to_7.Items104"), resources.GetString("reg09_13_to_7.Items105"), resources.GetString("reg09_13_to_7.Items106"), resources.GetString("reg09_13_to_7.Items107"), resources.GetString("reg09_13_to_7.Items108"), resources.GetString("reg09_13_to_7.Items109"), resources.GetString("reg09_13_to_7.Items110"), resources.GetString("reg09_13_to_7.Items111"), resources.GetString("reg09_13_to_7.Items112"), resources.GetString("reg09_13_to_7.Items113"), resources.GetString("reg09_13_to_7.Items114"), resources.GetString("reg09_13_to_7.Items115"), resources.GetString("reg09_13_to_7.Items116"), resources.GetString("reg09_13_to_7.Items117"), resources.GetString("reg09_13_to_7.Items118"), resources.GetString("reg09_13_to_7.Items119"), resources.GetString("reg09_13_to_7.Items120"), resources.GetString("reg09_13_to_7.Items121"), resources.GetString("reg09_13_to_7.Items122"), resources.GetString("reg09_13_to_7.Items123"), resources.GetString("reg09_13_to_7.Items124"), resources.GetString("reg09_13_to_7.Items125"), resources.GetString("reg09_13_to_7.Items126"), resources.GetString("reg09_13_to_7.Items127")})
        resources.ApplyResources(Me.reg09_13_to_7, "reg09_13_to_7")
        Me.reg09_13_to_7.Name = "reg09_13_to_7"
        '
        'reg09_20_to_14
        '
        Me.reg09_20_to_14.FormattingEnabled = True
        Me.reg09_20_to_14.Items.AddRange(New Object() {resources.GetString("reg09_20_to_14.Items"), resources.GetString("reg09_20_to_14.Items1"), resources.GetString("reg09_20_to_14.Items2"), resources.GetString("reg09_20_to_14.Items3"), resources.GetString("reg09_20_to_14.Items4"), resources.GetString("reg09_20_to_14.Items5"), resources.GetString("reg09_20_to_14.Items6"), resources.GetString("reg09_20_to_14.Items7"), resources.GetString("reg09_20_to_14.Items8"), resources.GetString("reg09_20_to_14.Items9"), resources.GetString("reg09_20_to_14.Items10"), resources.GetString("reg09_20_to_14.Items11"), resources.GetString("reg09_20_to_14.Items12"), resources.GetString("reg09_20_to_14.Items13"), resources.GetString("reg09_20_to_14.Items14"), resources.GetString("reg09_20_to_14.Items15"), resources.GetString("reg09_20_to_14.Items16"), resources.GetString("reg09_20_to_14.Items17"), resources.GetString("reg09_20_to_14.Items18"), resources.GetString("reg09_20_to_14.Items19"), resources.GetString("reg09_20_to_14.Items20"), resources.GetString("reg09_20_to_14.Items21"), resources.GetString("reg09_20_to_14.Items22"), resources.GetString("reg09_20_to_14.Items23"), resources.GetString("reg09_20_to_14.Items24"), resources.GetString("reg09_20_to_14.Items25"), resources.GetString("reg09_20_to_14.Items26"), resources.GetString("reg09_20_to_14.Items27"), resources.GetString("reg09_20_to_14.Items28"), resources.GetString("reg09_20_to_14.Items29"), resources.GetString("reg09_20_to_14.Items30"), resources.GetString("reg09_20_to_14.Items31"), resources.GetString("reg09_20_to_14.Items32"), resources.GetString("reg09_20_to_14.Items33"), resources.GetString("reg09_20_to_14.Items34"), resources.GetString("reg09_20_to_14.Items35"), resources.GetString("reg09_20_to_14.Items36"), resources.GetString("reg09_20_to_14.Items37"), resources.GetString("reg09_20_to_14.Items38"), resources.GetString("reg09_20_to_14.Items39"), resources.GetString("reg09_20_to_14.Items40"), resources.GetString("reg09_20_to_14.Items41"), resources.GetString("reg09_20_to_14.Items42"), resources.GetString("reg09_20_to_14.Items43"), resources.GetString("reg09_20_to_14.Items44"), resources.GetString("reg09_20_to_14.Items45"), resources.GetString("reg09_20_to_14.Items46"), resources.GetString("reg09_20_to_14.Items47"), resources.GetString("reg09_20_to_14.Items48"), resources.GetString("reg09_20_to_14.Items49"), resources.GetString("reg09_20_to_14.Items50"), resources.GetString("reg09_20_to_14.Items51"), resources.GetString("reg09_20_to_14.Items52"), resources.GetString("reg09_20_to_14.Items53"), resources.GetString("reg09_20_to_14.Items54"), resources.GetString("reg09_20_to_14.Items55"), resources.GetString("reg09_20_to_14.Items56"), resources.GetString("reg09_20_to_14.Items57"), resources.GetString("reg09_20_to_14.Items58"), resources.GetString("reg09_20_to_14.Items59"), resources.GetString("reg09_20_to_14.Items60"), resources.GetString("reg09_20_to_14.Items61"), resources.GetString("reg09_20_to_14.Items62"), resources.GetString("reg09_20_to_14.Items63"), resources.GetString("reg09_20_to_14.Items64"), resources.GetString("reg09_20_to_14.Items65"), resources.GetString("reg09_20_to_14.Items66"), resources.GetString("reg09_20_to_14.Items67"), resources.GetString("reg09_20_to_14.Items68"), resources.GetString("reg09_20_to_14.Items69"), resources.GetString("reg09_20_to_14.Items70"), resources.GetString("reg09_20_to_14.Items71"), resources.GetString("reg09_20_to_14.Items72"), resources.GetString("reg09_20_to_14.Items73"), resources.GetString("reg09_20_to_14.Items74"), resources.GetString("reg09_20_to_14.Items75"), resources.GetString("reg09_20_to_14.Items76"), resources.GetString("reg09_20_to_14.Items77"), resources.GetString("reg09_20_to_14.Items78"), resources.GetString("reg09_20_to_14.Items79"), resources.GetString("reg09_20_to_14.Items80"), resources.GetString("reg09_20_to_14.Items81"), resources.GetString("reg09_20_to_14.Items82"), resources.GetString("reg09_20_to_14.Items83"), resources.GetString("reg09_20_to_14.Items84"), resources.GetString("reg09_20_to_14.Items85"), resources.GetString("reg09_20_to_14.Items86"), resources.GetString("reg09_20_to_14.Items87"), resources.GetString("reg09_20_to_14.Items88"), resources.GetString("reg09_20_to_14.Items89"), resources.GetString("reg09_20_to_14.Items90"), resources.GetString("reg09_20_to_14.Items91"), resources.GetString("reg09_20_to_14.Items92"), resources.GetString("reg09_20_to_14.Items93"), resources.GetString("reg09_20_to_14.Items94"), resources.GetString("reg09_20_to_14.Items95"), resources.GetString("reg09_20_to_14.Items96"), resources.GetString("reg09_20_to_14.Items97"), resources.GetString("reg09_20_to_14.Items98"), resources.GetString("reg09_20_to_14.Items99"), resources.GetString("reg09_20_to_14.Items100"), resources.GetString("reg09_20_to_14.Items101"), resources.GetString("reg09_20_to_14.Items102"), resources.GetString("reg09_20_to_14.Items103"), resources.GetString("reg09_20_to_14.Items104"), resources.GetString("reg09_20_to_14.Items105"), resources.GetString("reg09_20_to_14.Items106"), resources.GetString("reg09_20_to_14.Items107"), resources.GetString("reg09_20_to_14.Items108"), resources.GetString("reg09_20_to_14.Items109"), resources.GetString("reg09_20_to_14.Items110"), resources.GetString("reg09_20_to_14.Items111"), resources.GetString("reg09_20_to_14.Items112"), resources.GetString("reg09_20_to_14.Items113"), resources.GetString("reg09_20_to_14.Items114"), resources.GetString("reg09_20_to_14.Items115"), resources.GetString("reg09_20_to_14.Items116"), resources.GetString("reg09_20_to_14.Items117"), resources.GetString("reg09_20_to_14.Items118"), resources.GetString("reg09_20_to_14.Items119"), resources.GetString("reg09_20_to_14.Items120"), resources.GetString("reg09_20_to_14.Items121"), resources.GetString("reg09_20_to_14.Items122"), resources.GetString("reg09_20_to_14.Items123"), resources.GetString("reg09_20_to_14.Items124"), resources.GetString("reg09_20_to_14.Items125"), resources.GetString("reg09_20_to_14.Items126"), resources.GetString("reg09_20_to_14.Items127")})
        resources.ApplyResources(Me.reg09_20_to_14, "reg09_20_to_14")
        Me.reg09_20_to_14.Name = "reg09_20_to_14"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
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
        resources.ApplyResources(Me.group_reg01, "group_reg01")
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.TabStop = False
        '
        'cmd_reg_01_write
        '
        resources.ApplyResources(Me.cmd_reg_01_write, "cmd_reg_01_write")
        Me.cmd_reg_01_write.Name = "cmd_reg_01_write"
        Me.cmd_reg_01_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_01_read
        '
        resources.ApplyResources(Me.cmd_reg_01_read, "cmd_reg_01_read")
        Me.cmd_reg_01_read.Name = "cmd_reg_01_read"
        Me.cmd_reg_01_read.UseVisualStyleBackColor = True
        '
        'reg01_23
        '
        resources.ApplyResources(Me.reg01_23, "reg01_23")
        Me.reg01_23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_23.Name = "reg01_23"
        Me.reg01_23.UseVisualStyleBackColor = True
        '
        'reg01_22
        '
        resources.ApplyResources(Me.reg01_22, "reg01_22")
        Me.reg01_22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_22.Name = "reg01_22"
        Me.reg01_22.UseVisualStyleBackColor = True
        '
        'reg01_21
        '
        resources.ApplyResources(Me.reg01_21, "reg01_21")
        Me.reg01_21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_21.Name = "reg01_21"
        Me.reg01_21.UseVisualStyleBackColor = True
        '
        'reg01_20
        '
        resources.ApplyResources(Me.reg01_20, "reg01_20")
        Me.reg01_20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_20.Name = "reg01_20"
        Me.reg01_20.UseVisualStyleBackColor = True
        '
        'reg01_19
        '
        resources.ApplyResources(Me.reg01_19, "reg01_19")
        Me.reg01_19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_19.Name = "reg01_19"
        Me.reg01_19.UseVisualStyleBackColor = True
        '
        'reg01_18
        '
        resources.ApplyResources(Me.reg01_18, "reg01_18")
        Me.reg01_18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_18.Name = "reg01_18"
        Me.reg01_18.UseVisualStyleBackColor = True
        '
        'reg01_17
        '
        resources.ApplyResources(Me.reg01_17, "reg01_17")
        Me.reg01_17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_17.Name = "reg01_17"
        Me.reg01_17.UseVisualStyleBackColor = True
        '
        'reg01_16
        '
        resources.ApplyResources(Me.reg01_16, "reg01_16")
        Me.reg01_16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_16.Name = "reg01_16"
        Me.reg01_16.UseVisualStyleBackColor = True
        '
        'reg01_15
        '
        resources.ApplyResources(Me.reg01_15, "reg01_15")
        Me.reg01_15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_15.Name = "reg01_15"
        Me.reg01_15.UseVisualStyleBackColor = True
        '
        'reg01_14
        '
        resources.ApplyResources(Me.reg01_14, "reg01_14")
        Me.reg01_14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_14.Name = "reg01_14"
        Me.reg01_14.UseVisualStyleBackColor = True
        '
        'reg01_13
        '
        resources.ApplyResources(Me.reg01_13, "reg01_13")
        Me.reg01_13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_13.Name = "reg01_13"
        Me.reg01_13.UseVisualStyleBackColor = True
        '
        'reg01_12
        '
        resources.ApplyResources(Me.reg01_12, "reg01_12")
        Me.reg01_12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_12.Name = "reg01_12"
        Me.reg01_12.UseVisualStyleBackColor = True
        '
        'reg01_11
        '
        resources.ApplyResources(Me.reg01_11, "reg01_11")
        Me.reg01_11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_11.Name = "reg01_11"
        Me.reg01_11.UseVisualStyleBackColor = True
        '
        'reg01_10
        '
        resources.ApplyResources(Me.reg01_10, "reg01_10")
        Me.reg01_10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg01_10.Name = "reg01_10"
        Me.reg01_10.UseVisualStyleBackColor = True
        '
        'reg01_9
        '
        resources.ApplyResources(Me.reg01_9, "reg01_9")
        Me.reg01_9.Name = "reg01_9"
        Me.reg01_9.UseVisualStyleBackColor = True
        '
        'reg01_8
        '
        resources.ApplyResources(Me.reg01_8, "reg01_8")
        Me.reg01_8.Name = "reg01_8"
        Me.reg01_8.UseVisualStyleBackColor = True
        '
        'reg01_0
        '
        resources.ApplyResources(Me.reg01_0, "reg01_0")
        Me.reg01_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_0.Name = "reg01_0"
        Me.reg01_0.UseVisualStyleBackColor = True
        '
        'reg01_1
        '
        resources.ApplyResources(Me.reg01_1, "reg01_1")
        Me.reg01_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_1.Name = "reg01_1"
        Me.reg01_1.UseVisualStyleBackColor = True
        '
        'reg01_7
        '
        resources.ApplyResources(Me.reg01_7, "reg01_7")
        Me.reg01_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_7.Name = "reg01_7"
        Me.reg01_7.UseVisualStyleBackColor = True
        '
        'reg01_6
        '
        resources.ApplyResources(Me.reg01_6, "reg01_6")
        Me.reg01_6.Name = "reg01_6"
        Me.reg01_6.UseVisualStyleBackColor = True
        '
        'reg01_5
        '
        resources.ApplyResources(Me.reg01_5, "reg01_5")
        Me.reg01_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_5.Name = "reg01_5"
        Me.reg01_5.UseVisualStyleBackColor = True
        '
        'reg01_4
        '
        resources.ApplyResources(Me.reg01_4, "reg01_4")
        Me.reg01_4.Name = "reg01_4"
        Me.reg01_4.UseVisualStyleBackColor = True
        '
        'reg01_3
        '
        resources.ApplyResources(Me.reg01_3, "reg01_3")
        Me.reg01_3.Name = "reg01_3"
        Me.reg01_3.UseVisualStyleBackColor = True
        '
        'reg01_2
        '
        resources.ApplyResources(Me.reg01_2, "reg01_2")
        Me.reg01_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.UseVisualStyleBackColor = True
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
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'cmdVcoSpiGui
        '
        resources.ApplyResources(Me.cmdVcoSpiGui, "cmdVcoSpiGui")
        Me.cmdVcoSpiGui.Name = "cmdVcoSpiGui"
        Me.cmdVcoSpiGui.UseVisualStyleBackColor = True
        '
        'reg05_2_to_0
        '
        resources.ApplyResources(Me.reg05_2_to_0, "reg05_2_to_0")
        Me.reg05_2_to_0.Name = "reg05_2_to_0"
        '
        'reg05_6_to_3
        '
        resources.ApplyResources(Me.reg05_6_to_3, "reg05_6_to_3")
        Me.reg05_6_to_3.Name = "reg05_6_to_3"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'reg05_15_to_7
        '
        resources.ApplyResources(Me.reg05_15_to_7, "reg05_15_to_7")
        Me.reg05_15_to_7.Name = "reg05_15_to_7"
        '
        'cmd_reg_05_write
        '
        resources.ApplyResources(Me.cmd_reg_05_write, "cmd_reg_05_write")
        Me.cmd_reg_05_write.Name = "cmd_reg_05_write"
        Me.cmd_reg_05_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_05_read
        '
        resources.ApplyResources(Me.cmd_reg_05_read, "cmd_reg_05_read")
        Me.cmd_reg_05_read.Name = "cmd_reg_05_read"
        Me.cmd_reg_05_read.UseVisualStyleBackColor = True
        '
        'reg08_0
        '
        resources.ApplyResources(Me.reg08_0, "reg08_0")
        Me.reg08_0.Name = "reg08_0"
        Me.reg08_0.UseVisualStyleBackColor = True
        '
        'reg08_1
        '
        resources.ApplyResources(Me.reg08_1, "reg08_1")
        Me.reg08_1.Name = "reg08_1"
        Me.reg08_1.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_read
        '
        resources.ApplyResources(Me.cmd_reg_08_read, "cmd_reg_08_read")
        Me.cmd_reg_08_read.Name = "cmd_reg_08_read"
        Me.cmd_reg_08_read.UseVisualStyleBackColor = True
        '
        'cmd_reg_08_write
        '
        resources.ApplyResources(Me.cmd_reg_08_write, "cmd_reg_08_write")
        Me.cmd_reg_08_write.Name = "cmd_reg_08_write"
        Me.cmd_reg_08_write.UseVisualStyleBackColor = True
        '
        'reg08_2
        '
        resources.ApplyResources(Me.reg08_2, "reg08_2")
        Me.reg08_2.Name = "reg08_2"
        Me.reg08_2.UseVisualStyleBackColor = True
        '
        'reg08_3
        '
        resources.ApplyResources(Me.reg08_3, "reg08_3")
        Me.reg08_3.Name = "reg08_3"
        Me.reg08_3.UseVisualStyleBackColor = True
        '
        'reg08_4
        '
        resources.ApplyResources(Me.reg08_4, "reg08_4")
        Me.reg08_4.Name = "reg08_4"
        Me.reg08_4.UseVisualStyleBackColor = True
        '
        'reg08_5
        '
        resources.ApplyResources(Me.reg08_5, "reg08_5")
        Me.reg08_5.Name = "reg08_5"
        Me.reg08_5.UseVisualStyleBackColor = True
        '
        'reg08_6
        '
        resources.ApplyResources(Me.reg08_6, "reg08_6")
        Me.reg08_6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg08_6.Name = "reg08_6"
        Me.reg08_6.UseVisualStyleBackColor = True
        '
        'reg08_7
        '
        resources.ApplyResources(Me.reg08_7, "reg08_7")
        Me.reg08_7.Name = "reg08_7"
        Me.reg08_7.UseVisualStyleBackColor = True
        '
        'reg08_8
        '
        resources.ApplyResources(Me.reg08_8, "reg08_8")
        Me.reg08_8.Name = "reg08_8"
        Me.reg08_8.UseVisualStyleBackColor = True
        '
        'reg08_9
        '
        resources.ApplyResources(Me.reg08_9, "reg08_9")
        Me.reg08_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg08_9.Name = "reg08_9"
        Me.reg08_9.UseVisualStyleBackColor = True
        '
        'reg08_10
        '
        resources.ApplyResources(Me.reg08_10, "reg08_10")
        Me.reg08_10.Name = "reg08_10"
        Me.reg08_10.UseVisualStyleBackColor = True
        '
        'reg08_11
        '
        resources.ApplyResources(Me.reg08_11, "reg08_11")
        Me.reg08_11.Name = "reg08_11"
        Me.reg08_11.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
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
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'reg08_21
        '
        resources.ApplyResources(Me.reg08_21, "reg08_21")
        Me.reg08_21.Name = "reg08_21"
        Me.reg08_21.UseVisualStyleBackColor = True
        '
        'reg08_20
        '
        resources.ApplyResources(Me.reg08_20, "reg08_20")
        Me.reg08_20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg08_20.Name = "reg08_20"
        Me.reg08_20.UseVisualStyleBackColor = True
        '
        'reg08_18
        '
        resources.ApplyResources(Me.reg08_18, "reg08_18")
        Me.reg08_18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.reg08_18.Name = "reg08_18"
        Me.reg08_18.UseVisualStyleBackColor = True
        '
        'reg08_19
        '
        resources.ApplyResources(Me.reg08_19, "reg08_19")
        Me.reg08_19.Name = "reg08_19"
        Me.reg08_19.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'reg08_17_to_15
        '
        Me.reg08_17_to_15.FormattingEnabled = True
        Me.reg08_17_to_15.Items.AddRange(New Object() {resources.GetString("reg08_17_to_15.Items"), resources.GetString("reg08_17_to_15.Items1"), resources.GetString("reg08_17_to_15.Items2"), resources.GetString("reg08_17_to_15.Items3"), resources.GetString("reg08_17_to_15.Items4"), resources.GetString("reg08_17_to_15.Items5"), resources.GetString("reg08_17_to_15.Items6"), resources.GetString("reg08_17_to_15.Items7")})
        resources.ApplyResources(Me.reg08_17_to_15, "reg08_17_to_15")
        Me.reg08_17_to_15.Name = "reg08_17_to_15"
        '
        'reg08_14_to_12
        '
        Me.reg08_14_to_12.FormattingEnabled = True
        Me.reg08_14_to_12.Items.AddRange(New Object() {resources.GetString("reg08_14_to_12.Items"), resources.GetString("reg08_14_to_12.Items1"), resources.GetString("reg08_14_to_12.Items2"), resources.GetString("reg08_14_to_12.Items3"), resources.GetString("reg08_14_to_12.Items4"), resources.GetString("reg08_14_to_12.Items5"), resources.GetString("reg08_14_to_12.Items6"), resources.GetString("reg08_14_to_12.Items7")})
        resources.ApplyResources(Me.reg08_14_to_12, "reg08_14_to_12")
        Me.reg08_14_to_12.Name = "reg08_14_to_12"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Button_Clear_Reg_History
        '
        resources.ApplyResources(Me.Button_Clear_Reg_History, "Button_Clear_Reg_History")
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.reg12_13_to_0)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_read)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'reg12_13_to_0
        '
        resources.ApplyResources(Me.reg12_13_to_0, "reg12_13_to_0")
        Me.reg12_13_to_0.Name = "reg12_13_to_0"
        '
        'cmd_reg_12_write
        '
        resources.ApplyResources(Me.cmd_reg_12_write, "cmd_reg_12_write")
        Me.cmd_reg_12_write.Name = "cmd_reg_12_write"
        Me.cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_12_read
        '
        resources.ApplyResources(Me.cmd_reg_12_read, "cmd_reg_12_read")
        Me.cmd_reg_12_read.Name = "cmd_reg_12_read"
        Me.cmd_reg_12_read.UseVisualStyleBackColor = True
        '
        'DetailedSettings87797
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button_Clear_Reg_History)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.cmd_open_Main)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_read_all)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.group_reg09)
        Me.Controls.Add(Me.group_reg01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "DetailedSettings87797"
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.group_reg09.ResumeLayout(False)
        Me.group_reg09.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.group_reg01.ResumeLayout(False)
        Me.group_reg01.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
