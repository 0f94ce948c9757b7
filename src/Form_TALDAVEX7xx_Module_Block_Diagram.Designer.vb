<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_TALDAVEX7xx_Module_Block_Diagram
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TALDAVEX7xx_Module_Block_Diagram))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_N_Frac = New System.Windows.Forms.TextBox()
        Me.TextBox_N_Int = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Comp_Freq = New System.Windows.Forms.Label()
        Me.TextBox_Diagram_Comparison_Freq = New System.Windows.Forms.TextBox()
        Me.txt_diagram_R_Divider = New System.Windows.Forms.TextBox()
        Me.txt_diagram_Xtal_Freq = New System.Windows.Forms.TextBox()
        Me.TextBox_diagram_synth_freq_from_REG = New System.Windows.Forms.TextBox()
        Me.txt_diagram_VCO_freq_from_REG = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Output_Freq = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(188, 498)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 17)
        Me.Label10.TabIndex = 175
        Me.Label10.Text = "XTAL MHz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Location = New System.Drawing.Point(532, 238)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 17)
        Me.Label9.TabIndex = 174
        Me.Label9.Text = "MHz"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Location = New System.Drawing.Point(532, 116)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 17)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "MHz"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Location = New System.Drawing.Point(393, 92)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 17)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "VCO Frequency"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Location = New System.Drawing.Point(393, 214)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 17)
        Me.Label4.TabIndex = 171
        Me.Label4.Text = "Synth Frequency"
        '
        'TextBox_N_Frac
        '
        Me.TextBox_N_Frac.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_N_Frac.Location = New System.Drawing.Point(304, 330)
        Me.TextBox_N_Frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_N_Frac.Name = "TextBox_N_Frac"
        Me.TextBox_N_Frac.ReadOnly = True
        Me.TextBox_N_Frac.Size = New System.Drawing.Size(111, 22)
        Me.TextBox_N_Frac.TabIndex = 170
        '
        'TextBox_N_Int
        '
        Me.TextBox_N_Int.BackColor = System.Drawing.Color.Silver
        Me.TextBox_N_Int.Location = New System.Drawing.Point(359, 282)
        Me.TextBox_N_Int.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_N_Int.Name = "TextBox_N_Int"
        Me.TextBox_N_Int.ReadOnly = True
        Me.TextBox_N_Int.Size = New System.Drawing.Size(59, 22)
        Me.TextBox_N_Int.TabIndex = 169
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(303, 310)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 168
        Me.Label3.Text = "N(frac)="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(303, 286)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "N(int)="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(109, 132)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 17)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "MHz"
        '
        'Label_Comp_Freq
        '
        Me.Label_Comp_Freq.AutoSize = True
        Me.Label_Comp_Freq.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Comp_Freq.Location = New System.Drawing.Point(12, 112)
        Me.Label_Comp_Freq.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Comp_Freq.Name = "Label_Comp_Freq"
        Me.Label_Comp_Freq.Size = New System.Drawing.Size(89, 17)
        Me.Label_Comp_Freq.TabIndex = 164
        Me.Label_Comp_Freq.Text = "Comp Freq ="
        '
        'TextBox_Diagram_Comparison_Freq
        '
        Me.TextBox_Diagram_Comparison_Freq.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_Diagram_Comparison_Freq.Location = New System.Drawing.Point(16, 132)
        Me.TextBox_Diagram_Comparison_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Diagram_Comparison_Freq.Name = "TextBox_Diagram_Comparison_Freq"
        Me.TextBox_Diagram_Comparison_Freq.ReadOnly = True
        Me.TextBox_Diagram_Comparison_Freq.Size = New System.Drawing.Size(84, 22)
        Me.TextBox_Diagram_Comparison_Freq.TabIndex = 163
        '
        'txt_diagram_R_Divider
        '
        Me.txt_diagram_R_Divider.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_diagram_R_Divider.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_diagram_R_Divider.Location = New System.Drawing.Point(57, 268)
        Me.txt_diagram_R_Divider.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_R_Divider.Name = "txt_diagram_R_Divider"
        Me.txt_diagram_R_Divider.ReadOnly = True
        Me.txt_diagram_R_Divider.Size = New System.Drawing.Size(101, 34)
        Me.txt_diagram_R_Divider.TabIndex = 162
        Me.txt_diagram_R_Divider.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_diagram_Xtal_Freq
        '
        Me.txt_diagram_Xtal_Freq.BackColor = System.Drawing.Color.White
        Me.txt_diagram_Xtal_Freq.Location = New System.Drawing.Point(192, 470)
        Me.txt_diagram_Xtal_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_Xtal_Freq.Name = "txt_diagram_Xtal_Freq"
        Me.txt_diagram_Xtal_Freq.ReadOnly = True
        Me.txt_diagram_Xtal_Freq.Size = New System.Drawing.Size(44, 22)
        Me.txt_diagram_Xtal_Freq.TabIndex = 161
        '
        'TextBox_diagram_synth_freq_from_REG
        '
        Me.TextBox_diagram_synth_freq_from_REG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_diagram_synth_freq_from_REG.Location = New System.Drawing.Point(397, 234)
        Me.TextBox_diagram_synth_freq_from_REG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_diagram_synth_freq_from_REG.Name = "TextBox_diagram_synth_freq_from_REG"
        Me.TextBox_diagram_synth_freq_from_REG.ReadOnly = True
        Me.TextBox_diagram_synth_freq_from_REG.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_diagram_synth_freq_from_REG.TabIndex = 160
        '
        'txt_diagram_VCO_freq_from_REG
        '
        Me.txt_diagram_VCO_freq_from_REG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_diagram_VCO_freq_from_REG.Location = New System.Drawing.Point(397, 112)
        Me.txt_diagram_VCO_freq_from_REG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_VCO_freq_from_REG.Name = "txt_diagram_VCO_freq_from_REG"
        Me.txt_diagram_VCO_freq_from_REG.ReadOnly = True
        Me.txt_diagram_VCO_freq_from_REG.Size = New System.Drawing.Size(132, 22)
        Me.txt_diagram_VCO_freq_from_REG.TabIndex = 159
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(917, 182)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 17)
        Me.Label6.TabIndex = 178
        Me.Label6.Text = "MHz"
        '
        'TextBox_Output_Freq
        '
        Me.TextBox_Output_Freq.BackColor = System.Drawing.Color.White
        Me.TextBox_Output_Freq.Location = New System.Drawing.Point(772, 178)
        Me.TextBox_Output_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Output_Freq.Name = "TextBox_Output_Freq"
        Me.TextBox_Output_Freq.ReadOnly = True
        Me.TextBox_Output_Freq.Size = New System.Drawing.Size(136, 22)
        Me.TextBox_Output_Freq.TabIndex = 176
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(967, 580)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form_TALDAVEX7xx_Module_Block_Diagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 581)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_Output_Freq)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_N_Frac)
        Me.Controls.Add(Me.TextBox_N_Int)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_Comp_Freq)
        Me.Controls.Add(Me.TextBox_Diagram_Comparison_Freq)
        Me.Controls.Add(Me.txt_diagram_R_Divider)
        Me.Controls.Add(Me.txt_diagram_Xtal_Freq)
        Me.Controls.Add(Me.TextBox_diagram_synth_freq_from_REG)
        Me.Controls.Add(Me.txt_diagram_VCO_freq_from_REG)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "Form_TALDAVEX7xx_Module_Block_Diagram"
        Me.Text = "Form_TALDAVEX7xx_Module_Block_Diagram"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_N_Frac As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_N_Int As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Comp_Freq As System.Windows.Forms.Label
    Friend WithEvents TextBox_Diagram_Comparison_Freq As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_R_Divider As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_Xtal_Freq As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_diagram_synth_freq_from_REG As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_VCO_freq_from_REG As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Output_Freq As System.Windows.Forms.TextBox
End Class
