<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_TALDAVEX_Syth_Ver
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_TALDAVEX_Syth_Ver))
        Me.Txt_TALDAVEX_Syth_Ver = New System.Windows.Forms.TextBox()
        Me.Lbl_TALDAVEX_Syth1 = New System.Windows.Forms.Label()
        Me.Lbl_TALDAVEX_Syth2 = New System.Windows.Forms.Label()
        Me.Lbl_TALDAVEX_Syth_Curr_Ver = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pic_Quaderex_Logo = New System.Windows.Forms.PictureBox()
        CType(Me.Pic_Quaderex_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt_TALDAVEX_Syth_Ver
        '
        Me.Txt_TALDAVEX_Syth_Ver.Location = New System.Drawing.Point(16, 191)
        Me.Txt_TALDAVEX_Syth_Ver.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_TALDAVEX_Syth_Ver.Name = "Txt_TALDAVEX_Syth_Ver"
        Me.Txt_TALDAVEX_Syth_Ver.ReadOnly = True
        Me.Txt_TALDAVEX_Syth_Ver.Size = New System.Drawing.Size(249, 22)
        Me.Txt_TALDAVEX_Syth_Ver.TabIndex = 1
        '
        'Lbl_TALDAVEX_Syth1
        '
        Me.Lbl_TALDAVEX_Syth1.AutoSize = True
        Me.Lbl_TALDAVEX_Syth1.Location = New System.Drawing.Point(12, 123)
        Me.Lbl_TALDAVEX_Syth1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_TALDAVEX_Syth1.Name = "Lbl_TALDAVEX_Syth1"
        Me.Lbl_TALDAVEX_Syth1.Size = New System.Drawing.Size(132, 34)
        Me.Lbl_TALDAVEX_Syth1.TabIndex = 2
        Me.Lbl_TALDAVEX_Syth1.Text = "DortaTor Inc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Rights Reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Lbl_TALDAVEX_Syth2
        '
        Me.Lbl_TALDAVEX_Syth2.AutoSize = True
        Me.Lbl_TALDAVEX_Syth2.Location = New System.Drawing.Point(263, 123)
        Me.Lbl_TALDAVEX_Syth2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_TALDAVEX_Syth2.Name = "Lbl_TALDAVEX_Syth2"
        Me.Lbl_TALDAVEX_Syth2.Size = New System.Drawing.Size(133, 68)
        Me.Lbl_TALDAVEX_Syth2.TabIndex = 3
        Me.Lbl_TALDAVEX_Syth2.Text = "DortaTor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Evaluation Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version:  3.0000" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Lbl_TALDAVEX_Syth_Curr_Ver
        '
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.AutoSize = True
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.Location = New System.Drawing.Point(12, 171)
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.Name = "Lbl_TALDAVEX_Syth_Curr_Ver"
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.Size = New System.Drawing.Size(126, 17)
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.TabIndex = 4
        Me.Lbl_TALDAVEX_Syth_Curr_Ver.Text = "Published Version:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 230)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 51)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "For technical support: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://www.vendor-support.example/en/index.html" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Pic_Quaderex_Logo
        '
        Me.Pic_Quaderex_Logo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic_Quaderex_Logo.Image = CType(resources.GetObject("Pic_Quaderex_Logo.Image"), System.Drawing.Image)
        Me.Pic_Quaderex_Logo.Location = New System.Drawing.Point(0, 2)
        Me.Pic_Quaderex_Logo.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_Quaderex_Logo.Name = "Pic_Quaderex_Logo"
        Me.Pic_Quaderex_Logo.Size = New System.Drawing.Size(525, 104)
        Me.Pic_Quaderex_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Quaderex_Logo.TabIndex = 0
        Me.Pic_Quaderex_Logo.TabStop = False
        '
        'Frm_TALDAVEX_Syth_Ver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(529, 293)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl_TALDAVEX_Syth_Curr_Ver)
        Me.Controls.Add(Me.Lbl_TALDAVEX_Syth2)
        Me.Controls.Add(Me.Lbl_TALDAVEX_Syth1)
        Me.Controls.Add(Me.Txt_TALDAVEX_Syth_Ver)
        Me.Controls.Add(Me.Pic_Quaderex_Logo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Frm_TALDAVEX_Syth_Ver"
        Me.Text = "TALDAVEX Evaluation Software"
        CType(Me.Pic_Quaderex_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic_Quaderex_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Txt_TALDAVEX_Syth_Ver As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TALDAVEX_Syth1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_TALDAVEX_Syth2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_TALDAVEX_Syth_Curr_Ver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
