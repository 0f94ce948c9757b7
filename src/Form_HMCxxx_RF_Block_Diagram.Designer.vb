<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_HMCxxx_RF_Block_Diagram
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_HMCxxx_RF_Block_Diagram))
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_N_Frac = New System.Windows.Forms.TextBox
        Me.TextBox_N_Int = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_Mode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_Comp_Freq = New System.Windows.Forms.Label
        Me.TextBox_Diagram_Comparison_Freq = New System.Windows.Forms.TextBox
        Me.txt_diagram_R_Divider = New System.Windows.Forms.TextBox
        Me.txt_diagram_Xtal_Freq = New System.Windows.Forms.TextBox
        Me.txt_diagram_VCO_freq_from_REG = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TextBox_diagram_OUT_freq_from_REG = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(247, 489)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 17)
        Me.Label11.TabIndex = 182
        Me.Label11.Text = "MHz"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(193, 465)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 17)
        Me.Label10.TabIndex = 181
        Me.Label10.Text = "XTAL"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(972, 210)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 17)
        Me.Label8.TabIndex = 179
        Me.Label8.Text = "MHz"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Location = New System.Drawing.Point(748, 82)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 17)
        Me.Label7.TabIndex = 178
        Me.Label7.Text = "MHz"
        '
        'TextBox_N_Frac
        '
        Me.TextBox_N_Frac.BackColor = System.Drawing.Color.Silver
        Me.TextBox_N_Frac.Location = New System.Drawing.Point(383, 298)
        Me.TextBox_N_Frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_N_Frac.Name = "TextBox_N_Frac"
        Me.TextBox_N_Frac.ReadOnly = True
        Me.TextBox_N_Frac.Size = New System.Drawing.Size(111, 22)
        Me.TextBox_N_Frac.TabIndex = 174
        '
        'TextBox_N_Int
        '
        Me.TextBox_N_Int.BackColor = System.Drawing.Color.Silver
        Me.TextBox_N_Int.Location = New System.Drawing.Point(432, 250)
        Me.TextBox_N_Int.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_N_Int.Name = "TextBox_N_Int"
        Me.TextBox_N_Int.ReadOnly = True
        Me.TextBox_N_Int.Size = New System.Drawing.Size(61, 22)
        Me.TextBox_N_Int.TabIndex = 173
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(383, 278)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 172
        Me.Label3.Text = "N(frac)="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(383, 254)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "N(int)="
        '
        'TextBox_Mode
        '
        Me.TextBox_Mode.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mode.Location = New System.Drawing.Point(735, 142)
        Me.TextBox_Mode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Mode.Multiline = True
        Me.TextBox_Mode.Name = "TextBox_Mode"
        Me.TextBox_Mode.ReadOnly = True
        Me.TextBox_Mode.Size = New System.Drawing.Size(104, 45)
        Me.TextBox_Mode.TabIndex = 170
        Me.TextBox_Mode.Text = "                                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
            "                             "
        Me.TextBox_Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(137, 130)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 17)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "MHz"
        '
        'Label_Comp_Freq
        '
        Me.Label_Comp_Freq.AutoSize = True
        Me.Label_Comp_Freq.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Comp_Freq.Location = New System.Drawing.Point(16, 103)
        Me.Label_Comp_Freq.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Comp_Freq.Name = "Label_Comp_Freq"
        Me.Label_Comp_Freq.Size = New System.Drawing.Size(89, 17)
        Me.Label_Comp_Freq.TabIndex = 166
        Me.Label_Comp_Freq.Text = "Comp Freq ="
        '
        'TextBox_Diagram_Comparison_Freq
        '
        Me.TextBox_Diagram_Comparison_Freq.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_Diagram_Comparison_Freq.Location = New System.Drawing.Point(16, 127)
        Me.TextBox_Diagram_Comparison_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Diagram_Comparison_Freq.Name = "TextBox_Diagram_Comparison_Freq"
        Me.TextBox_Diagram_Comparison_Freq.ReadOnly = True
        Me.TextBox_Diagram_Comparison_Freq.Size = New System.Drawing.Size(112, 22)
        Me.TextBox_Diagram_Comparison_Freq.TabIndex = 165
        Me.TextBox_Diagram_Comparison_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_diagram_R_Divider
        '
        Me.txt_diagram_R_Divider.BackColor = System.Drawing.Color.LightGray
        Me.txt_diagram_R_Divider.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_diagram_R_Divider.Location = New System.Drawing.Point(60, 273)
        Me.txt_diagram_R_Divider.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_R_Divider.Name = "txt_diagram_R_Divider"
        Me.txt_diagram_R_Divider.ReadOnly = True
        Me.txt_diagram_R_Divider.Size = New System.Drawing.Size(101, 34)
        Me.txt_diagram_R_Divider.TabIndex = 164
        Me.txt_diagram_R_Divider.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_diagram_Xtal_Freq
        '
        Me.txt_diagram_Xtal_Freq.BackColor = System.Drawing.Color.White
        Me.txt_diagram_Xtal_Freq.Location = New System.Drawing.Point(193, 485)
        Me.txt_diagram_Xtal_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_Xtal_Freq.Name = "txt_diagram_Xtal_Freq"
        Me.txt_diagram_Xtal_Freq.ReadOnly = True
        Me.txt_diagram_Xtal_Freq.Size = New System.Drawing.Size(44, 22)
        Me.txt_diagram_Xtal_Freq.TabIndex = 163
        '
        'txt_diagram_VCO_freq_from_REG
        '
        Me.txt_diagram_VCO_freq_from_REG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_diagram_VCO_freq_from_REG.Location = New System.Drawing.Point(607, 82)
        Me.txt_diagram_VCO_freq_from_REG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_VCO_freq_from_REG.Name = "txt_diagram_VCO_freq_from_REG"
        Me.txt_diagram_VCO_freq_from_REG.ReadOnly = True
        Me.txt_diagram_VCO_freq_from_REG.Size = New System.Drawing.Size(132, 22)
        Me.txt_diagram_VCO_freq_from_REG.TabIndex = 161
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1043, 590)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TextBox_diagram_OUT_freq_from_REG
        '
        Me.TextBox_diagram_OUT_freq_from_REG.Location = New System.Drawing.Point(891, 182)
        Me.TextBox_diagram_OUT_freq_from_REG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_diagram_OUT_freq_from_REG.Name = "TextBox_diagram_OUT_freq_from_REG"
        Me.TextBox_diagram_OUT_freq_from_REG.Size = New System.Drawing.Size(136, 22)
        Me.TextBox_diagram_OUT_freq_from_REG.TabIndex = 183
        '
        'Form_HMCxxx_RF_Block_Diagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 591)
        Me.Controls.Add(Me.TextBox_diagram_OUT_freq_from_REG)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_N_Frac)
        Me.Controls.Add(Me.TextBox_N_Int)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_Mode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_Comp_Freq)
        Me.Controls.Add(Me.TextBox_Diagram_Comparison_Freq)
        Me.Controls.Add(Me.txt_diagram_R_Divider)
        Me.Controls.Add(Me.txt_diagram_Xtal_Freq)
        Me.Controls.Add(Me.txt_diagram_VCO_freq_from_REG)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "Form_HMCxxx_RF_Block_Diagram"
        Me.Text = "Form_HMCxxx_RF_Block_Diagram"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_N_Frac As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_N_Int As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Mode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Comp_Freq As System.Windows.Forms.Label
    Friend WithEvents TextBox_Diagram_Comparison_Freq As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_R_Divider As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_Xtal_Freq As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_VCO_freq_from_REG As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_diagram_OUT_freq_from_REG As System.Windows.Forms.TextBox
End Class
