Partial Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TabControlAllReg = New System.Windows.Forms.TabControl()
        Me.TabPageReg1 = New System.Windows.Forms.TabPage()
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
        Me.reg01_8 = New System.Windows.Forms.CheckBox()
        Me.reg01_0 = New System.Windows.Forms.CheckBox()
        Me.reg01_1 = New System.Windows.Forms.CheckBox()
        Me.reg01_7 = New System.Windows.Forms.CheckBox()
        Me.reg01_6 = New System.Windows.Forms.CheckBox()
        Me.reg01_5 = New System.Windows.Forms.CheckBox()
        Me.reg01_4 = New System.Windows.Forms.CheckBox()
        Me.reg01_3 = New System.Windows.Forms.CheckBox()
        Me.reg01_2 = New System.Windows.Forms.CheckBox()
        Me.TabPageReg2 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_02_write = New System.Windows.Forms.Button()
        Me.cmd_reg_02_read = New System.Windows.Forms.Button()
        Me.TabPageReg3 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.reg03_18_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_03_write = New System.Windows.Forms.Button()
        Me.cmd_reg_03_read = New System.Windows.Forms.Button()
        Me.TabPageReg4 = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg6 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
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
        Me.TabPageReg7 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.reg07_10 = New System.Windows.Forms.CheckBox()
        Me.reg07_21 = New System.Windows.Forms.CheckBox()
        Me.reg07_20 = New System.Windows.Forms.CheckBox()
        Me.reg07_19 = New System.Windows.Forms.CheckBox()
        Me.label299 = New System.Windows.Forms.Label()
        Me.reg07_13_to_12 = New System.Windows.Forms.ComboBox()
        Me.reg07_11 = New System.Windows.Forms.CheckBox()
        Me.reg07_2_to_0 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_07_write = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cmd_reg_07_read = New System.Windows.Forms.Button()
        Me.reg07_14 = New System.Windows.Forms.CheckBox()
        Me.reg07_15 = New System.Windows.Forms.CheckBox()
        Me.TabPageReg8 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.reg08_23 = New System.Windows.Forms.CheckBox()
        Me.reg08_22 = New System.Windows.Forms.CheckBox()
        Me.reg08_21 = New System.Windows.Forms.CheckBox()
        Me.reg08_20 = New System.Windows.Forms.CheckBox()
        Me.reg08_18 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.reg08_17_to_15 = New System.Windows.Forms.ComboBox()
        Me.reg08_14_to_12 = New System.Windows.Forms.ComboBox()
        Me.reg08_19 = New System.Windows.Forms.CheckBox()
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
        Me.TabPageReg9 = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg0Ah = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.reg10_17_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_10_write = New System.Windows.Forms.Button()
        Me.cmd_reg_10_read = New System.Windows.Forms.Button()
        Me.TabPageReg0Bh = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg0Ch = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.reg12_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.cmd_reg_12_read = New System.Windows.Forms.Button()
        Me.TabPageReg0Fh = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.reg15_7 = New System.Windows.Forms.CheckBox()
        Me.reg15_6 = New System.Windows.Forms.CheckBox()
        Me.reg15_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_15_write = New System.Windows.Forms.Button()
        Me.cmd_reg_15_read = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.reg15_4_to_0 = New System.Windows.Forms.ComboBox()
        Me.TabPageReg10h_13h = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.reg18_1 = New System.Windows.Forms.CheckBox()
        Me.reg18_0 = New System.Windows.Forms.CheckBox()
        Me.reg19_16 = New System.Windows.Forms.CheckBox()
        Me.reg19_15_to_0 = New System.Windows.Forms.TextBox()
        Me.lblreg19_0xxx = New System.Windows.Forms.Label()
        Me.cmd_reg_16_read = New System.Windows.Forms.Button()
        Me.TabPageReg14h = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.reg20_3 = New System.Windows.Forms.CheckBox()
        Me.reg20_2 = New System.Windows.Forms.CheckBox()
        Me.reg20_1 = New System.Windows.Forms.CheckBox()
        Me.Label_reg20_10_7 = New System.Windows.Forms.Label()
        Me.reg20_10_to_7 = New System.Windows.Forms.TextBox()
        Me.reg20_4 = New System.Windows.Forms.CheckBox()
        Me.reg20_0 = New System.Windows.Forms.CheckBox()
        Me.reg20_6 = New System.Windows.Forms.CheckBox()
        Me.reg20_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_20_write = New System.Windows.Forms.Button()
        Me.cmd_reg_20_read = New System.Windows.Forms.Button()
        Me.TabPageReg16h = New System.Windows.Forms.TabPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.reg22_10 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.reg22_5_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_22_write = New System.Windows.Forms.Button()
        Me.cmd_reg_22_read = New System.Windows.Forms.Button()
        Me.TabPageReg17h = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.reg23_18 = New System.Windows.Forms.CheckBox()
        Me.reg23_16 = New System.Windows.Forms.CheckBox()
        Me.reg23_9 = New System.Windows.Forms.CheckBox()
        Me.reg23_8 = New System.Windows.Forms.CheckBox()
        Me.reg23_4 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_23_write = New System.Windows.Forms.Button()
        Me.cmd_reg_23_read = New System.Windows.Forms.Button()
        Me.reg23_1 = New System.Windows.Forms.CheckBox()
        Me.reg23_0 = New System.Windows.Forms.CheckBox()
        Me.TabPageReg19h = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.reg25_13_to_12 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.reg25_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.reg25_11_to_10 = New System.Windows.Forms.ComboBox()
        Me.reg25_14 = New System.Windows.Forms.CheckBox()
        Me.reg25_15 = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.reg25_0 = New System.Windows.Forms.CheckBox()
        Me.reg25_1 = New System.Windows.Forms.CheckBox()
        Me.reg25_2 = New System.Windows.Forms.CheckBox()
        Me.reg25_3 = New System.Windows.Forms.CheckBox()
        Me.reg25_4 = New System.Windows.Forms.CheckBox()
        Me.reg25_5 = New System.Windows.Forms.CheckBox()
        Me.reg25_6 = New System.Windows.Forms.CheckBox()
        Me.reg25_7 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_25_write = New System.Windows.Forms.Button()
        Me.cmd_reg_25_read = New System.Windows.Forms.Button()
        Me.TabPageReg1Ah = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.reg26_23_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_26_write = New System.Windows.Forms.Button()
        Me.cmd_reg_26_read = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.reg13_12_to_11 = New System.Windows.Forms.ComboBox()
        Me.reg01_15 = New System.Windows.Forms.CheckBox()
        Me.reg01_14 = New System.Windows.Forms.CheckBox()
        Me.reg01_13 = New System.Windows.Forms.CheckBox()
        Me.reg01_12 = New System.Windows.Forms.CheckBox()
        Me.reg01_11 = New System.Windows.Forms.CheckBox()
        Me.reg01_10 = New System.Windows.Forms.CheckBox()
        Me.reg13_10 = New System.Windows.Forms.CheckBox()
        Me.reg23_6 = New System.Windows.Forms.CheckBox()
        Me.reg23_7 = New System.Windows.Forms.CheckBox()
        Me.reg23_5 = New System.Windows.Forms.CheckBox()
        Me.reg23_3 = New System.Windows.Forms.CheckBox()
        Me.reg23_2 = New System.Windows.Forms.CheckBox()
        Me.reg23_17 = New System.Windows.Forms.CheckBox()
        Me.reg23_15 = New System.Windows.Forms.CheckBox()
        Me.reg23_14 = New System.Windows.Forms.CheckBox()
        Me.reg23_13 = New System.Windows.Forms.CheckBox()
        Me.reg23_12 = New System.Windows.Forms.CheckBox()
        Me.reg23_11 = New System.Windows.Forms.CheckBox()
        Me.reg23_10 = New System.Windows.Forms.CheckBox()
        Me.reg22_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.reg22_7_to_6 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.reg15_9 = New System.Windows.Forms.CheckBox()
        Me.reg15_8 = New System.Windows.Forms.CheckBox()
        Me.reg17_19 = New System.Windows.Forms.CheckBox()
        Me.reg17_18_to_0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.reg16_8 = New System.Windows.Forms.CheckBox()
        Me.reg16_7_to_0 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.label300 = New System.Windows.Forms.Label()
        Me.reg07_18_to_16 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.reg07_7_to_5 = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.reg07_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.GroupBoxRegisters = New System.Windows.Forms.GroupBox()
        Me.LabelR1 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBoxReg13h = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBoxReg12h = New System.Windows.Forms.TextBox()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxReg1Ah = New System.Windows.Forms.TextBox()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.cmd_open_Main = New System.Windows.Forms.Button()
        Me.TextBoxReg19h = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxReg17h = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBoxReg16h = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBoxReg14h = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBoxReg0Fh = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBoxReg0Ch = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBoxReg0Bh = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBoxReg0Ah = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBoxReg9 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxReg8 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxReg7 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxReg6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxReg4 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxReg3 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxReg2 = New System.Windows.Forms.TextBox()
        Me.LabelReg1 = New System.Windows.Forms.Label()
        Me.TextBoxReg1 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBoxReg11h = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBoxReg18h = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBoxReg15h = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBoxReg10h = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxReg5 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.reg00_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_00_write = New System.Windows.Forms.Button()
        Me.GroupBox11.SuspendLayout()
        Me.TabControlAllReg.SuspendLayout()
        Me.TabPageReg1.SuspendLayout()
        Me.group_reg01.SuspendLayout()
        Me.TabPageReg2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPageReg3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPageReg4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPageReg6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPageReg7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPageReg8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPageReg9.SuspendLayout()
        Me.group_reg09.SuspendLayout()
        Me.TabPageReg0Ah.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPageReg0Bh.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPageReg0Ch.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageReg0Fh.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPageReg10h_13h.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPageReg14h.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPageReg16h.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPageReg17h.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPageReg19h.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPageReg1Ah.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBoxRegisters.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TabControlAllReg)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(5, 73)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(347, 687)
        Me.GroupBox11.TabIndex = 250
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Register Tabs"
        '
        'TabControlAllReg
        '
        Me.TabControlAllReg.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg1)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg2)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg3)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg4)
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
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg16h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg17h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg19h)
        Me.TabControlAllReg.Controls.Add(Me.TabPageReg1Ah)
        Me.TabControlAllReg.ItemSize = New System.Drawing.Size(57, 23)
        Me.TabControlAllReg.Location = New System.Drawing.Point(8, 25)
        Me.TabControlAllReg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControlAllReg.Multiline = True
        Me.TabControlAllReg.Name = "TabControlAllReg"
        Me.TabControlAllReg.SelectedIndex = 0
        Me.TabControlAllReg.Size = New System.Drawing.Size(325, 638)
        Me.TabControlAllReg.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlAllReg.TabIndex = 244
        '
        'TabPageReg1
        '
        Me.TabPageReg1.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg1.Controls.Add(Me.group_reg01)
        Me.TabPageReg1.Location = New System.Drawing.Point(4, 105)
        Me.TabPageReg1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg1.Name = "TabPageReg1"
        Me.TabPageReg1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg1.Size = New System.Drawing.Size(317, 529)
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
        Me.group_reg01.Location = New System.Drawing.Point(4, 7)
        Me.group_reg01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Name = "group_reg01"
        Me.group_reg01.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.group_reg01.Size = New System.Drawing.Size(303, 283)
        Me.group_reg01.TabIndex = 223
        Me.group_reg01.TabStop = False
        Me.group_reg01.Text = "Register 01h: Enables"
        '
        'cmd_reg_01_write
        '
        Me.cmd_reg_01_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_01_write.Location = New System.Drawing.Point(233, 235)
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
        Me.cmd_reg_01_read.Location = New System.Drawing.Point(233, 206)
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
        'reg01_8
        '
        Me.reg01_8.AutoSize = True
        Me.reg01_8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_8.Location = New System.Drawing.Point(12, 181)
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
        Me.reg01_0.Location = New System.Drawing.Point(12, 18)
        Me.reg01_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_0.Name = "reg01_0"
        Me.reg01_0.Size = New System.Drawing.Size(209, 21)
        Me.reg01_0.TabIndex = 32
        Me.reg01_0.Text = "00: RF Output Buffer Enable"
        Me.reg01_0.UseVisualStyleBackColor = True
        '
        'reg01_1
        '
        Me.reg01_1.AutoSize = True
        Me.reg01_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg01_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_1.Location = New System.Drawing.Point(12, 41)
        Me.reg01_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_1.Name = "reg01_1"
        Me.reg01_1.Size = New System.Drawing.Size(131, 21)
        Me.reg01_1.TabIndex = 31
        Me.reg01_1.Text = "01: PLL Enable "
        Me.reg01_1.UseVisualStyleBackColor = True
        '
        'reg01_7
        '
        Me.reg01_7.AutoSize = True
        Me.reg01_7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_7.Location = New System.Drawing.Point(12, 161)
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
        Me.reg01_6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_6.Location = New System.Drawing.Point(12, 142)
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
        Me.reg01_5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_5.Location = New System.Drawing.Point(12, 121)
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
        Me.reg01_4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_4.Location = New System.Drawing.Point(12, 101)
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
        Me.reg01_3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_3.Location = New System.Drawing.Point(12, 81)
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
        Me.reg01_2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg01_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg01_2.Location = New System.Drawing.Point(12, 62)
        Me.reg01_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg01_2.Name = "reg01_2"
        Me.reg01_2.Size = New System.Drawing.Size(135, 21)
        Me.reg01_2.TabIndex = 25
        Me.reg01_2.Text = "02: keep bias on"
        Me.reg01_2.UseVisualStyleBackColor = True
        '
        'TabPageReg2
        '
        Me.TabPageReg2.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg2.Controls.Add(Me.GroupBox9)
        Me.TabPageReg2.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg2.Name = "TabPageReg2"
        Me.TabPageReg2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg2.Size = New System.Drawing.Size(317, 503)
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
        Me.GroupBox9.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(285, 133)
        Me.GroupBox9.TabIndex = 229
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Register 02: 14-bit Reference Div (dec)"
        '
        'reg02_13_to_0
        '
        Me.reg02_13_to_0.Location = New System.Drawing.Point(11, 21)
        Me.reg02_13_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg02_13_to_0.Name = "reg02_13_to_0"
        Me.reg02_13_to_0.Size = New System.Drawing.Size(100, 23)
        Me.reg02_13_to_0.TabIndex = 74
        '
        'cmd_reg_02_write
        '
        Me.cmd_reg_02_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_02_write.Location = New System.Drawing.Point(216, 94)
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
        Me.cmd_reg_02_read.Location = New System.Drawing.Point(216, 64)
        Me.cmd_reg_02_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_02_read.Name = "cmd_reg_02_read"
        Me.cmd_reg_02_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_02_read.TabIndex = 68
        Me.cmd_reg_02_read.Text = "Read"
        Me.cmd_reg_02_read.UseVisualStyleBackColor = True
        '
        'TabPageReg3
        '
        Me.TabPageReg3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPageReg3.Controls.Add(Me.GroupBox8)
        Me.TabPageReg3.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg3.Name = "TabPageReg3"
        Me.TabPageReg3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg3.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg3.TabIndex = 2
        Me.TabPageReg3.Text = "03h"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Controls.Add(Me.reg03_18_to_0)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_write)
        Me.GroupBox8.Controls.Add(Me.cmd_reg_03_read)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(8, 22)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(285, 159)
        Me.GroupBox8.TabIndex = 228
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Register 03: 19-bit N Div Integer (dec)"
        '
        'reg03_18_to_0
        '
        Me.reg03_18_to_0.Location = New System.Drawing.Point(12, 21)
        Me.reg03_18_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg03_18_to_0.Name = "reg03_18_to_0"
        Me.reg03_18_to_0.Size = New System.Drawing.Size(97, 23)
        Me.reg03_18_to_0.TabIndex = 74
        '
        'cmd_reg_03_write
        '
        Me.cmd_reg_03_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_03_write.Location = New System.Drawing.Point(215, 119)
        Me.cmd_reg_03_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_write.Name = "cmd_reg_03_write"
        Me.cmd_reg_03_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_write.TabIndex = 69
        Me.cmd_reg_03_write.Text = "Write"
        Me.cmd_reg_03_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_03_read
        '
        Me.cmd_reg_03_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_03_read.Location = New System.Drawing.Point(215, 89)
        Me.cmd_reg_03_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_03_read.Name = "cmd_reg_03_read"
        Me.cmd_reg_03_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_03_read.TabIndex = 68
        Me.cmd_reg_03_read.Text = "Read"
        Me.cmd_reg_03_read.UseVisualStyleBackColor = True
        '
        'TabPageReg4
        '
        Me.TabPageReg4.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg4.Controls.Add(Me.GroupBox6)
        Me.TabPageReg4.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg4.Name = "TabPageReg4"
        Me.TabPageReg4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg4.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg4.TabIndex = 3
        Me.TabPageReg4.Text = "04h"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_write)
        Me.GroupBox6.Controls.Add(Me.cmd_reg_04_read)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(299, 235)
        Me.GroupBox6.TabIndex = 227
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Register 04h: 24-bit N Frac Divider"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0frac)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.reg04_23_to_0)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_hextofrac)
        Me.GroupBox7.Controls.Add(Me.cmd_reg_04_fractohex)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(211, 114)
        Me.GroupBox7.TabIndex = 70
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Calculator"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(160, 85)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 17)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "frac"
        '
        'reg04_23_to_0frac
        '
        Me.reg04_23_to_0frac.Location = New System.Drawing.Point(8, 81)
        Me.reg04_23_to_0frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg04_23_to_0frac.Name = "reg04_23_to_0frac"
        Me.reg04_23_to_0frac.Size = New System.Drawing.Size(148, 23)
        Me.reg04_23_to_0frac.TabIndex = 75
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(157, 21)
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
        Me.reg04_23_to_0.Size = New System.Drawing.Size(148, 23)
        Me.reg04_23_to_0.TabIndex = 73
        '
        'cmd_reg_04_hextofrac
        '
        Me.cmd_reg_04_hextofrac.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_hextofrac.Location = New System.Drawing.Point(87, 48)
        Me.cmd_reg_04_hextofrac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_hextofrac.Name = "cmd_reg_04_hextofrac"
        Me.cmd_reg_04_hextofrac.Size = New System.Drawing.Size(72, 28)
        Me.cmd_reg_04_hextofrac.TabIndex = 72
        Me.cmd_reg_04_hextofrac.Text = "To Frac"
        Me.cmd_reg_04_hextofrac.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_fractohex
        '
        Me.cmd_reg_04_fractohex.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_fractohex.Location = New System.Drawing.Point(5, 48)
        Me.cmd_reg_04_fractohex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_fractohex.Name = "cmd_reg_04_fractohex"
        Me.cmd_reg_04_fractohex.Size = New System.Drawing.Size(77, 28)
        Me.cmd_reg_04_fractohex.TabIndex = 71
        Me.cmd_reg_04_fractohex.Text = "To Hex"
        Me.cmd_reg_04_fractohex.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_write
        '
        Me.cmd_reg_04_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_write.Location = New System.Drawing.Point(217, 197)
        Me.cmd_reg_04_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_write.Name = "cmd_reg_04_write"
        Me.cmd_reg_04_write.Size = New System.Drawing.Size(73, 28)
        Me.cmd_reg_04_write.TabIndex = 69
        Me.cmd_reg_04_write.Text = "Write"
        Me.cmd_reg_04_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_04_read
        '
        Me.cmd_reg_04_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_04_read.Location = New System.Drawing.Point(217, 162)
        Me.cmd_reg_04_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_04_read.Name = "cmd_reg_04_read"
        Me.cmd_reg_04_read.Size = New System.Drawing.Size(73, 28)
        Me.cmd_reg_04_read.TabIndex = 68
        Me.cmd_reg_04_read.Text = "Read"
        Me.cmd_reg_04_read.UseVisualStyleBackColor = True
        '
        'TabPageReg6
        '
        Me.TabPageReg6.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg6.Controls.Add(Me.GroupBox5)
        Me.TabPageReg6.Location = New System.Drawing.Point(4, 131)
        Me.TabPageReg6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg6.Name = "TabPageReg6"
        Me.TabPageReg6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPageReg6.Size = New System.Drawing.Size(317, 503)
        Me.TabPageReg6.TabIndex = 5
        Me.TabPageReg6.Text = "06h"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.reg06_4)
        Me.GroupBox5.Controls.Add(Me.reg06_22)
        Me.GroupBox5.Controls.Add(Me.reg06_21)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.reg06_20_to_19)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.reg06_17_to_16)
        Me.GroupBox5.Controls.Add(Me.reg06_18)
        Me.GroupBox5.Controls.Add(Me.reg06_11)
        Me.GroupBox5.Controls.Add(Me.reg06_10)
        Me.GroupBox5.Controls.Add(Me.reg06_9)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_write)
        Me.GroupBox5.Controls.Add(Me.cmd_reg_06_read)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.reg06_3_to_2)
        Me.GroupBox5.Controls.Add(Me.reg06_8)
        Me.GroupBox5.Controls.Add(Me.reg06_7)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(287, 354)
        Me.GroupBox5.TabIndex = 226
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Register 06h SD CFG"
        '
        'reg06_4
        '
        Me.reg06_4.AutoSize = True
        Me.reg06_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_4.Location = New System.Drawing.Point(8, 47)
        Me.reg06_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_4.Name = "reg06_4"
        Me.reg06_4.Size = New System.Drawing.Size(182, 21)
        Me.reg06_4.TabIndex = 93
        Me.reg06_4.Text = "04: En Synch SPI Loads"
        Me.reg06_4.UseVisualStyleBackColor = True
        '
        'reg06_22
        '
        Me.reg06_22.AutoSize = True
        Me.reg06_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg06_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_22.Location = New System.Drawing.Point(7, 257)
        Me.reg06_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_22.Name = "reg06_22"
        Me.reg06_22.Size = New System.Drawing.Size(185, 21)
        Me.reg06_22.TabIndex = 92
        Me.reg06_22.Text = "22: Invert Clk to SD Core"
        Me.reg06_22.UseVisualStyleBackColor = True
        '
        'reg06_21
        '
        Me.reg06_21.AutoSize = True
        Me.reg06_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_21.Location = New System.Drawing.Point(7, 238)
        Me.reg06_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_21.Name = "reg06_21"
        Me.reg06_21.Size = New System.Drawing.Size(146, 21)
        Me.reg06_21.TabIndex = 91
        Me.reg06_21.Text = "21: AutoClk Config"
        Me.reg06_21.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(93, 210)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 17)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "RDiv BIST cycles [20:19]"
        '
        'reg06_20_to_19
        '
        Me.reg06_20_to_19.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg06_20_to_19.FormattingEnabled = True
        Me.reg06_20_to_19.Items.AddRange(New Object() {"00: 1023", "01: 2047", "10: 3071", "11: 4095"})
        Me.reg06_20_to_19.Location = New System.Drawing.Point(7, 207)
        Me.reg06_20_to_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_20_to_19.Name = "reg06_20_to_19"
        Me.reg06_20_to_19.Size = New System.Drawing.Size(79, 25)
        Me.reg06_20_to_19.TabIndex = 89
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(93, 165)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(179, 17)
        Me.Label23.TabIndex = 88
        Me.Label23.Text = "Dropped LSBs in 3ff[17:16]"
        '
        'reg06_17_to_16
        '
        Me.reg06_17_to_16.ForeColor = System.Drawing.SystemColors.ScrollBar
        Me.reg06_17_to_16.FormattingEnabled = True
        Me.reg06_17_to_16.Items.AddRange(New Object() {"00: no drops", "01: drop 8", "10: drop 16", "11: drop 16"})
        Me.reg06_17_to_16.Location = New System.Drawing.Point(7, 160)
        Me.reg06_17_to_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_17_to_16.Name = "reg06_17_to_16"
        Me.reg06_17_to_16.Size = New System.Drawing.Size(79, 25)
        Me.reg06_17_to_16.TabIndex = 87
        '
        'reg06_18
        '
        Me.reg06_18.AutoSize = True
        Me.reg06_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg06_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_18.Location = New System.Drawing.Point(7, 188)
        Me.reg06_18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_18.Name = "reg06_18"
        Me.reg06_18.Size = New System.Drawing.Size(132, 21)
        Me.reg06_18.TabIndex = 76
        Me.reg06_18.Text = "18: BIST Enable"
        Me.reg06_18.UseVisualStyleBackColor = True
        '
        'reg06_11
        '
        Me.reg06_11.AutoSize = True
        Me.reg06_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.reg06_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_11.Location = New System.Drawing.Point(7, 140)
        Me.reg06_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_11.Name = "reg06_11"
        Me.reg06_11.Size = New System.Drawing.Size(224, 21)
        Me.reg06_11.TabIndex = 72
        Me.reg06_11.Text = "11: DSM Enable (0 disable clk)"
        Me.reg06_11.UseVisualStyleBackColor = True
        '
        'reg06_10
        '
        Me.reg06_10.AutoSize = True
        Me.reg06_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_10.Location = New System.Drawing.Point(7, 121)
        Me.reg06_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_10.Name = "reg06_10"
        Me.reg06_10.Size = New System.Drawing.Size(271, 21)
        Me.reg06_10.TabIndex = 71
        Me.reg06_10.Text = "10: SDauxclk (0) or SD dly (1) for core"
        Me.reg06_10.UseVisualStyleBackColor = True
        '
        'reg06_9
        '
        Me.reg06_9.AutoSize = True
        Me.reg06_9.BackColor = System.Drawing.Color.LightGray
        Me.reg06_9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.reg06_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg06_9.Location = New System.Drawing.Point(7, 101)
        Me.reg06_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_9.Name = "reg06_9"
        Me.reg06_9.Size = New System.Drawing.Size(235, 21)
        Me.reg06_9.TabIndex = 70
        Me.reg06_9.Text = "09: Vdiv (1) or Rdiv for SDauxclk"
        Me.reg06_9.UseVisualStyleBackColor = False
        '
        'cmd_reg_06_write
        '
        Me.cmd_reg_06_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_06_write.Location = New System.Drawing.Point(223, 319)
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
        Me.cmd_reg_06_read.Location = New System.Drawing.Point(223, 287)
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
        Me.Label21.Location = New System.Drawing.Point(85, 23)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 17)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "DSM Type [3:2]"
        '
        'reg06_3_to_2
        '
        Me.reg06_3_to_2.FormattingEnabled = True
        Me.reg06_3_to_2.Items.AddRange(New Object() {"00: 1st order fb", "01: 2nd order fb", "10: 3rd order fb", "11: 3rd order ff"})
        Me.reg06_3_to_2.Location = New System.Drawing.Point(5, 18)
        Me.reg06_3_to_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg06_3_to_2.Name = "reg06_3_to_2"
        Me.reg06_3_to_2.Size = New System.Drawing.Size(76, 25)
        Me.reg06_3_to_2.TabIndex = 30
        '
        'reg06_8
        '
        Me.reg06_8.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
