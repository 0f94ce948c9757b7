<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EFROM_interface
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EFROM_interface))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.edit_rom_box = New System.Windows.Forms.RichTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.save_romfile = New System.Windows.Forms.Button()
        Me.load_romfile = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.prog_mode = New System.Windows.Forms.ComboBox()
        Me.translate_rom_box = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.prog_box = New System.Windows.Forms.Button()
        Me.rom_format_box = New System.Windows.Forms.RichTextBox()
        Me.mcode_box = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.read_efrom_all = New System.Windows.Forms.Button()
        Me.rom_read_asm = New System.Windows.Forms.RichTextBox()
        Me.rom_read_raw = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.reg28_7_to_0_rd = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_28_read = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.reg13_9_to_8 = New System.Windows.Forms.ComboBox()
        Me.reg13_3_to_0 = New System.Windows.Forms.ComboBox()
        Me.reg13_7_to_4 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.reg13_18_to_16 = New System.Windows.Forms.ComboBox()
        Me.reg13_13 = New System.Windows.Forms.CheckBox()
        Me.reg13_12 = New System.Windows.Forms.CheckBox()
        Me.reg13_11 = New System.Windows.Forms.CheckBox()
        Me.reg13_10 = New System.Windows.Forms.CheckBox()
        Me.reg13_23 = New System.Windows.Forms.CheckBox()
        Me.reg13_22 = New System.Windows.Forms.CheckBox()
        Me.reg13_21 = New System.Windows.Forms.CheckBox()
        Me.reg13_20 = New System.Windows.Forms.CheckBox()
        Me.reg13_19 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_13_write = New System.Windows.Forms.Button()
        Me.cmd_reg_13_read = New System.Windows.Forms.Button()
        Me.reg13_15 = New System.Windows.Forms.CheckBox()
        Me.reg13_14 = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.reg28_7_to_0 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_28_write = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.reg30_5 = New System.Windows.Forms.CheckBox()
        Me.reg30_4 = New System.Windows.Forms.CheckBox()
        Me.reg30_3 = New System.Windows.Forms.CheckBox()
        Me.reg30_2 = New System.Windows.Forms.CheckBox()
        Me.reg30_1 = New System.Windows.Forms.CheckBox()
        Me.reg30_0 = New System.Windows.Forms.CheckBox()
        Me.reg29_0 = New System.Windows.Forms.CheckBox()
        Me.cmd_reg_2930_write = New System.Windows.Forms.Button()
        Me.cmd_reg_2930_read = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.reg31_23_to_16 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.reg31_15_to_8 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reg31_7_to_4 = New System.Windows.Forms.ComboBox()
        Me.cmd_reg_31_read = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.reg31_3_to_0 = New System.Windows.Forms.ComboBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(9, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(635, 92)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 240
        Me.PictureBox1.TabStop = False
        '
        'edit_rom_box
        '
        Me.edit_rom_box.Location = New System.Drawing.Point(4, 65)
        Me.edit_rom_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.edit_rom_box.Name = "edit_rom_box"
        Me.edit_rom_box.Size = New System.Drawing.Size(688, 309)
        Me.edit_rom_box.TabIndex = 241
        Me.edit_rom_box.Text = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(536, 105)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(712, 763)
        Me.TabControl1.TabIndex = 242
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.save_romfile)
        Me.TabPage1.Controls.Add(Me.load_romfile)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.prog_mode)
        Me.TabPage1.Controls.Add(Me.translate_rom_box)
        Me.TabPage1.Controls.Add(Me.edit_rom_box)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(704, 734)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Edit Code"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'save_romfile
        '
        Me.save_romfile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.save_romfile.Location = New System.Drawing.Point(564, 20)
        Me.save_romfile.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.save_romfile.Name = "save_romfile"
        Me.save_romfile.Size = New System.Drawing.Size(99, 28)
        Me.save_romfile.TabIndex = 248
        Me.save_romfile.Text = "Save File"
        Me.save_romfile.UseVisualStyleBackColor = True
        '
        'load_romfile
        '
        Me.load_romfile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.load_romfile.Location = New System.Drawing.Point(437, 20)
        Me.load_romfile.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.load_romfile.Name = "load_romfile"
        Me.load_romfile.Size = New System.Drawing.Size(99, 28)
        Me.load_romfile.TabIndex = 247
        Me.load_romfile.Text = "Load File"
        Me.load_romfile.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 383)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(241, 17)
        Me.Label10.TabIndex = 245
        Me.Label10.Text = "SKIP, WR, AJMP, BACK, NOP, STOP"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 25)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(196, 17)
        Me.Label9.TabIndex = 244
        Me.Label9.Text = "EFROM Programming Mode..."
        '
        'prog_mode
        '
        Me.prog_mode.FormattingEnabled = True
        Me.prog_mode.Items.AddRange(New Object() {"Register", "Assembly", "Use Current Register Settings"})
        Me.prog_mode.Location = New System.Drawing.Point(220, 21)
        Me.prog_mode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.prog_mode.Name = "prog_mode"
        Me.prog_mode.Size = New System.Drawing.Size(172, 24)
        Me.prog_mode.TabIndex = 243
        '
        'translate_rom_box
        '
        Me.translate_rom_box.Location = New System.Drawing.Point(4, 436)
        Me.translate_rom_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.translate_rom_box.Name = "translate_rom_box"
        Me.translate_rom_box.ReadOnly = True
        Me.translate_rom_box.Size = New System.Drawing.Size(688, 288)
        Me.translate_rom_box.TabIndex = 242
        Me.translate_rom_box.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.prog_box)
        Me.TabPage2.Controls.Add(Me.rom_format_box)
        Me.TabPage2.Controls.Add(Me.mcode_box)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(704, 734)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Machine Code View"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(515, 26)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 21)
        Me.CheckBox1.TabIndex = 245
        Me.CheckBox1.Text = "Write and Verify"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'prog_box
        '
        Me.prog_box.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.prog_box.Location = New System.Drawing.Point(336, 21)
        Me.prog_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.prog_box.Name = "prog_box"
        Me.prog_box.Size = New System.Drawing.Size(127, 28)
        Me.prog_box.TabIndex = 244
        Me.prog_box.Text = "Progrm EFROM"
        Me.prog_box.UseVisualStyleBackColor = True
        '
        'rom_format_box
        '
        Me.rom_format_box.Location = New System.Drawing.Point(8, 399)
        Me.rom_format_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rom_format_box.Name = "rom_format_box"
        Me.rom_format_box.Size = New System.Drawing.Size(688, 324)
        Me.rom_format_box.TabIndex = 243
        Me.rom_format_box.Text = ""
        '
        'mcode_box
        '
        Me.mcode_box.Location = New System.Drawing.Point(8, 59)
        Me.mcode_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.mcode_box.Name = "mcode_box"
        Me.mcode_box.Size = New System.Drawing.Size(688, 297)
        Me.mcode_box.TabIndex = 242
        Me.mcode_box.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.read_efrom_all)
        Me.TabPage3.Controls.Add(Me.rom_read_asm)
        Me.TabPage3.Controls.Add(Me.rom_read_raw)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(704, 734)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "View EFROM Contents"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(499, 383)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(195, 28)
        Me.Button1.TabIndex = 247
        Me.Button1.Text = "Copy Code to Edit Window"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 393)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 17)
        Me.Label13.TabIndex = 246
        Me.Label13.Text = "Disassembled Code"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 32)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(209, 17)
        Me.Label11.TabIndex = 245
        Me.Label11.Text = "Raw Data (Address, Nibble)"
        '
        'read_efrom_all
        '
        Me.read_efrom_all.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.read_efrom_all.Location = New System.Drawing.Point(572, 21)
        Me.read_efrom_all.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.read_efrom_all.Name = "read_efrom_all"
        Me.read_efrom_all.Size = New System.Drawing.Size(109, 28)
        Me.read_efrom_all.TabIndex = 244
        Me.read_efrom_all.Text = "Read All"
        Me.read_efrom_all.UseVisualStyleBackColor = True
        '
        'rom_read_asm
        '
        Me.rom_read_asm.Location = New System.Drawing.Point(4, 415)
        Me.rom_read_asm.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rom_read_asm.Name = "rom_read_asm"
        Me.rom_read_asm.ReadOnly = True
        Me.rom_read_asm.Size = New System.Drawing.Size(688, 309)
        Me.rom_read_asm.TabIndex = 243
        Me.rom_read_asm.Text = ""
        '
        'rom_read_raw
        '
        Me.rom_read_raw.Location = New System.Drawing.Point(8, 58)
        Me.rom_read_raw.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rom_read_raw.Name = "rom_read_raw"
        Me.rom_read_raw.ReadOnly = True
        Me.rom_read_raw.Size = New System.Drawing.Size(688, 309)
        Me.rom_read_raw.TabIndex = 242
        Me.rom_read_raw.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(15, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 17)
        Me.Label5.TabIndex = 207
        Me.Label5.Text = "Nibble Address (6-Bits)"
        '
        'reg28_7_to_0_rd
        '
        Me.reg28_7_to_0_rd.FormattingEnabled = True
        Me.reg28_7_to_0_rd.Items.AddRange(New Object() {"00000000: 000", "00000001: 001", "00000010: 002", "00000011: 003", "00000100: 004", "00000101: 005", "00000110: 006", "00000111: 007", "00001000: 008", "00001001: 009", "00001010: 010", "00001011: 011", "00001100: 012", "00001101: 013", "00001110: 014", "00001111: 015", "00010000: 016", "00010001: 017", "00010010: 018", "00010011: 019", "00010100: 020", "00010101: 021", "00010110: 022", "00010111: 023", "00011000: 024", "00011001: 025", "00011010: 026", "00011011: 027", "00011100: 028", "00011101: 029", "00011110: 030", "00011111: 031", "00100000: 032", "00100001: 033", "00100010: 034", "00100011: 035", "00100100: 036", "00100101: 037", "00100110: 038", "00100111: 039", "00101000: 040", "00101001: 041", "00101010: 042", "00101011: 043", "00101100: 044", "00101101: 045", "00101110: 046", "00101111: 047", "00110000: 048", "00110001: 049", "00110010: 050", "00110011: 051", "00110100: 052", "00110101: 053", "00110110: 054", "00110111: 055", "00111000: 056", "00111001: 057", "00111010: 058", "00111011: 059", "00111100: 060", "00111101: 061", "00111110: 062", "00111111: 063"})
        Me.reg28_7_to_0_rd.Location = New System.Drawing.Point(11, 33)
        Me.reg28_7_to_0_rd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg28_7_to_0_rd.Name = "reg28_7_to_0_rd"
        Me.reg28_7_to_0_rd.Size = New System.Drawing.Size(229, 24)
        Me.reg28_7_to_0_rd.TabIndex = 206
        '
        'cmd_reg_28_read
        '
        Me.cmd_reg_28_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_28_read.Location = New System.Drawing.Point(183, 2)
        Me.cmd_reg_28_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_28_read.Name = "cmd_reg_28_read"
        Me.cmd_reg_28_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_28_read.TabIndex = 204
        Me.cmd_reg_28_read.Text = "Read"
        Me.cmd_reg_28_read.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Controls.Add(Me.reg13_9_to_8)
        Me.GroupBox10.Controls.Add(Me.reg13_3_to_0)
        Me.GroupBox10.Controls.Add(Me.reg13_7_to_4)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.reg13_18_to_16)
        Me.GroupBox10.Controls.Add(Me.reg13_13)
        Me.GroupBox10.Controls.Add(Me.reg13_12)
        Me.GroupBox10.Controls.Add(Me.reg13_11)
        Me.GroupBox10.Controls.Add(Me.reg13_10)
        Me.GroupBox10.Controls.Add(Me.reg13_23)
        Me.GroupBox10.Controls.Add(Me.reg13_22)
        Me.GroupBox10.Controls.Add(Me.reg13_21)
        Me.GroupBox10.Controls.Add(Me.reg13_20)
        Me.GroupBox10.Controls.Add(Me.reg13_19)
        Me.GroupBox10.Controls.Add(Me.cmd_reg_13_write)
        Me.GroupBox10.Controls.Add(Me.cmd_reg_13_read)
        Me.GroupBox10.Controls.Add(Me.reg13_15)
        Me.GroupBox10.Controls.Add(Me.reg13_14)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 103)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(519, 295)
        Me.GroupBox10.TabIndex = 243
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Register 0Dh: SPI/EFROM Override"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(189, 94)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 17)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "[9:8]: DSM Config"
        '
        'reg13_9_to_8
        '
        Me.reg13_9_to_8.FormattingEnabled = True
        Me.reg13_9_to_8.Items.AddRange(New Object() {"00: Integer Mode", "01: Mode B", "10: Mode A", "11: Drop 16 LSB's"})
        Me.reg13_9_to_8.Location = New System.Drawing.Point(20, 90)
        Me.reg13_9_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_9_to_8.Name = "reg13_9_to_8"
        Me.reg13_9_to_8.Size = New System.Drawing.Size(169, 24)
        Me.reg13_9_to_8.TabIndex = 91
        '
        'reg13_3_to_0
        '
        Me.reg13_3_to_0.FormattingEnabled = True
        Me.reg13_3_to_0.Items.AddRange(New Object() {"0000111:  140uA: 7", "0001111:  300uA: 15", "0010111:  460uA: 23", "0011111:  620uA: 31", "0100111:  780uA: 39", "0101111:  940uA: 47", "0110111: 1100uA: 55", "0111111: 1260uA : 63", "1000111: 1420uA: 71", "1001111: 1580uA: 79", "1010111: 1740uA: 87", "1011111: 1900uA: 95", "1100111: 2060uA: 103", "1101111: 2220uA: 111", "1110111: 2380uA: 119", "1111111: 2540uA: 127"})
        Me.reg13_3_to_0.Location = New System.Drawing.Point(20, 23)
        Me.reg13_3_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_3_to_0.Name = "reg13_3_to_0"
        Me.reg13_3_to_0.Size = New System.Drawing.Size(169, 24)
        Me.reg13_3_to_0.TabIndex = 90
        '
        'reg13_7_to_4
        '
        Me.reg13_7_to_4.FormattingEnabled = True
        Me.reg13_7_to_4.Items.AddRange(New Object() {"000:   00uA", "008:   40uA", "016:   80uA", "024: 120uA", "032: 160uA", "040: 200uA", "048: 240uA", "056: 280uA", "064: 320uA", "072: 360uA", "080: 400uA", "088: 440uA", "096: 480uA", "104: 520uA", "112: 560uA", "120: 600uA"})
        Me.reg13_7_to_4.Location = New System.Drawing.Point(20, 57)
        Me.reg13_7_to_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_7_to_4.Name = "reg13_7_to_4"
        Me.reg13_7_to_4.Size = New System.Drawing.Size(169, 24)
        Me.reg13_7_to_4.TabIndex = 89
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(188, 62)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(203, 17)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "[7:4]: Offset Current Magnitude"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(188, 27)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(217, 17)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "[3:0]: CP Main Current Magnitude"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(105, 266)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(172, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "[18:16]: Speed Force Eval"
        '
        'reg13_18_to_16
        '
        Me.reg13_18_to_16.FormattingEnabled = True
        Me.reg13_18_to_16.Items.AddRange(New Object() {"000: ", "001:", "010:", "011:", "100:", "101:", "110:", "111:"})
        Me.reg13_18_to_16.Location = New System.Drawing.Point(20, 262)
        Me.reg13_18_to_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_18_to_16.Name = "reg13_18_to_16"
        Me.reg13_18_to_16.Size = New System.Drawing.Size(76, 24)
        Me.reg13_18_to_16.TabIndex = 80
        '
        'reg13_13
        '
        Me.reg13_13.AutoSize = True
        Me.reg13_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_13.Location = New System.Drawing.Point(20, 191)
        Me.reg13_13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_13.Name = "reg13_13"
        Me.reg13_13.Size = New System.Drawing.Size(158, 21)
        Me.reg13_13.TabIndex = 79
        Me.reg13_13.Text = "13: LKD Use Analog"
        Me.reg13_13.UseVisualStyleBackColor = True
        '
        'reg13_12
        '
        Me.reg13_12.AutoSize = True
        Me.reg13_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_12.Location = New System.Drawing.Point(20, 170)
        Me.reg13_12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_12.Name = "reg13_12"
        Me.reg13_12.Size = New System.Drawing.Size(163, 21)
        Me.reg13_12.TabIndex = 78
        Me.reg13_12.Text = "12: PFD Phase Swap"
        Me.reg13_12.UseVisualStyleBackColor = True
        '
        'reg13_11
        '
        Me.reg13_11.AutoSize = True
        Me.reg13_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reg13_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_11.Location = New System.Drawing.Point(20, 149)
        Me.reg13_11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_11.Name = "reg13_11"
        Me.reg13_11.Size = New System.Drawing.Size(146, 21)
        Me.reg13_11.TabIndex = 77
        Me.reg13_11.Text = "11: Div Sel Enable"
        Me.reg13_11.UseVisualStyleBackColor = True
        '
        'reg13_10
        '
        Me.reg13_10.AutoSize = True
        Me.reg13_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_10.Location = New System.Drawing.Point(20, 128)
        Me.reg13_10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_10.Name = "reg13_10"
        Me.reg13_10.Size = New System.Drawing.Size(185, 21)
        Me.reg13_10.TabIndex = 76
        Me.reg13_10.Text = "10: CP HiK Mode Enable"
        Me.reg13_10.UseVisualStyleBackColor = True
        '
        'reg13_23
        '
        Me.reg13_23.AutoSize = True
        Me.reg13_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_23.Location = New System.Drawing.Point(333, 213)
        Me.reg13_23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_23.Name = "reg13_23"
        Me.reg13_23.Size = New System.Drawing.Size(155, 21)
        Me.reg13_23.TabIndex = 75
        Me.reg13_23.Text = "23: Use Original SD"
        Me.reg13_23.UseVisualStyleBackColor = True
        '
        'reg13_22
        '
        Me.reg13_22.AutoSize = True
        Me.reg13_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_22.Location = New System.Drawing.Point(333, 191)
        Me.reg13_22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_22.Name = "reg13_22"
        Me.reg13_22.Size = New System.Drawing.Size(163, 21)
        Me.reg13_22.TabIndex = 73
        Me.reg13_22.Text = "22: Use Original LKD"
        Me.reg13_22.UseVisualStyleBackColor = True
        '
        'reg13_21
        '
        Me.reg13_21.AutoSize = True
        Me.reg13_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_21.Location = New System.Drawing.Point(333, 170)
        Me.reg13_21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_21.Name = "reg13_21"
        Me.reg13_21.Size = New System.Drawing.Size(154, 21)
        Me.reg13_21.TabIndex = 72
        Me.reg13_21.Text = "21: Use Original CP"
        Me.reg13_21.UseVisualStyleBackColor = True
        '
        'reg13_20
        '
        Me.reg13_20.AutoSize = True
        Me.reg13_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_20.Location = New System.Drawing.Point(333, 149)
        Me.reg13_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_20.Name = "reg13_20"
        Me.reg13_20.Size = New System.Drawing.Size(167, 21)
        Me.reg13_20.TabIndex = 71
        Me.reg13_20.Text = "20: Use Original PFD "
        Me.reg13_20.UseVisualStyleBackColor = True
        '
        'reg13_19
        '
        Me.reg13_19.AutoSize = True
        Me.reg13_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_19.Location = New System.Drawing.Point(333, 128)
        Me.reg13_19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_19.Name = "reg13_19"
        Me.reg13_19.Size = New System.Drawing.Size(118, 21)
        Me.reg13_19.TabIndex = 70
        Me.reg13_19.Text = "19: FL Enable"
        Me.reg13_19.UseVisualStyleBackColor = True
        '
        'cmd_reg_13_write
        '
        Me.cmd_reg_13_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_13_write.Location = New System.Drawing.Point(448, 50)
        Me.cmd_reg_13_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_13_write.Name = "cmd_reg_13_write"
        Me.cmd_reg_13_write.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_13_write.TabIndex = 69
        Me.cmd_reg_13_write.Text = "Write"
        Me.cmd_reg_13_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_13_read
        '
        Me.cmd_reg_13_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_13_read.Location = New System.Drawing.Point(448, 15)
        Me.cmd_reg_13_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_13_read.Name = "cmd_reg_13_read"
        Me.cmd_reg_13_read.Size = New System.Drawing.Size(56, 28)
        Me.cmd_reg_13_read.TabIndex = 68
        Me.cmd_reg_13_read.Text = "Read"
        Me.cmd_reg_13_read.UseVisualStyleBackColor = True
        '
        'reg13_15
        '
        Me.reg13_15.AutoSize = True
        Me.reg13_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_15.Location = New System.Drawing.Point(20, 234)
        Me.reg13_15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_15.Name = "reg13_15"
        Me.reg13_15.Size = New System.Drawing.Size(103, 21)
        Me.reg13_15.TabIndex = 28
        Me.reg13_15.Text = "15: Unused"
        Me.reg13_15.UseVisualStyleBackColor = True
        '
        'reg13_14
        '
        Me.reg13_14.AutoSize = True
        Me.reg13_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg13_14.Location = New System.Drawing.Point(20, 213)
        Me.reg13_14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg13_14.Name = "reg13_14"
        Me.reg13_14.Size = New System.Drawing.Size(103, 21)
        Me.reg13_14.TabIndex = 27
        Me.reg13_14.Text = "14: Unused"
        Me.reg13_14.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox14.Controls.Add(Me.Panel1)
        Me.GroupBox14.Controls.Add(Me.Panel2)
        Me.GroupBox14.Location = New System.Drawing.Point(11, 406)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(517, 101)
        Me.GroupBox14.TabIndex = 244
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Register 1CH: EFROM Bit Address"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.reg28_7_to_0_rd)
        Me.Panel1.Controls.Add(Me.cmd_reg_28_read)
        Me.Panel1.Location = New System.Drawing.Point(260, 20)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(249, 73)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.reg28_7_to_0)
        Me.Panel2.Controls.Add(Me.cmd_reg_28_write)
        Me.Panel2.Location = New System.Drawing.Point(7, 20)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(245, 73)
        Me.Panel2.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(5, 15)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 17)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "Bit Address (8-Bits)"
        '
        'reg28_7_to_0
        '
        Me.reg28_7_to_0.FormattingEnabled = True
        Me.reg28_7_to_0.Items.AddRange(New Object() {"00000000: 000", "00000001: 001", "00000010: 002", "00000011: 003", "00000100: 004", "00000101: 005", "00000110: 006", "00000111: 007", "00001000: 008", "00001001: 009", "00001010: 010", "00001011: 011", "00001100: 012", "00001101: 013", "00001110: 014", "00001111: 015", "00010000: 016", "00010001: 017", "00010010: 018", "00010011: 019", "00010100: 020", "00010101: 021", "00010110: 022", "00010111: 023", "00011000: 024", "00011001: 025", "00011010: 026", "00011011: 027", "00011100: 028", "00011101: 029", "00011110: 030", "00011111: 031", "00100000: 032", "00100001: 033", "00100010: 034", "00100011: 035", "00100100: 036", "00100101: 037", "00100110: 038", "00100111: 039", "00101000: 040", "00101001: 041", "00101010: 042", "00101011: 043", "00101100: 044", "00101101: 045", "00101110: 046", "00101111: 047", "00110000: 048", "00110001: 049", "00110010: 050", "00110011: 051", "00110100: 052", "00110101: 053", "00110110: 054", "00110111: 055", "00111000: 056", "00111001: 057", "00111010: 058", "00111011: 059", "00111100: 060", "00111101: 061", "00111110: 062", "00111111: 063", "01000000: 064", "01000001: 065", "01000010: 066", "01000011: 067", "01000100: 068", "01000101: 069", "01000110: 070", "01000111: 071", "01001000: 072", "01001001: 073", "01001010: 074", "01001011: 075", "01001100: 076", "01001101: 077", "01001110: 078", "01001111: 079", "01010000: 080", "01010001: 081", "01010010: 082", "01010011: 083", "01010100: 084", "01010101: 085", "01010110: 086", "01010111: 087", "01011000: 088", "01011001: 089", "01011010: 090", "01011011: 091", "01011100: 092", "01011101: 093", "01011110: 094", "01011111: 095", "01100000: 096", "01100001: 097", "01100010: 098", "01100011: 099", "01100100: 100", "01100101: 101", "01100110: 102", "01100111: 103", "01101000: 104", "01101001: 105", "01101010: 106", "01101011: 107", "01101100: 108", "01101101: 109", "01101110: 110", "01101111: 111", "01110000: 112", "01110001: 113", "01110010: 114", "01110011: 115", "01110100: 116", "01110101: 117", "01110110: 118", "01110111: 119", "01111000: 120", "01111001: 121", "01111010: 122", "01111011: 123", "01111100: 124", "01111101: 125", "01111110: 126", "01111111: 127", "10000000: 128", "10000001: 129", "10000010: 130", "10000011: 131", "10000100: 132", "10000101: 133", "10000110: 134", "10000111: 135", "10001000: 136", "10001001: 137", "10001010: 138", "10001011: 139", "10001100: 140", "10001101: 141", "10001110: 142", "10001111: 143", "10010000: 144", "10010001: 145", "10010010: 146", "10010011: 147", "10010100: 148", "10010101: 149", "10010110: 150", "10010111: 151", "10011000: 152", "10011001: 153", "10011010: 154", "10011011: 155", "10011100: 156", "10011101: 157", "10011110: 158", "10011111: 159", "10100000: 160", "10100001: 161", "10100010: 162", "10100011: 163", "10100100: 164", "10100101: 165", "10100110: 166", "10100111: 167", "10101000: 168", "10101001: 169", "10101010: 170", "10101011: 171", "10101100: 172", "10101101: 173", "10101110: 174", "10101111: 175", "10110000: 176", "10110001: 177", "10110010: 178", "10110011: 179", "10110100: 180", "10110101: 181", "10110110: 182", "10110111: 183", "10111000: 184", "10111001: 185", "10111010: 186", "10111011: 187", "10111100: 188", "10111101: 189", "10111110: 190", "10111111: 191", "11000000: 192", "11000001: 193", "11000010: 194", "11000011: 195", "11000100: 196", "11000101: 197", "11000110: 198", "11000111: 199", "11001000: 200", "11001001: 201", "11001010: 202", "11001011: 203", "11001100: 204", "11001101: 205", "11001110: 206", "11001111: 207", "11010000: 208", "11010001: 209", "11010010: 210", "11010011: 211", "11010100: 212", "11010101: 213", "11010110: 214", "11010111: 215", "11011000: 216", "11011001: 217", "11011010: 218", "11011011: 219", "11011100: 220", "11011101: 221", "11011110: 222", "11011111: 223", "11100000: 224", "11100001: 225", "11100010: 226", "11100011: 227", "11100100: 228", "11100101: 229", "11100110: 230", "11100111: 231", "11101000: 232", "11101001: 233", "11101010: 234", "11101011: 235", "11101100: 236", "11101101: 237", "11101110: 238", "11101111: 239", "11110000: 240", "11110001: 241", "11110010: 242", "11110011: 243", "11110100: 244", "11110101: 245", "11110110: 246", "11110111: 247", "11111000: 248", "11111001: 249", "11111010: 250", "11111011: 251", "11111100: 252", "11111101: 253", "11111110: 254", "11111111: 255"})
        Me.reg28_7_to_0.Location = New System.Drawing.Point(7, 33)
        Me.reg28_7_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg28_7_to_0.Name = "reg28_7_to_0"
        Me.reg28_7_to_0.Size = New System.Drawing.Size(229, 24)
        Me.reg28_7_to_0.TabIndex = 202
        '
        'cmd_reg_28_write
        '
        Me.cmd_reg_28_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_28_write.Location = New System.Drawing.Point(179, 2)
        Me.cmd_reg_28_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_28_write.Name = "cmd_reg_28_write"
        Me.cmd_reg_28_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_28_write.TabIndex = 205
        Me.cmd_reg_28_write.Text = "Write"
        Me.cmd_reg_28_write.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.reg30_5)
        Me.GroupBox1.Controls.Add(Me.reg30_4)
        Me.GroupBox1.Controls.Add(Me.reg30_3)
        Me.GroupBox1.Controls.Add(Me.reg30_2)
        Me.GroupBox1.Controls.Add(Me.reg30_1)
        Me.GroupBox1.Controls.Add(Me.reg30_0)
        Me.GroupBox1.Controls.Add(Me.reg29_0)
        Me.GroupBox1.Controls.Add(Me.cmd_reg_2930_write)
        Me.GroupBox1.Controls.Add(Me.cmd_reg_2930_read)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 514)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(517, 188)
        Me.GroupBox1.TabIndex = 245
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Register 1DH, 1EH: EFROM Control"
        '
        'reg30_5
        '
        Me.reg30_5.AutoSize = True
        Me.reg30_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg30_5.Location = New System.Drawing.Point(9, 155)
        Me.reg30_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg30_5.Name = "reg30_5"
        Me.reg30_5.Size = New System.Drawing.Size(260, 21)
        Me.reg30_5.TabIndex = 219
        Me.reg30_5.Text = "5: Bootloader SPI Over Write Enable"
        Me.reg30_5.UseVisualStyleBackColor = True
        '
        'reg30_4
        '
        Me.reg30_4.AutoSize = True
        Me.reg30_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg30_4.Location = New System.Drawing.Point(9, 133)
        Me.reg30_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg30_4.Name = "reg30_4"
        Me.reg30_4.Size = New System.Drawing.Size(149, 21)
        Me.reg30_4.TabIndex = 218
        Me.reg30_4.Text = "4: Bootloader Start"
        Me.reg30_4.UseVisualStyleBackColor = True
        '
        'reg30_3
        '
        Me.reg30_3.AutoSize = True
        Me.reg30_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg30_3.Location = New System.Drawing.Point(9, 111)
        Me.reg30_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg30_3.Name = "reg30_3"
        Me.reg30_3.Size = New System.Drawing.Size(262, 21)
        Me.reg30_3.TabIndex = 217
        Me.reg30_3.Text = "3: Bootloader Self Test Mode Enable"
        Me.reg30_3.UseVisualStyleBackColor = True
        '
        'reg30_2
        '
        Me.reg30_2.AutoSize = True
        Me.reg30_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg30_2.Location = New System.Drawing.Point(9, 89)
        Me.reg30_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg30_2.Name = "reg30_2"
        Me.reg30_2.Size = New System.Drawing.Size(124, 21)
        Me.reg30_2.TabIndex = 216
        Me.reg30_2.Text = "2: Check Mode"
        Me.reg30_2.UseVisualStyleBackColor = True
        '
        'reg30_1
        '
        Me.reg30_1.AutoSize = True
        Me.reg30_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg30_1.Location = New System.Drawing.Point(9, 66)
        Me.reg30_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg30_1.Name = "reg30_1"
        Me.reg30_1.Size = New System.Drawing.Size(123, 21)
        Me.reg30_1.TabIndex = 215
        Me.reg30_1.Text = "1: READ Pulse"
        Me.reg30_1.UseVisualStyleBackColor = True
        '
        'reg30_0
        '
        Me.reg30_0.AutoSize = True
        Me.reg30_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg30_0.Location = New System.Drawing.Point(9, 44)
        Me.reg30_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg30_0.Name = "reg30_0"
        Me.reg30_0.Size = New System.Drawing.Size(129, 21)
        Me.reg30_0.TabIndex = 214
        Me.reg30_0.Text = "0: WRITE Pulse"
        Me.reg30_0.UseVisualStyleBackColor = True
        '
        'reg29_0
        '
        Me.reg29_0.AutoSize = True
        Me.reg29_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reg29_0.Location = New System.Drawing.Point(9, 22)
        Me.reg29_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg29_0.Name = "reg29_0"
        Me.reg29_0.Size = New System.Drawing.Size(225, 21)
        Me.reg29_0.TabIndex = 213
        Me.reg29_0.Text = "EFROM Program Enable [1DH]"
        Me.reg29_0.UseVisualStyleBackColor = True
        '
        'cmd_reg_2930_write
        '
        Me.cmd_reg_2930_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_2930_write.Location = New System.Drawing.Point(444, 53)
        Me.cmd_reg_2930_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_2930_write.Name = "cmd_reg_2930_write"
        Me.cmd_reg_2930_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_2930_write.TabIndex = 205
        Me.cmd_reg_2930_write.Text = "Write"
        Me.cmd_reg_2930_write.UseVisualStyleBackColor = True
        '
        'cmd_reg_2930_read
        '
        Me.cmd_reg_2930_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_2930_read.Location = New System.Drawing.Point(444, 17)
        Me.cmd_reg_2930_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_2930_read.Name = "cmd_reg_2930_read"
        Me.cmd_reg_2930_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_2930_read.TabIndex = 204
        Me.cmd_reg_2930_read.Text = "Read"
        Me.cmd_reg_2930_read.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.reg31_23_to_16)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.reg31_15_to_8)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.reg31_7_to_4)
        Me.GroupBox2.Controls.Add(Me.cmd_reg_31_read)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.reg31_3_to_0)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 710)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(519, 158)
        Me.GroupBox2.TabIndex = 245
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Register 1FH: EFROM Status"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(123, 128)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 17)
        Me.Label4.TabIndex = 211
        Me.Label4.Text = "[23:16]: Bootloader Checksum"
        '
        'reg31_23_to_16
        '
        Me.reg31_23_to_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.reg31_23_to_16.Enabled = False
        Me.reg31_23_to_16.FormattingEnabled = True
        Me.reg31_23_to_16.IntegralHeight = False
        Me.reg31_23_to_16.Location = New System.Drawing.Point(8, 121)
        Me.reg31_23_to_16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg31_23_to_16.Name = "reg31_23_to_16"
        Me.reg31_23_to_16.Size = New System.Drawing.Size(105, 25)
        Me.reg31_23_to_16.TabIndex = 210
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(123, 95)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 17)
        Me.Label2.TabIndex = 209
        Me.Label2.Text = "[15:8]: Bootloader Version"
        '
        'reg31_15_to_8
        '
        Me.reg31_15_to_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.reg31_15_to_8.Enabled = False
        Me.reg31_15_to_8.FormattingEnabled = True
        Me.reg31_15_to_8.IntegralHeight = False
        Me.reg31_15_to_8.Location = New System.Drawing.Point(8, 87)
        Me.reg31_15_to_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg31_15_to_8.Name = "reg31_15_to_8"
        Me.reg31_15_to_8.Size = New System.Drawing.Size(105, 25)
        Me.reg31_15_to_8.TabIndex = 208
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(123, 60)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 17)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "[4:7]: EFROM Bit Address"
        '
        'reg31_7_to_4
        '
        Me.reg31_7_to_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.reg31_7_to_4.Enabled = False
        Me.reg31_7_to_4.FormattingEnabled = True
        Me.reg31_7_to_4.Location = New System.Drawing.Point(8, 54)
        Me.reg31_7_to_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg31_7_to_4.Name = "reg31_7_to_4"
        Me.reg31_7_to_4.Size = New System.Drawing.Size(105, 25)
        Me.reg31_7_to_4.TabIndex = 206
        '
        'cmd_reg_31_read
        '
        Me.cmd_reg_31_read.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_31_read.Location = New System.Drawing.Point(448, 18)
        Me.cmd_reg_31_read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_31_read.Name = "cmd_reg_31_read"
        Me.cmd_reg_31_read.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_31_read.TabIndex = 204
        Me.cmd_reg_31_read.Text = "Read"
        Me.cmd_reg_31_read.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(123, 26)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 17)
        Me.Label6.TabIndex = 203
        Me.Label6.Text = "[3:0]: EFROM Data"
        '
        'reg31_3_to_0
        '
        Me.reg31_3_to_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.reg31_3_to_0.Enabled = False
        Me.reg31_3_to_0.FormattingEnabled = True
        Me.reg31_3_to_0.Location = New System.Drawing.Point(8, 21)
        Me.reg31_3_to_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reg31_3_to_0.Name = "reg31_3_to_0"
        Me.reg31_3_to_0.Size = New System.Drawing.Size(105, 25)
        Me.reg31_3_to_0.TabIndex = 202
        '
        'EFROM_interface
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1264, 879)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "EFROM_interface"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "EFROM Configuration"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents edit_rom_box As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents reg13_18_to_16 As System.Windows.Forms.ComboBox
    Friend WithEvents reg13_13 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_12 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_23 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_22 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_21 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_20 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_19 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_13_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_13_read As System.Windows.Forms.Button
    Friend WithEvents reg13_15 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_14 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_reg_28_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_28_read As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents reg28_7_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents reg30_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg30_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg30_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg30_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg29_0 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_2930_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_2930_read As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_reg_31_read As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents reg31_3_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg30_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg30_4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents reg31_23_to_16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents reg31_15_to_8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents reg31_7_to_4 As System.Windows.Forms.ComboBox
    Friend WithEvents reg13_3_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg13_7_to_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents reg13_9_to_8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents reg28_7_to_0_rd As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents translate_rom_box As System.Windows.Forms.RichTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents prog_mode As System.Windows.Forms.ComboBox
    Friend WithEvents save_romfile As System.Windows.Forms.Button
    Friend WithEvents load_romfile As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents mcode_box As System.Windows.Forms.RichTextBox
    Friend WithEvents prog_box As System.Windows.Forms.Button
    Friend WithEvents rom_format_box As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents read_efrom_all As System.Windows.Forms.Button
    Friend WithEvents rom_read_asm As System.Windows.Forms.RichTextBox
    Friend WithEvents rom_read_raw As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
