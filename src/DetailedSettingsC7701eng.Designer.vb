Partial Public Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailedSettingsC7701eng))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.reg12_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.cmd_reg_12_read = New System.Windows.Forms.Button()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmd_open_Main = New System.Windows.Forms.Button()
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
        Me.reg10_17 = New System.Windows.Forms.CheckBox()
        Me.reg10_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.reg10_16 = New System.Windows.Forms.CheckBox()
        Me.reg10_15 = New System.Windows.Forms.CheckBox()
        Me.reg10_12 = New System.Windows.Forms.CheckBox()
        Me.reg10_11 = New System.Windows.Forms.CheckBox()
        Me.reg10_14_to_13 = New System.Windows.Forms.ComboBox()
        Me.reg10_7_to_6 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.reg10_5_to_3 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.reg10_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_10_write = New System.Windows.Forms.Button()
        Me.cmd_reg_10_read = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.reg08_23 = New System.Windows.Forms.CheckBox()
        Me.reg08_22 = New System.Windows.Forms.CheckBox()
        Me.reg08_21 = New System.Windows.Forms.CheckBox()
        Me.reg08_20 = New System.Windows.Forms.CheckBox()
        Me.reg08_18 = New System.Windows.Forms.CheckBox()
        Me.reg08_19 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.reg08_17_to_15 = New System.Windows.Forms.ComboBox()
        Me.reg08_14_to_12 = New System.Windows.Forms.ComboBox()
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.reg07_10 = New System.Windows.Forms.CheckBox()
        Me.reg07_21 = New System.Windows.Forms.CheckBox()
        Me.reg07_20 = New System.Windows.Forms.CheckBox()
        Me.reg07_19 = New System.Windows.Forms.CheckBox()
        Me.label300 = New System.Windows.Forms.Label()
        Me.reg07_18_to_16 = New System.Windows.Forms.ComboBox()
        Me.label299 = New System.Windows.Forms.Label()
        Me.reg07_13_to_12 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.reg07_7_to_5 = New System.Windows.Forms.ComboBox()
        Me.reg07_11 = New System.Windows.Forms.CheckBox()
        Me.reg07_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_07_write = New System.Windows.Forms.Button()
        Me.reg07_15 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cmd_reg_07_read = New System.Windows.Forms.Button()
        Me.reg07_14 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.reg07_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.reg00_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_00_write = New System.Windows.Forms.Button()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_02_write = New System.Windows.Forms.Button()
        Me.cmd_reg_02_read = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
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
        Me.reg06_5 = New System.Windows.Forms.CheckBox()
        Me.reg06_4 = New System.Windows.Forms.CheckBox()
        Me.reg06_22 = New System.Windows.Forms.CheckBox()
        Me.reg06_21 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.reg06_20_to_19 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.reg06_17_to_16 = New System.Windows.Forms.ComboBox()
        Me.reg06_18 = New System.Windows.Forms.CheckBox()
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
        Me.reg01_8 = New System.Windows.Forms.CheckBox()
        Me.reg01_0 = New System.Windows.Forms.CheckBox()
        Me.reg01_1 = New System.Windows.Forms.CheckBox()
        Me.reg01_7 = New System.Windows.Forms.CheckBox()
        Me.reg01_6 = New System.Windows.Forms.CheckBox()
        Me.reg01_5 = New System.Windows.Forms.CheckBox()
        Me.reg01_4 = New System.Windows.Forms.CheckBox()
        Me.reg01_3 = New System.Windows.Forms.CheckBox()
        Me.reg01_2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.reg20_13_to_12 = New System.Windows.Forms.ComboBox()
        Me.reg20_11_to_10 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.reg20_8_to_7 = New System.Windows.Forms.ComboBox()
        Me.reg20_9 = New System.Windows.Forms.CheckBox()
        Me.reg20_4 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.reg20_3_to_1 = New System.Windows.Forms.TextBox()
        Me.reg20_0 = New System.Windows.Forms.CheckBox()
        Me.reg20_6 = New System.Windows.Forms.CheckBox()
        Me.reg20_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_20_write = New System.Windows.Forms.Button()
        Me.cmd_reg_20_read = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.reg21_16 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.reg21_19_to_17 = New System.Windows.Forms.ComboBox()
        Me.reg21_13_to_12 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.reg21_15_to_14 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.reg21_11_to_10 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.reg21_8_to_6 = New System.Windows.Forms.ComboBox()
        Me.reg21_9 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.reg21_5_to_1 = New System.Windows.Forms.TextBox()
        Me.reg21_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_21_write = New System.Windows.Forms.Button()
        Me.cmd_reg_21_read = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.reg22_10 = New System.Windows.Forms.ComboBox()
        Me.reg22_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.reg22_7_to_6 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.reg22_5_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_22_write = New System.Windows.Forms.Button()
        Me.cmd_reg_22_read = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.reg24_19 = New System.Windows.Forms.CheckBox()
        Me.reg24_20 = New System.Windows.Forms.CheckBox()
        Me.reg24_17 = New System.Windows.Forms.CheckBox()
        Me.reg24_18 = New System.Windows.Forms.CheckBox()
        Me.reg24_15 = New System.Windows.Forms.CheckBox()
        Me.reg24_16 = New System.Windows.Forms.CheckBox()
        Me.reg24_11 = New System.Windows.Forms.CheckBox()
        Me.reg24_12 = New System.Windows.Forms.CheckBox()
        Me.reg24_13 = New System.Windows.Forms.CheckBox()
        Me.reg24_14 = New System.Windows.Forms.CheckBox()
        Me.reg24_9 = New System.Windows.Forms.CheckBox()
        Me.reg24_10 = New System.Windows.Forms.CheckBox()
        Me.reg24_7 = New System.Windows.Forms.CheckBox()
        Me.reg24_8 = New System.Windows.Forms.CheckBox()
        Me.reg24_5 = New System.Windows.Forms.CheckBox()
        Me.reg24_6 = New System.Windows.Forms.CheckBox()
        Me.reg24_3 = New System.Windows.Forms.CheckBox()
        Me.reg24_4 = New System.Windows.Forms.CheckBox()
        Me.reg24_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmd_reg_24_write = New System.Windows.Forms.Button()
        Me.cmd_reg_24_read = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.reg25_20 = New System.Windows.Forms.CheckBox()
        Me.reg25_21 = New System.Windows.Forms.CheckBox()
        Me.reg25_22 = New System.Windows.Forms.CheckBox()
        Me.reg25_23 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.reg25_16 = New System.Windows.Forms.CheckBox()
        Me.reg25_17 = New System.Windows.Forms.CheckBox()
        Me.reg25_18 = New System.Windows.Forms.CheckBox()
        Me.reg25_19 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.reg25_8 = New System.Windows.Forms.CheckBox()
        Me.reg25_9 = New System.Windows.Forms.CheckBox()
        Me.reg25_10 = New System.Windows.Forms.CheckBox()
        Me.reg25_11 = New System.Windows.Forms.CheckBox()
        Me.reg25_12 = New System.Windows.Forms.CheckBox()
        Me.reg25_13 = New System.Windows.Forms.CheckBox()
        Me.reg25_14 = New System.Windows.Forms.CheckBox()
        Me.reg25_15 = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.reg25_0 = New System.Windows.Forms.CheckBox()
        Me.reg25_1 = New System.Windows.Forms.CheckBox()
        Me.reg25_2 = New System.Windows.Forms.CheckBox()
        Me.reg25_3 = New System.Windows.Forms.CheckBox()
        Me.reg25_4 = New System.Windows.Forms.CheckBox()
        Me.reg25_5 = New System.Windows.Forms.CheckBox()
        Me.reg25_6 = New System.Windows.Forms.CheckBox()
        Me.reg25_7 = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.reg25_3_to_2 = New System.Windows.Forms.Label()
        Me.cmd_reg_25_write = New System.Windows.Forms.Button()
        Me.cmd_reg_25_read = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.reg26_23_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_26_write = New System.Windows.Forms.Button()
        Me.cmd_reg_26_read = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.reg18_1 = New System.Windows.Forms.CheckBox()
        Me.reg18_0 = New System.Windows.Forms.CheckBox()
        Me.reg19_16 = New System.Windows.Forms.CheckBox()
        Me.reg19_15_to_0 = New System.Windows.Forms.TextBox()
        Me.lblreg19_0xxx = New System.Windows.Forms.Label()
        Me.reg17_19 = New System.Windows.Forms.CheckBox()
        Me.reg17_18_to_0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.reg16_8 = New System.Windows.Forms.CheckBox()
        Me.reg16_7_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_16_read = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.reg23_0 = New System.Windows.Forms.CheckBox()
        Me.reg23_1 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_23_read = New System.Windows.Forms.Button()
        Me.cmd_reg_23_write = New System.Windows.Forms.Button()
        Me.reg23_2 = New System.Windows.Forms.CheckBox()
        Me.reg23_3 = New System.Windows.Forms.CheckBox()
        Me.reg23_4 = New System.Windows.Forms.CheckBox()
        Me.reg23_5 = New System.Windows.Forms.CheckBox()
        Me.reg23_7 = New System.Windows.Forms.CheckBox()
        Me.reg23_8 = New System.Windows.Forms.CheckBox()
        Me.reg23_9 = New System.Windows.Forms.CheckBox()
        Me.reg23_10 = New System.Windows.Forms.CheckBox()
        Me.reg23_11 = New System.Windows.Forms.CheckBox()
        Me.reg23_6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.group_reg09.SuspendLayout()
        Me.group_reg01.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.reg12_13_to_0)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_read)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 638)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(285, 55)
        Me.GroupBox3.TabIndex = 241
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Register 0Ch: Channels/Ref"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(108, 30)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 17)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "dec"
        '
        'reg12_13_to_0
        '
        Me.reg12_13_to_0.Location = New System.Drawing.Point(8, 26)
        Me.reg12_13_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg12_13_to_0.Name = "reg12_13_to_0"
        Me.reg12_13_to_0.Size = New System.Drawing.Size(96, 22)
        Me.reg12_13_to_0.TabIndex = 74
        '
        'cmd_reg_12_write
        '
        Me.cmd_reg_12_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_12_write.Location = New System.Drawing.Point(212, 22)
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
        Me.cmd_reg_12_read.Location = New System.Drawing.Point(148, 22)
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
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(8, 754)
        Me.Button_Clear_Reg_History.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(283, 39)
        Me.Button_Clear_Reg_History.TabIndex = 240
        Me.Button_Clear_Reg_History.Text = "Clear Register History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(575, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 239
        Me.PictureBox1.TabStop = False
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_open_Main.Location = New System.Drawing.Point(8, 800)
        Me.cmd_open_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(283, 39)
        Me.cmd_open_Main.TabIndex = 238
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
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
        Me.GroupBox14.Location = New System.Drawing.Point(877, 244)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(292, 124)
        Me.GroupBox14.TabIndex = 236
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Register 0FH: GPO/LDO/SDO Select"
        '
        'reg15_9
        '
        Me.reg15_9.AutoSize = True
        Me.reg15_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg15_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg15_9.Location = New System.Drawing.Point(147, 98)
        Me.reg15_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg15_9.Name = "reg15_9"
        Me.reg15_9.Size = New System.Drawing.Size(133, 21)
        Me.reg15_9.TabIndex = 217
        Me.reg15_9.Text = "9: Disable NFET"
        Me.reg15_9.UseVisualStyleBackColor = True
        '
        'reg15_8
        '
        Me.reg15_8.AutoSize = True
        Me.reg15_8.ForeColor = System.Drawing.SystemColors.ControlDark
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
        Me.cmd_reg_15_write.Location = New System.Drawing.Point(227, 53)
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
        Me.cmd_reg_15_read.Location = New System.Drawing.Point(227, 22)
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
        Me.reg15_4_to_0.Size = New System.Drawing.Size(120, 24)
        Me.reg15_4_to_0.TabIndex = 202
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
        Me.GroupBox1.Location = New System.Drawing.Point(875, 6)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(295, 234)
        Me.GroupBox1.TabIndex = 225
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Register 0Bh: PFD/CP Control"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(120, 207)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 13)
        Me.Label7.TabIndex = 224
        Me.Label7.Text = "Divider Pulse Width [21:20]"
        '
        'reg11_21_to_20
        '
        Me.reg11_21_to_20.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_21_to_20.FormattingEnabled = True
        Me.reg11_21_to_20.Items.AddRange(New Object() {"00: Short (Default)", "01: Med", "10: Long", "11: Longest"})
        Me.reg11_21_to_20.Location = New System.Drawing.Point(5, 203)
        Me.reg11_21_to_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_21_to_20.Name = "reg11_21_to_20"
        Me.reg11_21_to_20.Size = New System.Drawing.Size(108, 24)
        Me.reg11_21_to_20.TabIndex = 223
        '
        'cmd_reg_11_write
        '
        Me.cmd_reg_11_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_11_write.Location = New System.Drawing.Point(219, 21)
        Me.cmd_reg_11_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_11_write.Name = "cmd_reg_11_write"
        Me.cmd_reg_11_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_11_write.TabIndex = 52
        Me.cmd_reg_11_write.Text = "Write"
        Me.cmd_reg_11_write.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(123, 178)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(117, 13)
        Me.Label34.TabIndex = 222
        Me.Label34.Text = "Mcnt Clk Gating [18:17]"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(124, 151)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 13)
        Me.Label33.TabIndex = 221
        Me.Label33.Text = "CP OpAmp Bias [16:15]"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(123, 124)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 13)
        Me.Label32.TabIndex = 220
        Me.Label32.Text = "PS Bias [14:12]"
        '
        'reg11_18_to_17
        '
        Me.reg11_18_to_17.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_18_to_17.FormattingEnabled = True
        Me.reg11_18_to_17.Items.AddRange(New Object() {"0: Mcounter off (N<31)", "1: N <128", "2: N <1023", "3: all clocks on"})
        Me.reg11_18_to_17.Location = New System.Drawing.Point(5, 175)
        Me.reg11_18_to_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_18_to_17.Name = "reg11_18_to_17"
        Me.reg11_18_to_17.Size = New System.Drawing.Size(108, 24)
        Me.reg11_18_to_17.TabIndex = 219
        '
        'reg11_16_to_15
        '
        Me.reg11_16_to_15.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_16_to_15.FormattingEnabled = True
        Me.reg11_16_to_15.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.reg11_16_to_15.Location = New System.Drawing.Point(5, 148)
        Me.reg11_16_to_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_16_to_15.Name = "reg11_16_to_15"
        Me.reg11_16_to_15.Size = New System.Drawing.Size(108, 24)
        Me.reg11_16_to_15.TabIndex = 218
        '
        'reg11_14_to_12
        '
        Me.reg11_14_to_12.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_14_to_12.FormattingEnabled = True
        Me.reg11_14_to_12.ItemHeight = 16
        Me.reg11_14_to_12.Items.AddRange(New Object() {"000: Nominal", "001: +20% RF buffer", "010: +25% ResyncLatch ", "011: ", "100: +50% 2/3s, rstLog, buffer", "101:", "110:", "111:"})
        Me.reg11_14_to_12.Location = New System.Drawing.Point(5, 121)
        Me.reg11_14_to_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_14_to_12.Name = "reg11_14_to_12"
        Me.reg11_14_to_12.Size = New System.Drawing.Size(108, 24)
        Me.reg11_14_to_12.TabIndex = 217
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
        Me.reg11_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg11_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg11_3.Location = New System.Drawing.Point(8, 39)
        Me.reg11_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_3.Name = "reg11_3"
        Me.reg11_3.Size = New System.Drawing.Size(122, 21)
        Me.reg11_3.TabIndex = 53
        Me.reg11_3.Text = "3: Short Inputs"
        Me.reg11_3.UseVisualStyleBackColor = True
        '
        'cmd_reg_11_read
        '
        Me.cmd_reg_11_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_11_read.Location = New System.Drawing.Point(156, 20)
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
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(85, 23)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Delay [2:0]"
        '
        'reg11_2_to_0
        '
        Me.reg11_2_to_0.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg11_2_to_0.FormattingEnabled = True
        Me.reg11_2_to_0.Items.AddRange(New Object() {"0: ~1ns", "1: ~1.7ns", "2: ~2.4ns", "3: ~3ns ", "4: unused", "5: unused", "6: unused", "7: unused"})
        Me.reg11_2_to_0.Location = New System.Drawing.Point(5, 15)
        Me.reg11_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg11_2_to_0.Name = "reg11_2_to_0"
        Me.reg11_2_to_0.Size = New System.Drawing.Size(77, 24)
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
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Controls.Add(Me.reg10_17)
        Me.GroupBox12.Controls.Add(Me.reg10_9_to_8)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.reg10_16)
        Me.GroupBox12.Controls.Add(Me.reg10_15)
        Me.GroupBox12.Controls.Add(Me.reg10_12)
        Me.GroupBox12.Controls.Add(Me.reg10_11)
        Me.GroupBox12.Controls.Add(Me.reg10_14_to_13)
        Me.GroupBox12.Controls.Add(Me.reg10_7_to_6)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.reg10_5_to_3)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.reg10_2_to_0)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_write)
        Me.GroupBox12.Controls.Add(Me.cmd_reg_10_read)
        Me.GroupBox12.Location = New System.Drawing.Point(584, 567)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(289, 270)
        Me.GroupBox12.TabIndex = 234
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Register 0AH: VTUNE Config"
        '
        'reg10_17
        '
        Me.reg10_17.AutoSize = True
        Me.reg10_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_17.Location = New System.Drawing.Point(8, 247)
        Me.reg10_17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_17.Name = "reg10_17"
        Me.reg10_17.Size = New System.Drawing.Size(221, 21)
        Me.reg10_17.TabIndex = 215
        Me.reg10_17.Text = "17: LD Autocal when unlocked"
        Me.reg10_17.UseVisualStyleBackColor = True
        '
        'reg10_9_to_8
        '
        Me.reg10_9_to_8.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg10_9_to_8.FormattingEnabled = True
        Me.reg10_9_to_8.Items.AddRange(New Object() {"0: 8", "1: 7", "2: 6", "3: 5"})
        Me.reg10_9_to_8.Location = New System.Drawing.Point(8, 94)
        Me.reg10_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_9_to_8.Name = "reg10_9_to_8"
        Me.reg10_9_to_8.Size = New System.Drawing.Size(120, 24)
        Me.reg10_9_to_8.TabIndex = 214
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(133, 108)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(105, 13)
        Me.Label31.TabIndex = 213
        Me.Label31.Text = "VTUN # Sar Bits [9:8]"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(104, 176)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(148, 17)
        Me.Label30.TabIndex = 208
        Me.Label30.Text = "Aux Clk DivRat [14:13]"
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(132, 80)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 13)
        Me.Label13.TabIndex = 206
        Me.Label13.Text = "Wait State Setup [7:6]"
        '
        'reg10_16
        '
        Me.reg10_16.AutoSize = True
        Me.reg10_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg10_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_16.Location = New System.Drawing.Point(8, 224)
        Me.reg10_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_16.Name = "reg10_16"
        Me.reg10_16.Size = New System.Drawing.Size(196, 21)
        Me.reg10_16.TabIndex = 205
        Me.reg10_16.Text = "16: Force Rdivider Bypass"
        Me.reg10_16.UseVisualStyleBackColor = True
        '
        'reg10_15
        '
        Me.reg10_15.AutoSize = True
        Me.reg10_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_15.Location = New System.Drawing.Point(8, 203)
        Me.reg10_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg10_12.Location = New System.Drawing.Point(8, 146)
        Me.reg10_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_12.Name = "reg10_12"
        Me.reg10_12.Size = New System.Drawing.Size(90, 21)
        Me.reg10_12.TabIndex = 203
        Me.reg10_12.Text = "12: spare"
        Me.reg10_12.UseVisualStyleBackColor = True
        '
        'reg10_11
        '
        Me.reg10_11.AutoSize = True
        Me.reg10_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg10_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg10_11.Location = New System.Drawing.Point(8, 126)
        Me.reg10_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.reg10_14_to_13.Location = New System.Drawing.Point(8, 170)
        Me.reg10_14_to_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_14_to_13.Name = "reg10_14_to_13"
        Me.reg10_14_to_13.Size = New System.Drawing.Size(95, 24)
        Me.reg10_14_to_13.TabIndex = 200
        '
        'reg10_7_to_6
        '
        Me.reg10_7_to_6.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg10_7_to_6.FormattingEnabled = True
        Me.reg10_7_to_6.Items.AddRange(New Object() {"0: only @ start (128 fsm clks)", "1: between 1-2 also", "2: between 1-2-3", "3: between 1-2-3-4", ""})
        Me.reg10_7_to_6.Location = New System.Drawing.Point(8, 65)
        Me.reg10_7_to_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_7_to_6.Name = "reg10_7_to_6"
        Me.reg10_7_to_6.Size = New System.Drawing.Size(120, 24)
        Me.reg10_7_to_6.TabIndex = 198
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(132, 57)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.reg10_5_to_3.Location = New System.Drawing.Point(8, 39)
        Me.reg10_5_to_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_5_to_3.Name = "reg10_5_to_3"
        Me.reg10_5_to_3.Size = New System.Drawing.Size(120, 24)
        Me.reg10_5_to_3.TabIndex = 196
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(132, 30)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.reg10_2_to_0.Location = New System.Drawing.Point(8, 15)
        Me.reg10_2_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg10_2_to_0.Name = "reg10_2_to_0"
        Me.reg10_2_to_0.Size = New System.Drawing.Size(120, 24)
        Me.reg10_2_to_0.TabIndex = 194
        '
        'cmd_reg_10_write
        '
        Me.cmd_reg_10_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_10_write.Location = New System.Drawing.Point(223, 49)
        Me.cmd_reg_10_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_10_write.Name = "cmd_reg_10_write"
        Me.cmd_reg_10_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_10_write.TabIndex = 69
        Me.cmd_reg_10_write.Text = "Write"
        Me.cmd_reg_10_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_10_read
        '
        Me.cmd_reg_10_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_10_read.Location = New System.Drawing.Point(223, 15)
        Me.cmd_reg_10_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_10_read.Name = "cmd_reg_10_read"
        Me.cmd_reg_10_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_10_read.TabIndex = 68
        Me.cmd_reg_10_read.Text = "Read"
        Me.cmd_reg_10_read.UseVisualStyleBackColor = True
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
