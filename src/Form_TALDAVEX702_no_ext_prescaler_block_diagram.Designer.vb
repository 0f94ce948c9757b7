<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_TALDAVEX702_no_ext_prescaler_block_diagram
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TALDAVEX702_no_ext_prescaler_block_diagram))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Comp_Freq = New System.Windows.Forms.Label()
        Me.TextBox_Diagram_Comparison_Freq = New System.Windows.Forms.TextBox()
        Me.txt_diagram_R_Divider = New System.Windows.Forms.TextBox()
        Me.TextBox_diagram_OUT_freq_from_REG = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_N_Frac = New System.Windows.Forms.TextBox()
        Me.TextBox_N_Int = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_diagram_Xtal_Freq = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, -1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1039, 590)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(137, 121)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 17)
        Me.Label1.TabIndex = 196
        Me.Label1.Text = "MHz"
        '
        'Label_Comp_Freq
        '
        Me.Label_Comp_Freq.AutoSize = True
        Me.Label_Comp_Freq.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Comp_Freq.Location = New System.Drawing.Point(16, 97)
        Me.Label_Comp_Freq.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Comp_Freq.Name = "Label_Comp_Freq"
        Me.Label_Comp_Freq.Size = New System.Drawing.Size(89, 17)
        Me.Label_Comp_Freq.TabIndex = 195
        Me.Label_Comp_Freq.Text = "Comp Freq ="
        '
        'TextBox_Diagram_Comparison_Freq
        '
        Me.TextBox_Diagram_Comparison_Freq.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_Diagram_Comparison_Freq.Location = New System.Drawing.Point(20, 117)
        Me.TextBox_Diagram_Comparison_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Diagram_Comparison_Freq.Name = "TextBox_Diagram_Comparison_Freq"
        Me.TextBox_Diagram_Comparison_Freq.ReadOnly = True
        Me.TextBox_Diagram_Comparison_Freq.Size = New System.Drawing.Size(108, 22)
        Me.TextBox_Diagram_Comparison_Freq.TabIndex = 194
        Me.TextBox_Diagram_Comparison_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_diagram_R_Divider
        '
        Me.txt_diagram_R_Divider.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_diagram_R_Divider.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_diagram_R_Divider.Location = New System.Drawing.Point(61, 268)
        Me.txt_diagram_R_Divider.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_R_Divider.Name = "txt_diagram_R_Divider"
        Me.txt_diagram_R_Divider.ReadOnly = True
        Me.txt_diagram_R_Divider.Size = New System.Drawing.Size(101, 34)
        Me.txt_diagram_R_Divider.TabIndex = 193
        Me.txt_diagram_R_Divider.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_diagram_OUT_freq_from_REG
        '
        Me.TextBox_diagram_OUT_freq_from_REG.BackColor = System.Drawing.Color.White
        Me.TextBox_diagram_OUT_freq_from_REG.Location = New System.Drawing.Point(788, 121)
        Me.TextBox_diagram_OUT_freq_from_REG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_diagram_OUT_freq_from_REG.Name = "TextBox_diagram_OUT_freq_from_REG"
        Me.TextBox_diagram_OUT_freq_from_REG.ReadOnly = True
        Me.TextBox_diagram_OUT_freq_from_REG.Size = New System.Drawing.Size(153, 22)
        Me.TextBox_diagram_OUT_freq_from_REG.TabIndex = 191
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(256, 492)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 17)
        Me.Label11.TabIndex = 190
        Me.Label11.Text = "MHz"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(199, 464)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 17)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "XTAL"
        '
        'TextBox_N_Frac
        '
        Me.TextBox_N_Frac.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_N_Frac.Location = New System.Drawing.Point(280, 338)
        Me.TextBox_N_Frac.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_N_Frac.Name = "TextBox_N_Frac"
        Me.TextBox_N_Frac.ReadOnly = True
        Me.TextBox_N_Frac.Size = New System.Drawing.Size(111, 22)
        Me.TextBox_N_Frac.TabIndex = 187
        '
        'TextBox_N_Int
        '
        Me.TextBox_N_Int.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_N_Int.Location = New System.Drawing.Point(333, 279)
        Me.TextBox_N_Int.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_N_Int.Name = "TextBox_N_Int"
        Me.TextBox_N_Int.ReadOnly = True
        Me.TextBox_N_Int.Size = New System.Drawing.Size(61, 22)
        Me.TextBox_N_Int.TabIndex = 186
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(285, 319)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 185
        Me.Label3.Text = "N(frac)="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Location = New System.Drawing.Point(283, 283)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = "N(int)="
        '
        'txt_diagram_Xtal_Freq
        '
        Me.txt_diagram_Xtal_Freq.BackColor = System.Drawing.Color.White
        Me.txt_diagram_Xtal_Freq.Location = New System.Drawing.Point(199, 484)
        Me.txt_diagram_Xtal_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txt_diagram_Xtal_Freq.Name = "txt_diagram_Xtal_Freq"
        Me.txt_diagram_Xtal_Freq.ReadOnly = True
        Me.txt_diagram_Xtal_Freq.Size = New System.Drawing.Size(44, 22)
        Me.txt_diagram_Xtal_Freq.TabIndex = 183
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(951, 126)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 17)
        Me.Label8.TabIndex = 202
        Me.Label8.Text = "MHz"
        '
        'Form_TALDAVEX702_no_ext_prescaler_block_diagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1043, 591)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_Comp_Freq)
        Me.Controls.Add(Me.TextBox_Diagram_Comparison_Freq)
        Me.Controls.Add(Me.txt_diagram_R_Divider)
        Me.Controls.Add(Me.TextBox_diagram_OUT_freq_from_REG)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox_N_Frac)
        Me.Controls.Add(Me.TextBox_N_Int)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_diagram_Xtal_Freq)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "Form_TALDAVEX702_no_ext_prescaler_block_diagram"
        Me.Text = "TALDAVEX702 Block Diagram"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Comp_Freq As System.Windows.Forms.Label
    Friend WithEvents TextBox_Diagram_Comparison_Freq As System.Windows.Forms.TextBox
    Friend WithEvents txt_diagram_R_Divider As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_diagram_OUT_freq_from_REG As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_N_Frac As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_N_Int As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_diagram_Xtal_Freq As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
