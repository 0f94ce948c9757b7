Partial Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.cmd_open_Main = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.reg00_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_00_write = New System.Windows.Forms.Button()
        Me.TabPageReg1Ah = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.reg26_23_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_26_write = New System.Windows.Forms.Button()
        Me.cmd_reg_26_read = New System.Windows.Forms.Button()
        Me.TabPageReg19h = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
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
        Me.TabPageReg18h = New System.Windows.Forms.TabPage()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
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
        Me.TabPageReg17h = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.reg23_17 = New System.Windows.Forms.CheckBox()
        Me.reg23_15 = New System.Windows.Forms.CheckBox()
        Me.reg23_14 = New System.Windows.Forms.CheckBox()
        Me.reg23_13 = New System.Windows.Forms.CheckBox()
        Me.reg23_12 = New System.Windows.Forms.CheckBox()
        Me.reg23_6 = New System.Windows.Forms.CheckBox()
        Me.reg23_18 = New System.Windows.Forms.CheckBox()
        Me.reg23_16 = New System.Windows.Forms.CheckBox()
        Me.reg23_11 = New System.Windows.Forms.CheckBox()
        Me.reg23_10 = New System.Windows.Forms.CheckBox()
        Me.reg23_9 = New System.Windows.Forms.CheckBox()
        Me.reg23_8 = New System.Windows.Forms.CheckBox()
        Me.reg23_7 = New System.Windows.Forms.CheckBox()
        Me.reg23_5 = New System.Windows.Forms.CheckBox()
        Me.reg23_4 = New System.Windows.Forms.CheckBox()
        Me.reg23_3 = New System.Windows.Forms.CheckBox()
        Me.reg23_2 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_23_write = New System.Windows.Forms.Button()
        Me.cmd_reg_23_read = New System.Windows.Forms.Button()
        Me.reg23_1 = New System.Windows.Forms.CheckBox()
        Me.reg23_0 = New System.Windows.Forms.CheckBox()
        Me.TabPageReg16h = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg15h = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.reg21_8_to_6 = New System.Windows.Forms.ComboBox()
        Me.reg21_9 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.reg21_5_to_1 = New System.Windows.Forms.TextBox()
        Me.reg21_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_21_write = New System.Windows.Forms.Button()
        Me.cmd_reg_21_read = New System.Windows.Forms.Button()
        Me.TabPageReg14h = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.reg20_4 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.reg20_3_to_1 = New System.Windows.Forms.TextBox()
        Me.reg20_0 = New System.Windows.Forms.CheckBox()
        Me.reg20_6 = New System.Windows.Forms.CheckBox()
        Me.reg20_5 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_20_write = New System.Windows.Forms.Button()
        Me.cmd_reg_20_read = New System.Windows.Forms.Button()
        Me.TabPageReg10h_13h = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg0Fh = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg0Ch = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.reg12_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.cmd_reg_12_read = New System.Windows.Forms.Button()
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
        Me.TabPageReg0Ah = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg8 = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg7 = New System.Windows.Forms.TabPage()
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
        Me.TabPageReg5 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.reg5_15_to_0 = New System.Windows.Forms.TextBox()
        Me.reg05_15_to_0 = New System.Windows.Forms.TextBox()
        Me.cmd_reg_05_write = New System.Windows.Forms.Button()
        Me.cmd_reg_05_read = New System.Windows.Forms.Button()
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
        Me.TabPageReg3 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.reg03_18_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_03_write = New System.Windows.Forms.Button()
        Me.cmd_reg_03_read = New System.Windows.Forms.Button()
        Me.TabPageReg2 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.reg02_13_to_0 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd_reg_02_write = New System.Windows.Forms.Button()
        Me.cmd_reg_02_read = New System.Windows.Forms.Button()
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
        Me.TabControlAllReg = New System.Windows.Forms.TabControl()
        Me.GroupBoxRegisters = New System.Windows.Forms.GroupBox()
        Me.LabelR1 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBoxReg13h = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBoxReg12h = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBoxReg11h = New System.Windows.Forms.TextBox()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxReg1Ah = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBoxReg19h = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBoxReg18h = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxReg17h = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBoxReg16h = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBoxReg15h = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBoxReg14h = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBoxReg10h = New System.Windows.Forms.TextBox()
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
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxReg5 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxReg4 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxReg3 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxReg2 = New System.Windows.Forms.TextBox()
        Me.LabelReg1 = New System.Windows.Forms.Label()
        Me.TextBoxReg1 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2.SuspendLayout
        Me.TabPageReg1Ah.SuspendLayout
        Me.GroupBox25.SuspendLayout
        Me.TabPageReg19h.SuspendLayout
        Me.GroupBox24.SuspendLayout
        Me.TabPageReg18h.SuspendLayout
        Me.GroupBox23.SuspendLayout
        Me.TabPageReg17h.SuspendLayout
        Me.GroupBox22.SuspendLayout
        Me.TabPageReg16h.SuspendLayout
        Me.GroupBox21.SuspendLayout
        Me.TabPageReg15h.SuspendLayout
        Me.GroupBox20.SuspendLayout
        Me.TabPageReg14h.SuspendLayout
        Me.GroupBox19.SuspendLayout
        Me.TabPageReg10h_13h.SuspendLayout
        Me.GroupBox17.SuspendLayout
        Me.TabPageReg0Fh.SuspendLayout
        Me.GroupBox14.SuspendLayout
        Me.TabPageReg0Ch.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.TabPageReg0Bh.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.TabPageReg0Ah.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.TabPageReg9.SuspendLayout
        Me.group_reg09.SuspendLayout
        Me.TabPageReg8.SuspendLayout
        Me.GroupBox10.SuspendLayout
        Me.TabPageReg7.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.TabPageReg6.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.TabPageReg5.SuspendLayout
        Me.GroupBox13.SuspendLayout
        Me.TabPageReg4.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.GroupBox7.SuspendLayout
        Me.TabPageReg3.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.TabPageReg2.SuspendLayout
        Me.GroupBox9.SuspendLayout
        Me.TabPageReg1.SuspendLayout
        Me.group_reg01.SuspendLayout
        Me.TabControlAllReg.SuspendLayout
        Me.GroupBoxRegisters.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.SuspendLayout
        '
        'Button_Clear_Reg_History
        '
        Me.Button_Clear_Reg_History.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(106, 558)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(95, 35)
        Me.Button_Clear_Reg_History.TabIndex = 240
        Me.Button_Clear_Reg_History.Text = "Clear Register History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = true
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_open_Main.Location = New System.Drawing.Point(11, 558)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(95, 35)
        Me.cmd_open_Main.TabIndex = 238
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.reg00_5)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_00_write)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(250, 39)
        Me.GroupBox2.TabIndex = 231
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Register 00h: Strobe Register"
        '
        'reg00_5
        '
        Me.reg00_5.AutoSize = true
        Me.reg00_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg00_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg00_5.Location = New System.Drawing.Point(14, 19)
        Me.reg00_5.Name = "reg00_5"
        Me.reg00_5.Size = New System.Drawing.Size(120, 21)
        Me.reg00_5.TabIndex = 91
        Me.reg00_5.Text = "05: Soft Reset"
        Me.reg00_5.UseVisualStyleBackColor = true
        '
        'cmd_reg_00_write
        '
        Me.cmd_reg_00_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_00_write.Location = New System.Drawing.Point(154, 13)
        Me.cmd_reg_00_write.Name = "cmd_reg_00_write"
        Me.cmd_reg_00_write.Size = New System.Drawing.Size(42, 23)
        Me.cmd_reg_00_write.TabIndex = 88
        Me.cmd_reg_00_write.Text = "Write"
        Me.cmd_reg_00_write.UseVisualStyleBackColor = true
        '
        'TabPageReg1Ah
        '
        Me.TabPageReg1Ah.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg1Ah.Controls.Add(Me.GroupBox25)
        Me.TabPageReg1Ah.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg1Ah.Name = "TabPageReg1Ah"
        Me.TabPageReg1Ah.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg1Ah.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg1Ah.TabIndex = 20
        Me.TabPageReg1Ah.Text = "1Ah"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox25.Controls.Add(Me.reg26_23_to_0)
        Me.GroupBox25.Controls.Add(Me.cmd_reg_26_write)
        Me.GroupBox25.Controls.Add(Me.cmd_reg_26_read)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(212, 102)
        Me.GroupBox25.TabIndex = 242
        Me.GroupBox25.TabStop = false
        Me.GroupBox25.Text = "Register 1Ah: 24-bit Seed (hex)"
        '
        'reg26_23_to_0
        '
        Me.reg26_23_to_0.Location = New System.Drawing.Point(6, 22)
        Me.reg26_23_to_0.Name = "reg26_23_to_0"
        Me.reg26_23_to_0.Size = New System.Drawing.Size(78, 23)
        Me.reg26_23_to_0.TabIndex = 219
        '
        'cmd_reg_26_write
        '
        Me.cmd_reg_26_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_26_write.Location = New System.Drawing.Point(162, 68)
        Me.cmd_reg_26_write.Name = "cmd_reg_26_write"
        Me.cmd_reg_26_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_26_write.TabIndex = 205
        Me.cmd_reg_26_write.Text = "Write"
        Me.cmd_reg_26_write.UseVisualStyleBackColor = true
        '
        'cmd_reg_26_read
        '
        Me.cmd_reg_26_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_26_read.Location = New System.Drawing.Point(162, 42)
        Me.cmd_reg_26_read.Name = "cmd_reg_26_read"
        Me.cmd_reg_26_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_26_read.TabIndex = 204
        Me.cmd_reg_26_read.Text = "Read"
        Me.cmd_reg_26_read.UseVisualStyleBackColor = true
        '
        'TabPageReg19h
        '
        Me.TabPageReg19h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg19h.Controls.Add(Me.GroupBox24)
        Me.TabPageReg19h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg19h.Name = "TabPageReg19h"
        Me.TabPageReg19h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg19h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg19h.TabIndex = 19
        Me.TabPageReg19h.Text = "19h"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox24.Controls.Add(Me.Label62)
        Me.GroupBox24.Controls.Add(Me.Label63)
        Me.GroupBox24.Controls.Add(Me.reg25_8)
        Me.GroupBox24.Controls.Add(Me.reg25_9)
        Me.GroupBox24.Controls.Add(Me.reg25_10)
        Me.GroupBox24.Controls.Add(Me.reg25_11)
        Me.GroupBox24.Controls.Add(Me.reg25_12)
        Me.GroupBox24.Controls.Add(Me.reg25_13)
        Me.GroupBox24.Controls.Add(Me.reg25_14)
        Me.GroupBox24.Controls.Add(Me.reg25_15)
        Me.GroupBox24.Controls.Add(Me.Label65)
        Me.GroupBox24.Controls.Add(Me.Label66)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Controls.Add(Me.Label41)
        Me.GroupBox24.Controls.Add(Me.Label38)
        Me.GroupBox24.Controls.Add(Me.reg25_0)
        Me.GroupBox24.Controls.Add(Me.reg25_1)
        Me.GroupBox24.Controls.Add(Me.reg25_2)
        Me.GroupBox24.Controls.Add(Me.reg25_3)
        Me.GroupBox24.Controls.Add(Me.reg25_4)
        Me.GroupBox24.Controls.Add(Me.reg25_5)
        Me.GroupBox24.Controls.Add(Me.reg25_6)
        Me.GroupBox24.Controls.Add(Me.reg25_7)
        Me.GroupBox24.Controls.Add(Me.Label60)
        Me.GroupBox24.Controls.Add(Me.Label61)
        Me.GroupBox24.Controls.Add(Me.reg25_3_to_2)
        Me.GroupBox24.Controls.Add(Me.cmd_reg_25_write)
        Me.GroupBox24.Controls.Add(Me.cmd_reg_25_read)
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox24.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(224, 170)
        Me.GroupBox24.TabIndex = 241
        Me.GroupBox24.TabStop = false
        Me.GroupBox24.Text = "Register 19h Cals"
        '
        'Label62
        '
        Me.Label62.AutoSize = true
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label62.Location = New System.Drawing.Point(8, 74)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(135, 18)
        Me.Label62.TabIndex = 269
        Me.Label62.Text = "VCO MSB Adjust"
        '
        'Label63
        '
        Me.Label63.AutoSize = true
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label63.Location = New System.Drawing.Point(107, 94)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(37, 13)
        Me.Label63.TabIndex = 268
        Me.Label63.Text = "[9:8] L"
        '
        'reg25_8
        '
        Me.reg25_8.AutoSize = true
        Me.reg25_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_8.Location = New System.Drawing.Point(117, 110)
        Me.reg25_8.Name = "reg25_8"
        Me.reg25_8.Size = New System.Drawing.Size(18, 17)
        Me.reg25_8.TabIndex = 267
        Me.reg25_8.UseVisualStyleBackColor = true
        '
        'reg25_9
        '
        Me.reg25_9.AutoSize = true
        Me.reg25_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_9.Location = New System.Drawing.Point(105, 110)
        Me.reg25_9.Name = "reg25_9"
        Me.reg25_9.Size = New System.Drawing.Size(18, 17)
        Me.reg25_9.TabIndex = 266
        Me.reg25_9.UseVisualStyleBackColor = true
        '
        'reg25_10
        '
        Me.reg25_10.AutoSize = true
        Me.reg25_10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_10.Location = New System.Drawing.Point(85, 110)
        Me.reg25_10.Name = "reg25_10"
        Me.reg25_10.Size = New System.Drawing.Size(18, 17)
        Me.reg25_10.TabIndex = 265
        Me.reg25_10.UseVisualStyleBackColor = true
        '
        'reg25_11
        '
        Me.reg25_11.AutoSize = true
        Me.reg25_11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_11.Location = New System.Drawing.Point(73, 110)
        Me.reg25_11.Name = "reg25_11"
        Me.reg25_11.Size = New System.Drawing.Size(18, 17)
        Me.reg25_11.TabIndex = 264
        Me.reg25_11.UseVisualStyleBackColor = true
        '
        'reg25_12
        '
        Me.reg25_12.AutoSize = true
        Me.reg25_12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_12.Location = New System.Drawing.Point(50, 110)
        Me.reg25_12.Name = "reg25_12"
        Me.reg25_12.Size = New System.Drawing.Size(18, 17)
        Me.reg25_12.TabIndex = 263
        Me.reg25_12.UseVisualStyleBackColor = true
        '
        'reg25_13
        '
        Me.reg25_13.AutoSize = true
        Me.reg25_13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_13.Location = New System.Drawing.Point(39, 110)
        Me.reg25_13.Name = "reg25_13"
        Me.reg25_13.Size = New System.Drawing.Size(18, 17)
        Me.reg25_13.TabIndex = 262
        Me.reg25_13.UseVisualStyleBackColor = true
        '
        'reg25_14
        '
        Me.reg25_14.AutoSize = true
        Me.reg25_14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_14.Location = New System.Drawing.Point(20, 110)
        Me.reg25_14.Name = "reg25_14"
        Me.reg25_14.Size = New System.Drawing.Size(18, 17)
        Me.reg25_14.TabIndex = 261
        Me.reg25_14.UseVisualStyleBackColor = true
        '
        'reg25_15
        '
        Me.reg25_15.AutoSize = true
        Me.reg25_15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_15.Location = New System.Drawing.Point(9, 110)
        Me.reg25_15.Name = "reg25_15"
        Me.reg25_15.Size = New System.Drawing.Size(18, 17)
        Me.reg25_15.TabIndex = 260
        Me.reg25_15.UseVisualStyleBackColor = true
        '
        'Label65
        '
        Me.Label65.AutoSize = true
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label65.Location = New System.Drawing.Point(7, 93)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(47, 13)
        Me.Label65.TabIndex = 259
        Me.Label65.Text = "[15:14]H"
        '
        'Label66
        '
        Me.Label66.AutoSize = true
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label66.Location = New System.Drawing.Point(37, 93)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(56, 13)
        Me.Label66.TabIndex = 258
        Me.Label66.Text = "[13:12]MH"
        '
        'Label67
        '
        Me.Label67.AutoSize = true
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label67.Location = New System.Drawing.Point(71, 94)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(55, 13)
        Me.Label67.TabIndex = 257
        Me.Label67.Text = "[11:10]ML"
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label41.Location = New System.Drawing.Point(8, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(122, 18)
        Me.Label41.TabIndex = 256
        Me.Label41.Text = "VCO Centre Ad"
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label38.Location = New System.Drawing.Point(109, 43)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 13)
        Me.Label38.TabIndex = 255
        Me.Label38.Text = "[1:0] L"
        '
        'reg25_0
        '
        Me.reg25_0.AutoSize = true
        Me.reg25_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_0.Location = New System.Drawing.Point(117, 57)
        Me.reg25_0.Name = "reg25_0"
        Me.reg25_0.Size = New System.Drawing.Size(18, 17)
        Me.reg25_0.TabIndex = 254
        Me.reg25_0.UseVisualStyleBackColor = true
        '
        'reg25_1
        '
        Me.reg25_1.AutoSize = true
        Me.reg25_1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_1.Location = New System.Drawing.Point(105, 57)
        Me.reg25_1.Name = "reg25_1"
        Me.reg25_1.Size = New System.Drawing.Size(18, 17)
        Me.reg25_1.TabIndex = 253
        Me.reg25_1.UseVisualStyleBackColor = true
        '
        'reg25_2
        '
        Me.reg25_2.AutoSize = true
        Me.reg25_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_2.Location = New System.Drawing.Point(83, 57)
        Me.reg25_2.Name = "reg25_2"
        Me.reg25_2.Size = New System.Drawing.Size(18, 17)
        Me.reg25_2.TabIndex = 252
        Me.reg25_2.UseVisualStyleBackColor = true
        '
        'reg25_3
        '
        Me.reg25_3.AutoSize = true
        Me.reg25_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_3.Location = New System.Drawing.Point(71, 57)
        Me.reg25_3.Name = "reg25_3"
        Me.reg25_3.Size = New System.Drawing.Size(18, 17)
        Me.reg25_3.TabIndex = 251
        Me.reg25_3.UseVisualStyleBackColor = true
        '
        'reg25_4
        '
        Me.reg25_4.AutoSize = true
        Me.reg25_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_4.Location = New System.Drawing.Point(50, 57)
        Me.reg25_4.Name = "reg25_4"
        Me.reg25_4.Size = New System.Drawing.Size(18, 17)
        Me.reg25_4.TabIndex = 250
        Me.reg25_4.UseVisualStyleBackColor = true
        '
        'reg25_5
        '
        Me.reg25_5.AutoSize = true
        Me.reg25_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_5.Location = New System.Drawing.Point(39, 57)
        Me.reg25_5.Name = "reg25_5"
        Me.reg25_5.Size = New System.Drawing.Size(18, 17)
        Me.reg25_5.TabIndex = 249
        Me.reg25_5.UseVisualStyleBackColor = true
        '
        'reg25_6
        '
        Me.reg25_6.AutoSize = true
        Me.reg25_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_6.Location = New System.Drawing.Point(20, 57)
        Me.reg25_6.Name = "reg25_6"
        Me.reg25_6.Size = New System.Drawing.Size(18, 17)
        Me.reg25_6.TabIndex = 248
        Me.reg25_6.UseVisualStyleBackColor = true
        '
        'reg25_7
        '
        Me.reg25_7.AutoSize = true
        Me.reg25_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_7.Location = New System.Drawing.Point(9, 57)
        Me.reg25_7.Name = "reg25_7"
        Me.reg25_7.Size = New System.Drawing.Size(18, 17)
        Me.reg25_7.TabIndex = 247
        Me.reg25_7.UseVisualStyleBackColor = true
        '
        'Label60
        '
        Me.Label60.AutoSize = true
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label60.Location = New System.Drawing.Point(7, 40)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 229
        Me.Label60.Text = "H [7:6]"
        '
        'Label61
        '
        Me.Label61.AutoSize = true
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label61.Location = New System.Drawing.Point(34, 41)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 13)
        Me.Label61.TabIndex = 227
        Me.Label61.Text = "[5:4] MH"
        '
        'reg25_3_to_2
        '
        Me.reg25_3_to_2.AutoSize = true
        Me.reg25_3_to_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.reg25_3_to_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg25_3_to_2.Location = New System.Drawing.Point(71, 42)
        Me.reg25_3_to_2.Name = "reg25_3_to_2"
        Me.reg25_3_to_2.Size = New System.Drawing.Size(46, 13)
        Me.reg25_3_to_2.TabIndex = 225
        Me.reg25_3_to_2.Text = "[3:2] ML"
        '
        'cmd_reg_25_write
        '
        Me.cmd_reg_25_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_25_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_25_write.Location = New System.Drawing.Point(174, 141)
        Me.cmd_reg_25_write.Name = "cmd_reg_25_write"
        Me.cmd_reg_25_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_25_write.TabIndex = 205
        Me.cmd_reg_25_write.Text = "Write"
        Me.cmd_reg_25_write.UseVisualStyleBackColor = true
        '
        'cmd_reg_25_read
        '
        Me.cmd_reg_25_read.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_25_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_25_read.Location = New System.Drawing.Point(174, 112)
        Me.cmd_reg_25_read.Name = "cmd_reg_25_read"
        Me.cmd_reg_25_read.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_25_read.TabIndex = 204
        Me.cmd_reg_25_read.Text = "Read"
        Me.cmd_reg_25_read.UseVisualStyleBackColor = true
        '
        'TabPageReg18h
        '
        Me.TabPageReg18h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg18h.Controls.Add(Me.GroupBox23)
        Me.TabPageReg18h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg18h.Name = "TabPageReg18h"
        Me.TabPageReg18h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg18h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg18h.TabIndex = 18
        Me.TabPageReg18h.Text = "18h"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox23.Controls.Add(Me.reg24_11)
        Me.GroupBox23.Controls.Add(Me.reg24_12)
        Me.GroupBox23.Controls.Add(Me.reg24_13)
        Me.GroupBox23.Controls.Add(Me.reg24_14)
        Me.GroupBox23.Controls.Add(Me.reg24_9)
        Me.GroupBox23.Controls.Add(Me.reg24_10)
        Me.GroupBox23.Controls.Add(Me.reg24_7)
        Me.GroupBox23.Controls.Add(Me.reg24_8)
        Me.GroupBox23.Controls.Add(Me.reg24_5)
        Me.GroupBox23.Controls.Add(Me.reg24_6)
        Me.GroupBox23.Controls.Add(Me.reg24_3)
        Me.GroupBox23.Controls.Add(Me.reg24_4)
        Me.GroupBox23.Controls.Add(Me.reg24_2_to_0)
        Me.GroupBox23.Controls.Add(Me.Label54)
        Me.GroupBox23.Controls.Add(Me.Label53)
        Me.GroupBox23.Controls.Add(Me.Label52)
        Me.GroupBox23.Controls.Add(Me.Label51)
        Me.GroupBox23.Controls.Add(Me.Label48)
        Me.GroupBox23.Controls.Add(Me.Label49)
        Me.GroupBox23.Controls.Add(Me.Label50)
        Me.GroupBox23.Controls.Add(Me.cmd_reg_24_write)
        Me.GroupBox23.Controls.Add(Me.cmd_reg_24_read)
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox23.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(216, 166)
        Me.GroupBox23.TabIndex = 240
        Me.GroupBox23.TabStop = false
        Me.GroupBox23.Text = "Register 18h Bias"
        '
        'reg24_11
        '
        Me.reg24_11.AutoSize = true
        Me.reg24_11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_11.Location = New System.Drawing.Point(113, 76)
        Me.reg24_11.Name = "reg24_11"
        Me.reg24_11.Size = New System.Drawing.Size(18, 17)
        Me.reg24_11.TabIndex = 260
        Me.reg24_11.UseVisualStyleBackColor = true
        '
        'reg24_12
        '
        Me.reg24_12.AutoSize = true
        Me.reg24_12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_12.Location = New System.Drawing.Point(100, 76)
        Me.reg24_12.Name = "reg24_12"
        Me.reg24_12.Size = New System.Drawing.Size(18, 17)
        Me.reg24_12.TabIndex = 259
        Me.reg24_12.UseVisualStyleBackColor = true
        '
        'reg24_13
        '
        Me.reg24_13.AutoSize = true
        Me.reg24_13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_13.Location = New System.Drawing.Point(19, 79)
        Me.reg24_13.Name = "reg24_13"
        Me.reg24_13.Size = New System.Drawing.Size(18, 17)
        Me.reg24_13.TabIndex = 258
        Me.reg24_13.UseVisualStyleBackColor = true
        '
        'reg24_14
        '
        Me.reg24_14.AutoSize = true
        Me.reg24_14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_14.Location = New System.Drawing.Point(6, 79)
        Me.reg24_14.Name = "reg24_14"
        Me.reg24_14.Size = New System.Drawing.Size(18, 17)
        Me.reg24_14.TabIndex = 257
        Me.reg24_14.UseVisualStyleBackColor = true
        '
        'reg24_9
        '
        Me.reg24_9.AutoSize = true
        Me.reg24_9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_9.Location = New System.Drawing.Point(19, 58)
        Me.reg24_9.Name = "reg24_9"
        Me.reg24_9.Size = New System.Drawing.Size(18, 17)
        Me.reg24_9.TabIndex = 256
        Me.reg24_9.UseVisualStyleBackColor = true
        '
        'reg24_10
        '
        Me.reg24_10.AutoSize = true
        Me.reg24_10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_10.Location = New System.Drawing.Point(6, 58)
        Me.reg24_10.Name = "reg24_10"
        Me.reg24_10.Size = New System.Drawing.Size(18, 17)
        Me.reg24_10.TabIndex = 255
        Me.reg24_10.UseVisualStyleBackColor = true
        '
        'reg24_7
        '
        Me.reg24_7.AutoSize = true
        Me.reg24_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_7.Location = New System.Drawing.Point(113, 58)
        Me.reg24_7.Name = "reg24_7"
        Me.reg24_7.Size = New System.Drawing.Size(18, 17)
        Me.reg24_7.TabIndex = 254
        Me.reg24_7.UseVisualStyleBackColor = true
        '
        'reg24_8
        '
        Me.reg24_8.AutoSize = true
        Me.reg24_8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_8.Location = New System.Drawing.Point(102, 58)
        Me.reg24_8.Name = "reg24_8"
        Me.reg24_8.Size = New System.Drawing.Size(18, 17)
        Me.reg24_8.TabIndex = 253
        Me.reg24_8.UseVisualStyleBackColor = true
        '
        'reg24_5
        '
        Me.reg24_5.AutoSize = true
        Me.reg24_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_5.Location = New System.Drawing.Point(18, 40)
        Me.reg24_5.Name = "reg24_5"
        Me.reg24_5.Size = New System.Drawing.Size(18, 17)
        Me.reg24_5.TabIndex = 252
        Me.reg24_5.UseVisualStyleBackColor = true
        '
        'reg24_6
        '
        Me.reg24_6.AutoSize = true
        Me.reg24_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_6.Location = New System.Drawing.Point(6, 40)
        Me.reg24_6.Name = "reg24_6"
        Me.reg24_6.Size = New System.Drawing.Size(18, 17)
        Me.reg24_6.TabIndex = 251
        Me.reg24_6.UseVisualStyleBackColor = true
        '
        'reg24_3
        '
        Me.reg24_3.AutoSize = true
        Me.reg24_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_3.Location = New System.Drawing.Point(113, 40)
        Me.reg24_3.Name = "reg24_3"
        Me.reg24_3.Size = New System.Drawing.Size(18, 17)
        Me.reg24_3.TabIndex = 250
        Me.reg24_3.UseVisualStyleBackColor = true
        '
        'reg24_4
        '
        Me.reg24_4.AutoSize = true
        Me.reg24_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.reg24_4.Location = New System.Drawing.Point(102, 40)
        Me.reg24_4.Name = "reg24_4"
        Me.reg24_4.Size = New System.Drawing.Size(18, 17)
        Me.reg24_4.TabIndex = 249
        Me.reg24_4.UseVisualStyleBackColor = true
        '
        'reg24_2_to_0
        '
        Me.reg24_2_to_0.FormattingEnabled = true
        Me.reg24_2_to_0.Items.AddRange(New Object() {"0: Min Bias", "1: ", "2: ", "3: ", "4: ", "5: ", "6: ", "7: Max Bias"})
        Me.reg24_2_to_0.Location = New System.Drawing.Point(7, 15)
        Me.reg24_2_to_0.Name = "reg24_2_to_0"
        Me.reg24_2_to_0.Size = New System.Drawing.Size(58, 26)
        Me.reg24_2_to_0.TabIndex = 236
        '
        'Label54
        '
        Me.Label54.AutoSize = true
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label54.Location = New System.Drawing.Point(34, 80)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 13)
        Me.Label54.TabIndex = 235
        Me.Label54.Text = "[14:13] output buf"
        '
        'Label53
        '
        Me.Label53.AutoSize = true
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label53.Location = New System.Drawing.Point(131, 80)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 13)
        Me.Label53.TabIndex = 233
        Me.Label53.Text = "[12:11] mixer buf"
        '
        'Label52
        '
        Me.Label52.AutoSize = true
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label52.Location = New System.Drawing.Point(31, 60)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 13)
        Me.Label52.TabIndex = 231
        Me.Label52.Text = "[10:9] Prst Slope"
        '
        'Label51
        '
        Me.Label51.AutoSize = true
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label51.Location = New System.Drawing.Point(131, 62)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(74, 13)
        Me.Label51.TabIndex = 229
        Me.Label51.Text = "[8:7] Presetcal"
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label48.Location = New System.Drawing.Point(41, 42)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 13)
        Me.Label48.TabIndex = 227
        Me.Label48.Text = "[6:5] Limiter"
        '
        'Label49
        '
        Me.Label49.AutoSize = true
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label49.Location = New System.Drawing.Point(131, 42)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 225
        Me.Label49.Text = "[4:3] PLL buf"
        '
        'Label50
        '
        Me.Label50.AutoSize = true
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label50.Location = New System.Drawing.Point(66, 25)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 220
        Me.Label50.Text = "[2:0] VCO bias"
        '
        'cmd_reg_24_write
        '
        Me.cmd_reg_24_write.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_24_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_24_write.Location = New System.Drawing.Point(159, 134)
        Me.cmd_reg_24_write.Name = "cmd_reg_24_write"
        Me.cmd_reg_24_write.Size = New System.Drawing.Size(44, 23)
        Me.cmd_reg_24_write.TabIndex = 205
        Me.cmd_reg_24_write.Text = "Write"
        Me.cmd_reg_24_write.UseVisualStyleBackColor = true
        '
        'cmd_reg_24_read
        '
        Me.cmd_reg_24_read.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmd_reg_24_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_24_read.Location = New System.Drawing.Point(158, 107)
        Me.cmd_reg_24_read.Name = "cmd_reg_24_read"
        Me.cmd_reg_24_read.Size = New System.Drawing.Size(45, 21)
        Me.cmd_reg_24_read.TabIndex = 204
        Me.cmd_reg_24_read.Text = "Read"
        Me.cmd_reg_24_read.UseVisualStyleBackColor = true
        '
        'TabPageReg17h
        '
        Me.TabPageReg17h.BackColor = System.Drawing.Color.LightGray
        Me.TabPageReg17h.Controls.Add(Me.GroupBox22)
        Me.TabPageReg17h.Location = New System.Drawing.Point(4, 157)
        Me.TabPageReg17h.Name = "TabPageReg17h"
        Me.TabPageReg17h.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReg17h.Size = New System.Drawing.Size(236, 357)
        Me.TabPageReg17h.TabIndex = 17
        Me.TabPageReg17h.Text = "17h"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox22.Controls.Add(Me.reg23_17)
        Me.GroupBox22.Controls.Add(Me.reg23_15)
        Me.GroupBox22.Controls.Add(Me.reg23_14)
        Me.GroupBox22.Controls.Add(Me.reg23_13)
        Me.GroupBox22.Controls.Add(Me.reg23_12)
        Me.GroupBox22.Controls.Add(Me.reg23_6)
        Me.GroupBox22.Controls.Add(Me.reg23_18)
        Me.GroupBox22.Controls.Add(Me.reg23_16)
        Me.GroupBox22.Controls.Add(Me.reg23_11)
        Me.GroupBox22.Controls.Add(Me.reg23_10)
        Me.GroupBox22.Controls.Add(Me.reg23_9)
        Me.GroupBox22.Controls.Add(Me.reg23_8)
        Me.GroupBox22.Controls.Add(Me.reg23_7)
        Me.GroupBox22.Controls.Add(Me.reg23_5)
        Me.GroupBox22.Controls.Add(Me.reg23_4)
        Me.GroupBox22.Controls.Add(Me.reg23_3)
        Me.GroupBox22.Controls.Add(Me.reg23_2)
        Me.GroupBox22.Controls.Add(Me.cmd_reg_23_write)
        Me.GroupBox22.Controls.Add(Me.cmd_reg_23_read)
        Me.GroupBox22.Controls.Add(Me.reg23_1)
        Me.GroupBox22.Controls.Add(Me.reg23_0)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(203, 338)
        Me.GroupBox22.TabIndex = 234
        Me.GroupBox22.TabStop = false
        Me.GroupBox22.Text = "Register 17h: VCO IO Modes"
        '
        'reg23_17
        '
        Me.reg23_17.AutoSize = true
        Me.reg23_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.reg23_17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_17.Location = New System.Drawing.Point(14, 272)
        Me.reg23_17.Name = "reg23_17"
        Me.reg23_17.Size = New System.Drawing.Size(150, 17)
        Me.reg23_17.TabIndex = 97
        Me.reg23_17.Text = "17: Manual Limiter enable"
        Me.reg23_17.UseVisualStyleBackColor = true
        '
        'reg23_15
        '
        Me.reg23_15.AutoSize = true
        Me.reg23_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.reg23_15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.reg23_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg23_15.Location = New System.Drawing.Point(14, 241)
        Me.reg23_15.Name = "reg23_15"
        Me.reg23_15.Size = New System.Drawing.Size(180, 17)
        Me.reg23_15.TabIndex = 96
        Me.reg23_15.Text = "15: Manual output buffer enable"
        Me.reg23_15.UseVisualStyleBackColor = true
        '
        'reg23_14
        '
        Me.reg23_14.AutoSize = true
        Me.reg23_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.reg23_14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Call InitializeComponentPart2
        Call InitializeComponentPart3
        Call InitializeComponentPart4
    End Sub
End Class
