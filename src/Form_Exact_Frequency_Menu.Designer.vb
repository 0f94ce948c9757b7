<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Exact_Frequency_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Exact_Frequency_Menu))
        Me.Label_Exact_Method_of_Oeration = New System.Windows.Forms.Label()
        Me.RadioButton_Manual_Mode = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Ch_Spacing_Mode = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Abs_Freq_Mode = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Exact_Method_of_Oeration
        '
        Me.Label_Exact_Method_of_Oeration.AutoSize = True
        Me.Label_Exact_Method_of_Oeration.Location = New System.Drawing.Point(8, 32)
        Me.Label_Exact_Method_of_Oeration.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Exact_Method_of_Oeration.Name = "Label_Exact_Method_of_Oeration"
        Me.Label_Exact_Method_of_Oeration.Size = New System.Drawing.Size(321, 17)
        Me.Label_Exact_Method_of_Oeration.TabIndex = 3
        Me.Label_Exact_Method_of_Oeration.Text = "Please click on one of three methods of operation"
        '
        'RadioButton_Manual_Mode
        '
        Me.RadioButton_Manual_Mode.AutoSize = True
        Me.RadioButton_Manual_Mode.Location = New System.Drawing.Point(12, 62)
        Me.RadioButton_Manual_Mode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_Manual_Mode.Name = "RadioButton_Manual_Mode"
        Me.RadioButton_Manual_Mode.Size = New System.Drawing.Size(114, 21)
        Me.RadioButton_Manual_Mode.TabIndex = 4
        Me.RadioButton_Manual_Mode.Text = "Manual Mode"
        Me.RadioButton_Manual_Mode.UseVisualStyleBackColor = True
        '
        'RadioButton_Ch_Spacing_Mode
        '
        Me.RadioButton_Ch_Spacing_Mode.AutoSize = True
        Me.RadioButton_Ch_Spacing_Mode.Location = New System.Drawing.Point(12, 82)
        Me.RadioButton_Ch_Spacing_Mode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_Ch_Spacing_Mode.Name = "RadioButton_Ch_Spacing_Mode"
        Me.RadioButton_Ch_Spacing_Mode.Size = New System.Drawing.Size(175, 21)
        Me.RadioButton_Ch_Spacing_Mode.TabIndex = 5
        Me.RadioButton_Ch_Spacing_Mode.Text = "Channel Spacing Mode"
        Me.RadioButton_Ch_Spacing_Mode.UseVisualStyleBackColor = True
        '
        'RadioButton_Abs_Freq_Mode
        '
        Me.RadioButton_Abs_Freq_Mode.AutoSize = True
        Me.RadioButton_Abs_Freq_Mode.Location = New System.Drawing.Point(12, 103)
        Me.RadioButton_Abs_Freq_Mode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_Abs_Freq_Mode.Name = "RadioButton_Abs_Freq_Mode"
        Me.RadioButton_Abs_Freq_Mode.Size = New System.Drawing.Size(198, 21)
        Me.RadioButton_Abs_Freq_Mode.TabIndex = 6
        Me.RadioButton_Abs_Freq_Mode.Text = "Absolute Frequency Mode "
        Me.RadioButton_Abs_Freq_Mode.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton_Ch_Spacing_Mode)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Manual_Mode)
        Me.GroupBox1.Controls.Add(Me.Label_Exact_Method_of_Oeration)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Abs_Freq_Mode)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(337, 140)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'Form_Exact_Frequency_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 172)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form_Exact_Frequency_Menu"
        Me.Text = "Exact Frequency Methods"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Exact_Method_of_Oeration As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Manual_Mode As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Ch_Spacing_Mode As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Abs_Freq_Mode As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
