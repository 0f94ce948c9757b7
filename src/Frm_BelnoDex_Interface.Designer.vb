Partial Class Frm_BelnoDex_Interface
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_BelnoDex_Interface))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip_Help = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutBelnoDexesizerInterfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperModeRequiresPasswordToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperModeRequiresPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txt_Xtal_Freq = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_Reference_Divider = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_ref_prescaler = New System.Windows.Forms.Label()
        Me.TextBox_ref_prescaler = New System.Windows.Forms.TextBox()
        Me.Button_Copy_to_Reg = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Comparison_Freq = New System.Windows.Forms.TextBox()
        Me.pnl_Accessories = New System.Windows.Forms.Panel()
        Me.Button_vco_gui = New System.Windows.Forms.Button()
        Me.Main_ChipInfo_TextBox = New System.Windows.Forms.TextBox()
        Me.Select_PROD_ID_Button = New System.Windows.Forms.Button()
        Me.Select_CHIP_ID_Button = New System.Windows.Forms.Button()
        Me.Open_Detailed_GUI_Button = New System.Windows.Forms.Button()
        Me.lbl_USB_SN = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button_SPI_Direct_2 = New System.Windows.Forms.Button()
        Me.Button_SPI_Direct_1 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_VCO_Frequency = New System.Windows.Forms.TextBox()
        Me.lbl_VCO_Freq = New System.Windows.Forms.Label()
        Me.cmd_change_freq = New System.Windows.Forms.Button()
        Me.cmd_VCO_Freq_Scan = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox_auto_update = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Ext_Enable_Pins = New System.Windows.Forms.GroupBox()
        Me.CheckBox_LO_SEL = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LO_2_EN = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DisableHistWhenSwitchWindow = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Ext_Pre_Scaler = New System.Windows.Forms.GroupBox()
        Me.Button_set_rf_output_divider = New System.Windows.Forms.Button()
        Me.TextBox_vco_prescaler_e9301 = New System.Windows.Forms.TextBox()
        Me.Label_vco_prescaler_E9301 = New System.Windows.Forms.Label()
        Me.Label_rf_output_divider = New System.Windows.Forms.Label()
        Me.TextBox_rf_output_divider = New System.Windows.Forms.TextBox()
        Me.TextBox_VCO_Mode = New System.Windows.Forms.TextBox()
        Me.radio_divmode_override = New System.Windows.Forms.RadioButton()
        Me.radio_divmode_auto = New System.Windows.Forms.RadioButton()
        Me.txt_vco_to_out_divider = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_vco_to_ps_divider = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_Check_Lock = New System.Windows.Forms.Label()
        Me.Button_Check_Lock = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox_LPF_LUT = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Auto = New System.Windows.Forms.CheckBox()
        Me.Button_write_LPF_Auto_Freq = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox_LPF_Freq_Auto = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox_OUT_freq_from_REG = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_vco_freq_err = New System.Windows.Forms.TextBox()
        Me.Label_Freq_Err = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox_synth_freq_from_REG = New System.Windows.Forms.TextBox()
        Me.TextBox_VCO_freq_from_REG = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ComboBox_Mixer_Power = New System.Windows.Forms.ComboBox()
        Me.Label_Mixer_Power = New System.Windows.Forms.Label()
        Me.Label_rf_pow_boosr = New System.Windows.Forms.Label()
        Me.ComboBox_rf_pow_boos = New System.Windows.Forms.ComboBox()
        Me.CheckBox_div_boost = New System.Windows.Forms.CheckBox()
        Me.CheckBox_auto_BW = New System.Windows.Forms.CheckBox()
        Me.CheckBox_main_exact_freq = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Frac_Mode = New System.Windows.Forms.CheckBox()
        Me.lbl_VCO_Freq_Step = New System.Windows.Forms.Label()
        Me.txt_Freq_Step = New System.Windows.Forms.TextBox()
        Me.Button_VCO_Freq_Dn = New System.Windows.Forms.Button()
        Me.Button_VCO_Freq_UP = New System.Windows.Forms.Button()
        Me.GroupBox_HW_ChipEn_RstB_PIN = New System.Windows.Forms.GroupBox()
        Me.RadioButton_ChipEn_RstB_Pin_0 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ChipEn_RstB_Pin_1 = New System.Windows.Forms.RadioButton()
        Me.Button_LoadHistoryForm = New System.Windows.Forms.Button()
        Me.Button_Revision_History = New System.Windows.Forms.Button()
        Me.Button_TALDAVEX70x_Synth_Diagram = New System.Windows.Forms.Button()
        Me.Button_Frequency_Hop = New System.Windows.Forms.Button()
        Me.Button_Ramp_GUI = New System.Windows.Forms.Button()
        Me.GroupBox_Main = New System.Windows.Forms.GroupBox()
        Me.GroupBox_exact_freq = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_reg_12 = New System.Windows.Forms.TextBox()
        Me.TextBox_f_gcd = New System.Windows.Forms.TextBox()
        Me.TextBox_f_pd = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_LoadRegFile = New System.Windows.Forms.Button()
        Me.Button_SaveRegFile = New System.Windows.Forms.Button()
        Me.Timer_BLink_LoadRegFile = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_main_version = New System.Windows.Forms.Label()
        Me.ToolTip_rf_power_register = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip_Help.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnl_Accessories.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox_Ext_Enable_Pins.SuspendLayout()
        Me.GroupBox_Ext_Pre_Scaler.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox_LPF_LUT.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox_HW_ChipEn_RstB_PIN.SuspendLayout()
        Me.GroupBox_Main.SuspendLayout()
        Me.GroupBox_exact_freq.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuBar
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Name = "Label2"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip_Help
        '
        Me.MenuStrip_Help.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip_Help.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1})
        resources.ApplyResources(Me.MenuStrip_Help, "MenuStrip_Help")
        Me.MenuStrip_Help.Name = "MenuStrip_Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutBelnoDexesizerInterfaceToolStripMenuItem, Me.DeveloperModeRequiresPasswordToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'AboutBelnoDexesizerInterfaceToolStripMenuItem
        '
        Me.AboutBelnoDexesizerInterfaceToolStripMenuItem.Name = "AboutBelnoDexesizerInterfaceToolStripMenuItem"
        resources.ApplyResources(Me.AboutBelnoDexesizerInterfaceToolStripMenuItem, "AboutBelnoDexesizerInterfaceToolStripMenuItem")
        '
        'DeveloperModeRequiresPasswordToolStripMenuItem1
        '
        Me.DeveloperModeRequiresPasswordToolStripMenuItem1.Name = "DeveloperModeRequiresPasswordToolStripMenuItem1"
        resources.ApplyResources(Me.DeveloperModeRequiresPasswordToolStripMenuItem1, "DeveloperModeRequiresPasswordToolStripMenuItem1")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.DeveloperModeRequiresPasswordToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'DeveloperModeRequiresPasswordToolStripMenuItem
        '
        Me.DeveloperModeRequiresPasswordToolStripMenuItem.Name = "DeveloperModeRequiresPasswordToolStripMenuItem"
        resources.ApplyResources(Me.DeveloperModeRequiresPasswordToolStripMenuItem, "DeveloperModeRequiresPasswordToolStripMenuItem")
        '
        'txt_Xtal_Freq
        '
        Me.txt_Xtal_Freq.AcceptsReturn = True
        resources.ApplyResources(Me.txt_Xtal_Freq, "txt_Xtal_Freq")
        Me.txt_Xtal_Freq.Name = "txt_Xtal_Freq"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txt_Reference_Divider
        '
        resources.ApplyResources(Me.txt_Reference_Divider, "txt_Reference_Divider")
        Me.txt_Reference_Divider.Name = "txt_Reference_Divider"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label_ref_prescaler)
        Me.Panel1.Controls.Add(Me.TextBox_ref_prescaler)
        Me.Panel1.Controls.Add(Me.Button_Copy_to_Reg)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txt_Comparison_Freq)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txt_Xtal_Freq)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txt_Reference_Divider)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Label_ref_prescaler
        '
        resources.ApplyResources(Me.Label_ref_prescaler, "Label_ref_prescaler")
        Me.Label_ref_prescaler.Name = "Label_ref_prescaler"
        '
        'TextBox_ref_prescaler
        '
        resources.ApplyResources(Me.TextBox_ref_prescaler, "TextBox_ref_prescaler")
        Me.TextBox_ref_prescaler.Name = "TextBox_ref_prescaler"
        '
        'Button_Copy_to_Reg
        '
        resources.ApplyResources(Me.Button_Copy_to_Reg, "Button_Copy_to_Reg")
        Me.Button_Copy_to_Reg.Name = "Button_Copy_to_Reg"
        Me.Button_Copy_to_Reg.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txt_Comparison_Freq
        '
        resources.ApplyResources(Me.txt_Comparison_Freq, "txt_Comparison_Freq")
        Me.txt_Comparison_Freq.Name = "txt_Comparison_Freq"
        Me.txt_Comparison_Freq.ReadOnly = True
        '
        'pnl_Accessories
        '
        Me.pnl_Accessories.BackColor = System.Drawing.Color.Gainsboro
        Me.pnl_Accessories.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Accessories.Controls.Add(Me.Button_vco_gui)
        Me.pnl_Accessories.Controls.Add(Me.Main_ChipInfo_TextBox)
        Me.pnl_Accessories.Controls.Add(Me.Select_PROD_ID_Button)
        Me.pnl_Accessories.Controls.Add(Me.Select_CHIP_ID_Button)
        Me.pnl_Accessories.Controls.Add(Me.Open_Detailed_GUI_Button)
        Me.pnl_Accessories.Controls.Add(Me.lbl_USB_SN)
        Me.pnl_Accessories.Controls.Add(Me.Label7)
        resources.ApplyResources(Me.pnl_Accessories, "pnl_Accessories")
        Me.pnl_Accessories.Name = "pnl_Accessories"
        '
        'Button_vco_gui
        '
        resources.ApplyResources(Me.Button_vco_gui, "Button_vco_gui")
        Me.Button_vco_gui.Name = "Button_vco_gui"
        Me.Button_vco_gui.UseVisualStyleBackColor = True
        '
        'Main_ChipInfo_TextBox
        '
        resources.ApplyResources(Me.Main_ChipInfo_TextBox, "Main_ChipInfo_TextBox")
        Me.Main_ChipInfo_TextBox.Name = "Main_ChipInfo_TextBox"
        '
        'Select_PROD_ID_Button
        '
        resources.ApplyResources(Me.Select_PROD_ID_Button, "Select_PROD_ID_Button")
        Me.Select_PROD_ID_Button.Name = "Select_PROD_ID_Button"
        Me.Select_PROD_ID_Button.UseVisualStyleBackColor = True
        '
        'Select_CHIP_ID_Button
        '
        resources.ApplyResources(Me.Select_CHIP_ID_Button, "Select_CHIP_ID_Button")
        Me.Select_CHIP_ID_Button.Name = "Select_CHIP_ID_Button"
        Me.Select_CHIP_ID_Button.UseVisualStyleBackColor = True
        '
        'Open_Detailed_GUI_Button
        '
        resources.ApplyResources(Me.Open_Detailed_GUI_Button, "Open_Detailed_GUI_Button")
        Me.Open_Detailed_GUI_Button.Name = "Open_Detailed_GUI_Button"
        Me.Open_Detailed_GUI_Button.UseVisualStyleBackColor = True
        '
        'lbl_USB_SN
        '
        resources.ApplyResources(Me.lbl_USB_SN, "lbl_USB_SN")
        Me.lbl_USB_SN.ForeColor = System.Drawing.Color.Black
        Me.lbl_USB_SN.Name = "lbl_USB_SN"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Name = "Label7"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Button_SPI_Direct_2)
        Me.Panel4.Controls.Add(Me.Button_SPI_Direct_1)
        Me.Panel4.Controls.Add(Me.Label24)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Button_SPI_Direct_2
        '
        resources.ApplyResources(Me.Button_SPI_Direct_2, "Button_SPI_Direct_2")
        Me.Button_SPI_Direct_2.Name = "Button_SPI_Direct_2"
        Me.Button_SPI_Direct_2.UseVisualStyleBackColor = True
        '
        'Button_SPI_Direct_1
        '
        resources.ApplyResources(Me.Button_SPI_Direct_1, "Button_SPI_Direct_1")
        Me.Button_SPI_Direct_1.Name = "Button_SPI_Direct_1"
        Me.Button_SPI_Direct_1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Name = "Label24"
        '
        'txt_VCO_Frequency
        '
        resources.ApplyResources(Me.txt_VCO_Frequency, "txt_VCO_Frequency")
        Me.txt_VCO_Frequency.Name = "txt_VCO_Frequency"
        '
        'lbl_VCO_Freq
        '
        resources.ApplyResources(Me.lbl_VCO_Freq, "lbl_VCO_Freq")
        Me.lbl_VCO_Freq.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_VCO_Freq.Name = "lbl_VCO_Freq"
        '
        'cmd_change_freq
        '
        resources.ApplyResources(Me.cmd_change_freq, "cmd_change_freq")
        Me.cmd_change_freq.Name = "cmd_change_freq"
        Me.cmd_change_freq.UseVisualStyleBackColor = True
        '
        'cmd_VCO_Freq_Scan
        '
        Me.cmd_VCO_Freq_Scan.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.cmd_VCO_Freq_Scan, "cmd_VCO_Freq_Scan")
        Me.cmd_VCO_Freq_Scan.Name = "cmd_VCO_Freq_Scan"
        Me.cmd_VCO_Freq_Scan.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.CheckBox_auto_update)
        Me.Panel2.Controls.Add(Me.GroupBox_Ext_Enable_Pins)
        Me.Panel2.Controls.Add(Me.CheckBox_DisableHistWhenSwitchWindow)
        Me.Panel2.Controls.Add(Me.GroupBox_Ext_Pre_Scaler)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.GroupBox_HW_ChipEn_RstB_PIN)
        Me.Panel2.Controls.Add(Me.Button_LoadHistoryForm)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'CheckBox_auto_update
        '
        resources.ApplyResources(Me.CheckBox_auto_update, "CheckBox_auto_update")
        Me.CheckBox_auto_update.Checked = True
        Me.CheckBox_auto_update.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_auto_update.Name = "CheckBox_auto_update"
        Me.CheckBox_auto_update.UseVisualStyleBackColor = True
        '
        'GroupBox_Ext_Enable_Pins
        '
        Me.GroupBox_Ext_Enable_Pins.Controls.Add(Me.CheckBox_LO_SEL)
        Me.GroupBox_Ext_Enable_Pins.Controls.Add(Me.CheckBox_LO_2_EN)
        resources.ApplyResources(Me.GroupBox_Ext_Enable_Pins, "GroupBox_Ext_Enable_Pins")
        Me.GroupBox_Ext_Enable_Pins.Name = "GroupBox_Ext_Enable_Pins"
        Me.GroupBox_Ext_Enable_Pins.TabStop = False
        '
        'CheckBox_LO_SEL
        '
        resources.ApplyResources(Me.CheckBox_LO_SEL, "CheckBox_LO_SEL")
        Me.CheckBox_LO_SEL.Name = "CheckBox_LO_SEL"
        Me.CheckBox_LO_SEL.UseVisualStyleBackColor = True
        '
        'CheckBox_LO_2_EN
        '
        resources.ApplyResources(Me.CheckBox_LO_2_EN, "CheckBox_LO_2_EN")
        Me.CheckBox_LO_2_EN.Name = "CheckBox_LO_2_EN"
        Me.CheckBox_LO_2_EN.UseVisualStyleBackColor = True
        '
        'CheckBox_DisableHistWhenSwitchWindow
        '
        resources.ApplyResources(Me.CheckBox_DisableHistWhenSwitchWindow, "CheckBox_DisableHistWhenSwitchWindow")
        Me.CheckBox_DisableHistWhenSwitchWindow.Name = "CheckBox_DisableHistWhenSwitchWindow"
        Me.CheckBox_DisableHistWhenSwitchWindow.UseVisualStyleBackColor = True
        '
        'GroupBox_Ext_Pre_Scaler
        '
        Me.GroupBox_Ext_Pre_Scaler.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.Button_set_rf_output_divider)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.TextBox_vco_prescaler_e9301)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.Label_vco_prescaler_E9301)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.Label_rf_output_divider)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.TextBox_rf_output_divider)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.TextBox_VCO_Mode)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.radio_divmode_override)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.radio_divmode_auto)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.txt_vco_to_out_divider)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.Label17)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.Label18)
        Me.GroupBox_Ext_Pre_Scaler.Controls.Add(Me.txt_vco_to_ps_divider)
        resources.ApplyResources(Me.GroupBox_Ext_Pre_Scaler, "GroupBox_Ext_Pre_Scaler")
        Me.GroupBox_Ext_Pre_Scaler.Name = "GroupBox_Ext_Pre_Scaler"
        Me.GroupBox_Ext_Pre_Scaler.TabStop = False
        '
        'Button_set_rf_output_divider
        '
        resources.ApplyResources(Me.Button_set_rf_output_divider, "Button_set_rf_output_divider")
        Me.Button_set_rf_output_divider.Name = "Button_set_rf_output_divider"
        Me.Button_set_rf_output_divider.UseVisualStyleBackColor = True
        '
        'TextBox_vco_prescaler_e9301
        '
        resources.ApplyResources(Me.TextBox_vco_prescaler_e9301, "TextBox_vco_prescaler_e9301")
        Me.TextBox_vco_prescaler_e9301.Name = "TextBox_vco_prescaler_e9301"
        '
        'Label_vco_prescaler_E9301
        '
        resources.ApplyResources(Me.Label_vco_prescaler_E9301, "Label_vco_prescaler_E9301")
        Me.Label_vco_prescaler_E9301.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_vco_prescaler_E9301.Name = "Label_vco_prescaler_E9301"
        '
        'Label_rf_output_divider
        '
        resources.ApplyResources(Me.Label_rf_output_divider, "Label_rf_output_divider")
        Me.Label_rf_output_divider.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_rf_output_divider.Name = "Label_rf_output_divider"
        '
        'TextBox_rf_output_divider
        '
        resources.ApplyResources(Me.TextBox_rf_output_divider, "TextBox_rf_output_divider")
        Me.TextBox_rf_output_divider.Name = "TextBox_rf_output_divider"
        '
        'TextBox_VCO_Mode
        '
        Me.TextBox_VCO_Mode.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox_VCO_Mode.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox_VCO_Mode, "TextBox_VCO_Mode")
        Me.TextBox_VCO_Mode.Name = "TextBox_VCO_Mode"
        Me.TextBox_VCO_Mode.ReadOnly = True
        Me.TextBox_VCO_Mode.TabStop = False
        '
        'radio_divmode_override
        '
        resources.ApplyResources(Me.radio_divmode_override, "radio_divmode_override")
        Me.radio_divmode_override.Name = "radio_divmode_override"
        Me.radio_divmode_override.TabStop = True
        Me.radio_divmode_override.UseVisualStyleBackColor = True
        '
        'radio_divmode_auto
        '
        resources.ApplyResources(Me.radio_divmode_auto, "radio_divmode_auto")
        Me.radio_divmode_auto.Name = "radio_divmode_auto"
        Me.radio_divmode_auto.TabStop = True
        Me.radio_divmode_auto.UseVisualStyleBackColor = True
        '
        'txt_vco_to_out_divider
        '
        resources.ApplyResources(Me.txt_vco_to_out_divider, "txt_vco_to_out_divider")
        Me.txt_vco_to_out_divider.Name = "txt_vco_to_out_divider"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label18.Name = "Label18"
        '
        'txt_vco_to_ps_divider
        '
        resources.ApplyResources(Me.txt_vco_to_ps_divider, "txt_vco_to_ps_divider")
        Me.txt_vco_to_ps_divider.Name = "txt_vco_to_ps_divider"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.Label_Check_Lock)
        Me.GroupBox1.Controls.Add(Me.Button_Check_Lock)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label_Check_Lock
        '
        resources.ApplyResources(Me.Label_Check_Lock, "Label_Check_Lock")
        Me.Label_Check_Lock.BackColor = System.Drawing.Color.Gray
        Me.Label_Check_Lock.Name = "Label_Check_Lock"
        '
        'Button_Check_Lock
        '
        resources.ApplyResources(Me.Button_Check_Lock, "Button_Check_Lock")
        Me.Button_Check_Lock.Name = "Button_Check_Lock"
        Me.Button_Check_Lock.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.GroupBox_LPF_LUT)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.TextBox_OUT_freq_from_REG)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.txt_vco_freq_err)
        Me.Panel6.Controls.Add(Me.Label_Freq_Err)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.TextBox_synth_freq_from_REG)
        Me.Panel6.Controls.Add(Me.TextBox_VCO_freq_from_REG)
        Me.Panel6.Controls.Add(Me.Label21)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'GroupBox_LPF_LUT
        '
        Me.GroupBox_LPF_LUT.Controls.Add(Me.CheckBox_Auto)
        Me.GroupBox_LPF_LUT.Controls.Add(Me.Button_write_LPF_Auto_Freq)
        Me.GroupBox_LPF_LUT.Controls.Add(Me.Label15)
        Me.GroupBox_LPF_LUT.Controls.Add(Me.ComboBox_LPF_Freq_Auto)
        resources.ApplyResources(Me.GroupBox_LPF_LUT, "GroupBox_LPF_LUT")
        Me.GroupBox_LPF_LUT.Name = "GroupBox_LPF_LUT"
        Me.GroupBox_LPF_LUT.TabStop = False
        '
        'CheckBox_Auto
        '
        resources.ApplyResources(Me.CheckBox_Auto, "CheckBox_Auto")
        Me.CheckBox_Auto.Name = "CheckBox_Auto"
        Me.CheckBox_Auto.UseVisualStyleBackColor = True
        '
        'Button_write_LPF_Auto_Freq
        '
        resources.ApplyResources(Me.Button_write_LPF_Auto_Freq, "Button_write_LPF_Auto_Freq")
        Me.Button_write_LPF_Auto_Freq.Name = "Button_write_LPF_Auto_Freq"
        Me.Button_write_LPF_Auto_Freq.UseVisualStyleBackColor = True
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'ComboBox_LPF_Freq_Auto
        '
        Me.ComboBox_LPF_Freq_Auto.FormattingEnabled = True
        Me.ComboBox_LPF_Freq_Auto.Items.AddRange(New Object() {resources.GetString("ComboBox_LPF_Freq_Auto.Items"), resources.GetString("ComboBox_LPF_Freq_Auto.Items1"), resources.GetString("ComboBox_LPF_Freq_Auto.Items2"), resources.GetString("ComboBox_LPF_Freq_Auto.Items3"), resources.GetString("ComboBox_LPF_Freq_Auto.Items4"), resources.GetString("ComboBox_LPF_Freq_Auto.Items5"), resources.GetString("ComboBox_LPF_Freq_Auto.Items6"), resources.GetString("ComboBox_LPF_Freq_Auto.Items7"), resources.GetString("ComboBox_LPF_Freq_Auto.Items8"), resources.GetString("ComboBox_LPF_Freq_Auto.Items9"), resources.GetString("ComboBox_LPF_Freq_Auto.Items10"), resources.GetString("ComboBox_LPF_Freq_Auto.Items11"), resources.GetString("ComboBox_LPF_Freq_Auto.Items12"), resources.GetString("ComboBox_LPF_Freq_Auto.Items13"), resources.GetString("ComboBox_LPF_Freq_Auto.Items14"), resources.GetString("ComboBox_LPF_Freq_Auto.Items15")})
        resources.ApplyResources(Me.ComboBox_LPF_Freq_Auto, "ComboBox_LPF_Freq_Auto")
        Me.ComboBox_LPF_Freq_Auto.Name = "ComboBox_LPF_Freq_Auto"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label25.Name = "Label25"
        '
        'TextBox_OUT_freq_from_REG
        '
        resources.ApplyResources(Me.TextBox_OUT_freq_from_REG, "TextBox_OUT_freq_from_REG")
        Me.TextBox_OUT_freq_from_REG.Name = "TextBox_OUT_freq_from_REG"
        Me.TextBox_OUT_freq_from_REG.ReadOnly = True
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label19.Name = "Label19"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label23.Name = "Label23"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label16.Name = "Label16"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label22.Name = "Label22"
        '
        'txt_vco_freq_err
        '
        resources.ApplyResources(Me.txt_vco_freq_err, "txt_vco_freq_err")
        Me.txt_vco_freq_err.Name = "txt_vco_freq_err"
        Me.txt_vco_freq_err.ReadOnly = True
        '
        'Label_Freq_Err
        '
        resources.ApplyResources(Me.Label_Freq_Err, "Label_Freq_Err")
        Me.Label_Freq_Err.Name = "Label_Freq_Err"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label20.Name = "Label20"
        '
        'TextBox_synth_freq_from_REG
        '
        resources.ApplyResources(Me.TextBox_synth_freq_from_REG, "TextBox_synth_freq_from_REG")
        Me.TextBox_synth_freq_from_REG.Name = "TextBox_synth_freq_from_REG"
        Me.TextBox_synth_freq_from_REG.ReadOnly = True
        '
        'TextBox_VCO_freq_from_REG
        '
        resources.ApplyResources(Me.TextBox_VCO_freq_from_REG, "TextBox_VCO_freq_from_REG")
        Me.TextBox_VCO_freq_from_REG.Name = "TextBox_VCO_freq_from_REG"
        Me.TextBox_VCO_freq_from_REG.ReadOnly = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label21.Name = "Label21"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.ComboBox_Mixer_Power)
        Me.Panel5.Controls.Add(Me.Label_Mixer_Power)
        Me.Panel5.Controls.Add(Me.Label_rf_pow_boosr)
        Me.Panel5.Controls.Add(Me.ComboBox_rf_pow_boos)
        Me.Panel5.Controls.Add(Me.CheckBox_div_boost)
        Me.Panel5.Controls.Add(Me.CheckBox_auto_BW)
        Me.Panel5.Controls.Add(Me.CheckBox_main_exact_freq)
        Me.Panel5.Controls.Add(Me.lbl_VCO_Freq)
        Me.Panel5.Controls.Add(Me.txt_VCO_Frequency)
        Me.Panel5.Controls.Add(Me.cmd_change_freq)
        Me.Panel5.Controls.Add(Me.CheckBox_Frac_Mode)
        Me.Panel5.Controls.Add(Me.lbl_VCO_Freq_Step)
        Me.Panel5.Controls.Add(Me.txt_Freq_Step)
        Me.Panel5.Controls.Add(Me.Button_VCO_Freq_Dn)
        Me.Panel5.Controls.Add(Me.Button_VCO_Freq_UP)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'ComboBox_Mixer_Power
        '
        Me.ComboBox_Mixer_Power.FormattingEnabled = True
        Me.ComboBox_Mixer_Power.Items.AddRange(New Object() {resources.GetString("ComboBox_Mixer_Power.Items"), resources.GetString("ComboBox_Mixer_Power.Items1"), resources.GetString("ComboBox_Mixer_Power.Items2"), resources.GetString("ComboBox_Mixer_Power.Items3")})
        resources.ApplyResources(Me.ComboBox_Mixer_Power, "ComboBox_Mixer_Power")
        Me.ComboBox_Mixer_Power.Name = "ComboBox_Mixer_Power"
        '
        'Label_Mixer_Power
        '
        resources.ApplyResources(Me.Label_Mixer_Power, "Label_Mixer_Power")
        Me.Label_Mixer_Power.Name = "Label_Mixer_Power"
        '
        'Label_rf_pow_boosr
        '
        resources.ApplyResources(Me.Label_rf_pow_boosr, "Label_rf_pow_boosr")
        Me.Label_rf_pow_boosr.Name = "Label_rf_pow_boosr"
        '
        'ComboBox_rf_pow_boos
        '
        Me.ComboBox_rf_pow_boos.FormattingEnabled = True
        Me.ComboBox_rf_pow_boos.Items.AddRange(New Object() {resources.GetString("ComboBox_rf_pow_boos.Items"), resources.GetString("ComboBox_rf_pow_boos.Items1"), resources.GetString("ComboBox_rf_pow_boos.Items2"), resources.GetString("ComboBox_rf_pow_boos.Items3")})
        resources.ApplyResources(Me.ComboBox_rf_pow_boos, "ComboBox_rf_pow_boos")
        Me.ComboBox_rf_pow_boos.Name = "ComboBox_rf_pow_boos"
        '
        'CheckBox_div_boost
        '
        resources.ApplyResources(Me.CheckBox_div_boost, "CheckBox_div_boost")
        Me.CheckBox_div_boost.Name = "CheckBox_div_boost"
        Me.CheckBox_div_boost.UseVisualStyleBackColor = True
        '
        'CheckBox_auto_BW
        '
        resources.ApplyResources(Me.CheckBox_auto_BW, "CheckBox_auto_BW")
        Me.CheckBox_auto_BW.Name = "CheckBox_auto_BW"
        Me.CheckBox_auto_BW.UseVisualStyleBackColor = True
        '
        'CheckBox_main_exact_freq
        '
        resources.ApplyResources(Me.CheckBox_main_exact_freq, "CheckBox_main_exact_freq")
        Me.CheckBox_main_exact_freq.Name = "CheckBox_main_exact_freq"
        Me.CheckBox_main_exact_freq.UseVisualStyleBackColor = True
        '
        'CheckBox_Frac_Mode
        '
        resources.ApplyResources(Me.CheckBox_Frac_Mode, "CheckBox_Frac_Mode")
        Me.CheckBox_Frac_Mode.Checked = True
        Me.CheckBox_Frac_Mode.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox_Frac_Mode.Name = "CheckBox_Frac_Mode"
        Me.CheckBox_Frac_Mode.UseVisualStyleBackColor = True
        '
        'lbl_VCO_Freq_Step
        '
        resources.ApplyResources(Me.lbl_VCO_Freq_Step, "lbl_VCO_Freq_Step")
        Me.lbl_VCO_Freq_Step.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_VCO_Freq_Step.Name = "lbl_VCO_Freq_Step"
        '
        'txt_Freq_Step
        '
        resources.ApplyResources(Me.txt_Freq_Step, "txt_Freq_Step")
        Me.txt_Freq_Step.Name = "txt_Freq_Step"
        '
        'Button_VCO_Freq_Dn
        '
        resources.ApplyResources(Me.Button_VCO_Freq_Dn, "Button_VCO_Freq_Dn")
        Me.Button_VCO_Freq_Dn.Name = "Button_VCO_Freq_Dn"
        Me.Button_VCO_Freq_Dn.UseVisualStyleBackColor = True
        '
        'Button_VCO_Freq_UP
        '
        resources.ApplyResources(Me.Button_VCO_Freq_UP, "Button_VCO_Freq_UP")
        Me.Button_VCO_Freq_UP.Name = "Button_VCO_Freq_UP"
        Me.Button_VCO_Freq_UP.UseVisualStyleBackColor = True
        '
        'GroupBox_HW_ChipEn_RstB_PIN
        '
        Me.GroupBox_HW_ChipEn_RstB_PIN.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox_HW_ChipEn_RstB_PIN.Controls.Add(Me.RadioButton_ChipEn_RstB_Pin_0)
        Me.GroupBox_HW_ChipEn_RstB_PIN.Controls.Add(Me.RadioButton_ChipEn_RstB_Pin_1)
        Me.GroupBox_HW_ChipEn_RstB_PIN.ForeColor = System.Drawing.SystemColors.Desktop
        resources.ApplyResources(Me.GroupBox_HW_ChipEn_RstB_PIN, "GroupBox_HW_ChipEn_RstB_PIN")
        Me.GroupBox_HW_ChipEn_RstB_PIN.Name = "GroupBox_HW_ChipEn_RstB_PIN"
        Me.GroupBox_HW_ChipEn_RstB_PIN.TabStop = False
        '
        'RadioButton_ChipEn_RstB_Pin_0
        '
        resources.ApplyResources(Me.RadioButton_ChipEn_RstB_Pin_0, "RadioButton_ChipEn_RstB_Pin_0")
        Me.RadioButton_ChipEn_RstB_Pin_0.Name = "RadioButton_ChipEn_RstB_Pin_0"
        Me.RadioButton_ChipEn_RstB_Pin_0.TabStop = True
        Me.RadioButton_ChipEn_RstB_Pin_0.UseVisualStyleBackColor = True
        '
        'RadioButton_ChipEn_RstB_Pin_1
        '
        resources.ApplyResources(Me.RadioButton_ChipEn_RstB_Pin_1, "RadioButton_ChipEn_RstB_Pin_1")
        Me.RadioButton_ChipEn_RstB_Pin_1.Name = "RadioButton_ChipEn_RstB_Pin_1"
        Me.RadioButton_ChipEn_RstB_Pin_1.TabStop = True
        Me.RadioButton_ChipEn_RstB_Pin_1.UseVisualStyleBackColor = True
        '
        'Button_LoadHistoryForm
        '
        resources.ApplyResources(Me.Button_LoadHistoryForm, "Button_LoadHistoryForm")
        Me.Button_LoadHistoryForm.Name = "Button_LoadHistoryForm"
        Me.Button_LoadHistoryForm.UseVisualStyleBackColor = True
        '
        'Button_Revision_History
        '
        resources.ApplyResources(Me.Button_Revision_History, "Button_Revision_History")
        Me.Button_Revision_History.Name = "Button_Revision_History"
        Me.Button_Revision_History.UseVisualStyleBackColor = True
        '
        'Button_TALDAVEX70x_Synth_Diagram
        '
        resources.ApplyResources(Me.Button_TALDAVEX70x_Synth_Diagram, "Button_TALDAVEX70x_Synth_Diagram")
        Me.Button_TALDAVEX70x_Synth_Diagram.Name = "Button_TALDAVEX70x_Synth_Diagram"
        Me.Button_TALDAVEX70x_Synth_Diagram.UseVisualStyleBackColor = True
        '
        'Button_Frequency_Hop
        '
        resources.ApplyResources(Me.Button_Frequency_Hop, "Button_Frequency_Hop")
        Me.Button_Frequency_Hop.Name = "Button_Frequency_Hop"
        Me.Button_Frequency_Hop.UseVisualStyleBackColor = True
        '
        'Button_Ramp_GUI
        '
        resources.ApplyResources(Me.Button_Ramp_GUI, "Button_Ramp_GUI")
        Me.Button_Ramp_GUI.Name = "Button_Ramp_GUI"
        Me.Button_Ramp_GUI.UseVisualStyleBackColor = True
        '
        'GroupBox_Main
        '
        Me.GroupBox_Main.Controls.Add(Me.GroupBox_exact_freq)
        Me.GroupBox_Main.Controls.Add(Me.Panel3)
        Me.GroupBox_Main.Controls.Add(Me.Panel4)
        Me.GroupBox_Main.Controls.Add(Me.pnl_Accessories)
        Me.GroupBox_Main.Controls.Add(Me.Panel2)
        Me.GroupBox_Main.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.GroupBox_Main, "GroupBox_Main")
        Me.GroupBox_Main.Name = "GroupBox_Main"
        Me.GroupBox_Main.TabStop = False
        '
        'GroupBox_exact_freq
        '
        Me.GroupBox_exact_freq.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox_exact_freq.Controls.Add(Me.Label14)
        Me.GroupBox_exact_freq.Controls.Add(Me.Label13)
        Me.GroupBox_exact_freq.Controls.Add(Me.Label12)
        Me.GroupBox_exact_freq.Controls.Add(Me.TextBox_reg_12)
        Me.GroupBox_exact_freq.Controls.Add(Me.TextBox_f_gcd)
        Me.GroupBox_exact_freq.Controls.Add(Me.TextBox_f_pd)
        Me.GroupBox_exact_freq.Controls.Add(Me.Label11)
        Me.GroupBox_exact_freq.Controls.Add(Me.Label10)
        Me.GroupBox_exact_freq.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.GroupBox_exact_freq, "GroupBox_exact_freq")
        Me.GroupBox_exact_freq.Name = "GroupBox_exact_freq"
        Me.GroupBox_exact_freq.TabStop = False
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TextBox_reg_12
        '
        resources.ApplyResources(Me.TextBox_reg_12, "TextBox_reg_12")
        Me.TextBox_reg_12.Name = "TextBox_reg_12"
        Me.TextBox_reg_12.ReadOnly = True
        '
        'TextBox_f_gcd
        '
        resources.ApplyResources(Me.TextBox_f_gcd, "TextBox_f_gcd")
        Me.TextBox_f_gcd.Name = "TextBox_f_gcd"
        Me.TextBox_f_gcd.ReadOnly = True
        '
        'TextBox_f_pd
        '
        resources.ApplyResources(Me.TextBox_f_pd, "TextBox_f_pd")
        Me.TextBox_f_pd.Name = "TextBox_f_pd"
        Me.TextBox_f_pd.ReadOnly = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Button_Ramp_GUI)
        Me.Panel3.Controls.Add(Me.Button_TALDAVEX70x_Synth_Diagram)
        Me.Panel3.Controls.Add(Me.Button_Frequency_Hop)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.cmd_VCO_Freq_Scan)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Name = "Label8"
        '
        'Button_LoadRegFile
        '
        resources.ApplyResources(Me.Button_LoadRegFile, "Button_LoadRegFile")
        Me.Button_LoadRegFile.ForeColor = System.Drawing.Color.Red
        Me.Button_LoadRegFile.Name = "Button_LoadRegFile"
        Me.Button_LoadRegFile.UseVisualStyleBackColor = True
        '
        'Button_SaveRegFile
        '
        resources.ApplyResources(Me.Button_SaveRegFile, "Button_SaveRegFile")
        Me.Button_SaveRegFile.ForeColor = System.Drawing.Color.Black
        Me.Button_SaveRegFile.Name = "Button_SaveRegFile"
        Me.Button_SaveRegFile.UseVisualStyleBackColor = True
        '
        'Timer_BLink_LoadRegFile
        '
        Me.Timer_BLink_LoadRegFile.Enabled = True
        Me.Timer_BLink_LoadRegFile.Interval = 250
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label_main_version
        '
        resources.ApplyResources(Me.Label_main_version, "Label_main_version")
        Me.Label_main_version.BackColor = System.Drawing.Color.White
        Me.Label_main_version.Name = "Label_main_version"
        '
        'ToolTip_rf_power_register
        '
        Me.ToolTip_rf_power_register.ForeColor = System.Drawing.Color.Black
        '
        'Frm_BelnoDex_Interface
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Controls.Add(Me.Label_main_version)
        Me.Controls.Add(Me.Button_SaveRegFile)
        Me.Controls.Add(Me.Button_LoadRegFile)
        Me.Controls.Add(Me.GroupBox_Main)
        Me.Controls.Add(Me.Button_Revision_History)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip_Help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip_Help
        Me.MaximizeBox = False
        Me.Name = "Frm_BelnoDex_Interface"
        Me.MenuStrip_Help.ResumeLayout(False)
        Me.MenuStrip_Help.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnl_Accessories.ResumeLayout(False)
        Me.pnl_Accessories.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox_Ext_Enable_Pins.ResumeLayout(False)
        Me.GroupBox_Ext_Enable_Pins.PerformLayout()
        Me.GroupBox_Ext_Pre_Scaler.ResumeLayout(False)
        Me.GroupBox_Ext_Pre_Scaler.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox_LPF_LUT.ResumeLayout(False)
        Me.GroupBox_LPF_LUT.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox_HW_ChipEn_RstB_PIN.ResumeLayout(False)
        Me.GroupBox_HW_ChipEn_RstB_PIN.PerformLayout()
        Me.GroupBox_Main.ResumeLayout(False)
        Me.GroupBox_exact_freq.ResumeLayout(False)
        Me.GroupBox_exact_freq.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
