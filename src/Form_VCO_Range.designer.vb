<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_VCO_Range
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_VCO_Range))
        Me.TextBox_Start_Freq = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.TextBox_Step = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_MaxFreqLimit = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_crt_freq = New System.Windows.Forms.TextBox()
        Me.Label_Current_Center_Freq = New System.Windows.Forms.Label()
        Me.TextBox_Range_high = New System.Windows.Forms.TextBox()
        Me.TextBox_Range_low = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Label_NDivOutOfRange = New System.Windows.Forms.Label()
        Me.Label_NDivErr_LowRange = New System.Windows.Forms.Label()
        Me.Label_NDivErr_HighRange = New System.Windows.Forms.Label()
        Me.Label_NDivErr_CrtRange = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox_Start_Freq
        '
        Me.TextBox_Start_Freq.Location = New System.Drawing.Point(253, 11)
        Me.TextBox_Start_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Start_Freq.Name = "TextBox_Start_Freq"
        Me.TextBox_Start_Freq.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_Start_Freq.TabIndex = 0
        Me.TextBox_Start_Freq.Text = "500"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Start freq [MHz]"
        '
        'Button_Start
        '
        Me.Button_Start.Location = New System.Drawing.Point(20, 245)
        Me.Button_Start.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(167, 30)
        Me.Button_Start.TabIndex = 2
        Me.Button_Start.Text = "Start Scan"
        Me.Button_Start.UseVisualStyleBackColor = True
        '
        'TextBox_Step
        '
        Me.TextBox_Step.Location = New System.Drawing.Point(253, 43)
        Me.TextBox_Step.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Step.Name = "TextBox_Step"
        Me.TextBox_Step.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_Step.TabIndex = 3
        Me.TextBox_Step.Text = "50"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Coarse Step [MHz]"
        '
        'TextBox_MaxFreqLimit
        '
        Me.TextBox_MaxFreqLimit.Location = New System.Drawing.Point(253, 75)
        Me.TextBox_MaxFreqLimit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_MaxFreqLimit.Name = "TextBox_MaxFreqLimit"
        Me.TextBox_MaxFreqLimit.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_MaxFreqLimit.TabIndex = 5
        Me.TextBox_MaxFreqLimit.Text = "20000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Freq Max Limit [MHz]"
        '
        'TextBox_crt_freq
        '
        Me.TextBox_crt_freq.Location = New System.Drawing.Point(253, 161)
        Me.TextBox_crt_freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_crt_freq.Name = "TextBox_crt_freq"
        Me.TextBox_crt_freq.ReadOnly = True
        Me.TextBox_crt_freq.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_crt_freq.TabIndex = 7
        '
        'Label_Current_Center_Freq
        '
        Me.Label_Current_Center_Freq.AutoSize = True
        Me.Label_Current_Center_Freq.Location = New System.Drawing.Point(16, 161)
        Me.Label_Current_Center_Freq.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Current_Center_Freq.Name = "Label_Current_Center_Freq"
        Me.Label_Current_Center_Freq.Size = New System.Drawing.Size(128, 17)
        Me.Label_Current_Center_Freq.TabIndex = 8
        Me.Label_Current_Center_Freq.Text = "Current Freq [MHz]"
        '
        'TextBox_Range_high
        '
        Me.TextBox_Range_high.Location = New System.Drawing.Point(253, 129)
        Me.TextBox_Range_high.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Range_high.Name = "TextBox_Range_high"
        Me.TextBox_Range_high.ReadOnly = True
        Me.TextBox_Range_high.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_Range_high.TabIndex = 9
        '
        'TextBox_Range_low
        '
        Me.TextBox_Range_low.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Range_low.Location = New System.Drawing.Point(253, 193)
        Me.TextBox_Range_low.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_Range_low.Name = "TextBox_Range_low"
        Me.TextBox_Range_low.ReadOnly = True
        Me.TextBox_Range_low.Size = New System.Drawing.Size(132, 22)
        Me.TextBox_Range_low.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 129)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Freq  Limit High [MHz]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 193)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Freq  Limit Low [MHz]"
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Enabled = False
        Me.Button_Cancel.Location = New System.Drawing.Point(284, 249)
        Me.Button_Cancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(103, 28)
        Me.Button_Cancel.TabIndex = 13
        Me.Button_Cancel.Text = "Stop Scan"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Label_NDivOutOfRange
        '
        Me.Label_NDivOutOfRange.AutoSize = True
        Me.Label_NDivOutOfRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NDivOutOfRange.ForeColor = System.Drawing.Color.Red
        Me.Label_NDivOutOfRange.Location = New System.Drawing.Point(16, 293)
        Me.Label_NDivOutOfRange.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_NDivOutOfRange.Name = "Label_NDivOutOfRange"
        Me.Label_NDivOutOfRange.Size = New System.Drawing.Size(181, 17)
        Me.Label_NDivOutOfRange.TabIndex = 14
        Me.Label_NDivOutOfRange.Text = "Label_NDivOutOfRange"
        '
        'Label_NDivErr_LowRange
        '
        Me.Label_NDivErr_LowRange.AutoSize = True
        Me.Label_NDivErr_LowRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NDivErr_LowRange.ForeColor = System.Drawing.Color.Red
        Me.Label_NDivErr_LowRange.Location = New System.Drawing.Point(395, 197)
        Me.Label_NDivErr_LowRange.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_NDivErr_LowRange.Name = "Label_NDivErr_LowRange"
        Me.Label_NDivErr_LowRange.Size = New System.Drawing.Size(137, 17)
        Me.Label_NDivErr_LowRange.TabIndex = 15
        Me.Label_NDivErr_LowRange.Text = "NDiv OutOfRange"
        '
        'Label_NDivErr_HighRange
        '
        Me.Label_NDivErr_HighRange.AutoSize = True
        Me.Label_NDivErr_HighRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NDivErr_HighRange.ForeColor = System.Drawing.Color.Red
        Me.Label_NDivErr_HighRange.Location = New System.Drawing.Point(395, 133)
        Me.Label_NDivErr_HighRange.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_NDivErr_HighRange.Name = "Label_NDivErr_HighRange"
        Me.Label_NDivErr_HighRange.Size = New System.Drawing.Size(137, 17)
        Me.Label_NDivErr_HighRange.TabIndex = 16
        Me.Label_NDivErr_HighRange.Text = "NDiv OutOfRange"
        '
        'Label_NDivErr_CrtRange
        '
        Me.Label_NDivErr_CrtRange.AutoSize = True
        Me.Label_NDivErr_CrtRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NDivErr_CrtRange.ForeColor = System.Drawing.Color.Red
        Me.Label_NDivErr_CrtRange.Location = New System.Drawing.Point(395, 165)
        Me.Label_NDivErr_CrtRange.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_NDivErr_CrtRange.Name = "Label_NDivErr_CrtRange"
        Me.Label_NDivErr_CrtRange.Size = New System.Drawing.Size(137, 17)
        Me.Label_NDivErr_CrtRange.TabIndex = 17
        Me.Label_NDivErr_CrtRange.Text = "NDiv OutOfRange"
        '
        'Form_VCO_Range
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 320)
        Me.Controls.Add(Me.Label_NDivErr_CrtRange)
        Me.Controls.Add(Me.Label_NDivErr_HighRange)
        Me.Controls.Add(Me.Label_NDivErr_LowRange)
        Me.Controls.Add(Me.Label_NDivOutOfRange)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_Range_low)
        Me.Controls.Add(Me.TextBox_Range_high)
        Me.Controls.Add(Me.Label_Current_Center_Freq)
        Me.Controls.Add(Me.TextBox_crt_freq)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_MaxFreqLimit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_Step)
        Me.Controls.Add(Me.Button_Start)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_Start_Freq)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "Form_VCO_Range"
        Me.Text = "Scan VCO Frequency"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_Start_Freq As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Start As System.Windows.Forms.Button
    Friend WithEvents TextBox_Step As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MaxFreqLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_crt_freq As System.Windows.Forms.TextBox
    Friend WithEvents Label_Current_Center_Freq As System.Windows.Forms.Label
    Friend WithEvents TextBox_Range_high As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Range_low As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label_NDivOutOfRange As System.Windows.Forms.Label
    Friend WithEvents Label_NDivErr_LowRange As System.Windows.Forms.Label
    Friend WithEvents Label_NDivErr_HighRange As System.Windows.Forms.Label
    Friend WithEvents Label_NDivErr_CrtRange As System.Windows.Forms.Label
End Class
