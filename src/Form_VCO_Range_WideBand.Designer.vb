<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_VCO_Range_WideBand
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_VCO_Range_WideBand))
    Me.Label_Mid_Range = New System.Windows.Forms.Label()
    Me.Label_Warning = New System.Windows.Forms.Label()
    Me.Label_High_Range = New System.Windows.Forms.Label()
    Me.Label_Low_Range = New System.Windows.Forms.Label()
    Me.Button_Cancel = New System.Windows.Forms.Button()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.TextBox_Range_low = New System.Windows.Forms.TextBox()
    Me.TextBox_Range_high = New System.Windows.Forms.TextBox()
    Me.Label_Current_Center_Freq = New System.Windows.Forms.Label()
    Me.TextBox_crt_freq = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.TextBox_MaxFreqLimit = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.TextBox_Step = New System.Windows.Forms.TextBox()
    Me.Button_Start = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.TextBox_Start_Freq = New System.Windows.Forms.TextBox()
    Me.GroupBox_Frq_Range = New System.Windows.Forms.GroupBox()
    Me.GroupBox_Frq_Range.SuspendLayout()
    Me.SuspendLayout()
    '
    'Label_Mid_Range
    '
    Me.Label_Mid_Range.AutoSize = True
    Me.Label_Mid_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Mid_Range.ForeColor = System.Drawing.Color.Black
    Me.Label_Mid_Range.Location = New System.Drawing.Point(3, 38)
    Me.Label_Mid_Range.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label_Mid_Range.Name = "Label_Mid_Range"
    Me.Label_Mid_Range.Size = New System.Drawing.Size(132, 17)
    Me.Label_Mid_Range.TabIndex = 35
    Me.Label_Mid_Range.Text = "1400 - 2100 MHz"
    '
    'Label_Warning
    '
    Me.Label_Warning.AutoSize = True
    Me.Label_Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Warning.ForeColor = System.Drawing.Color.Red
    Me.Label_Warning.Location = New System.Drawing.Point(16, 263)
    Me.Label_Warning.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label_Warning.Name = "Label_Warning"
    Me.Label_Warning.Size = New System.Drawing.Size(457, 34)
    Me.Label_Warning.TabIndex = 34
    Me.Label_Warning.Text = "TALDAVEX829LP6GE operates on the following 3 frequency ranges." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setup start and stop freque" & _
        "ncies accordingly."
    '
    'Label_High_Range
    '
    Me.Label_High_Range.AutoSize = True
    Me.Label_High_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_High_Range.ForeColor = System.Drawing.Color.Black
    Me.Label_High_Range.Location = New System.Drawing.Point(3, 62)
    Me.Label_High_Range.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label_High_Range.Name = "Label_High_Range"
    Me.Label_High_Range.Size = New System.Drawing.Size(127, 17)
    Me.Label_High_Range.TabIndex = 33
    Me.Label_High_Range.Text = "2800 - 4200MHz"
    '
    'Label_Low_Range
    '
    Me.Label_Low_Range.AutoSize = True
    Me.Label_Low_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Low_Range.ForeColor = System.Drawing.Color.Black
    Me.Label_Low_Range.Location = New System.Drawing.Point(8, 20)
    Me.Label_Low_Range.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label_Low_Range.Name = "Label_Low_Range"
    Me.Label_Low_Range.Size = New System.Drawing.Size(114, 17)
    Me.Label_Low_Range.TabIndex = 32
    Me.Label_Low_Range.Text = "45 - 1050 MHz"
    '
    'Button_Cancel
    '
    Me.Button_Cancel.Enabled = False
    Me.Button_Cancel.Location = New System.Drawing.Point(311, 218)
    Me.Button_Cancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Button_Cancel.Name = "Button_Cancel"
    Me.Button_Cancel.Size = New System.Drawing.Size(103, 28)
    Me.Button_Cancel.TabIndex = 31
    Me.Button_Cancel.Text = "Stop Scan"
    Me.Button_Cancel.UseVisualStyleBackColor = True
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(16, 177)
    Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(143, 17)
    Me.Label6.TabIndex = 30
    Me.Label6.Text = "Freq  Limit Low [MHz]"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(16, 113)
    Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(147, 17)
    Me.Label5.TabIndex = 29
    Me.Label5.Text = "Freq  Limit High [MHz]"
    '
    'TextBox_Range_low
    '
    Me.TextBox_Range_low.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TextBox_Range_low.Location = New System.Drawing.Point(280, 177)
    Me.TextBox_Range_low.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TextBox_Range_low.Name = "TextBox_Range_low"
    Me.TextBox_Range_low.ReadOnly = True
    Me.TextBox_Range_low.Size = New System.Drawing.Size(132, 22)
    Me.TextBox_Range_low.TabIndex = 28
    '
    'TextBox_Range_high
    '
    Me.TextBox_Range_high.Location = New System.Drawing.Point(280, 113)
    Me.TextBox_Range_high.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TextBox_Range_high.Name = "TextBox_Range_high"
    Me.TextBox_Range_high.ReadOnly = True
    Me.TextBox_Range_high.Size = New System.Drawing.Size(132, 22)
    Me.TextBox_Range_high.TabIndex = 27
    '
    'Label_Current_Center_Freq
    '
    Me.Label_Current_Center_Freq.AutoSize = True
    Me.Label_Current_Center_Freq.Location = New System.Drawing.Point(16, 145)
    Me.Label_Current_Center_Freq.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label_Current_Center_Freq.Name = "Label_Current_Center_Freq"
    Me.Label_Current_Center_Freq.Size = New System.Drawing.Size(128, 17)
    Me.Label_Current_Center_Freq.TabIndex = 26
    Me.Label_Current_Center_Freq.Text = "Current Freq [MHz]"
    '
    'TextBox_crt_freq
    '
    Me.TextBox_crt_freq.Location = New System.Drawing.Point(280, 145)
    Me.TextBox_crt_freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TextBox_crt_freq.Name = "TextBox_crt_freq"
    Me.TextBox_crt_freq.ReadOnly = True
    Me.TextBox_crt_freq.Size = New System.Drawing.Size(132, 22)
    Me.TextBox_crt_freq.TabIndex = 25
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(16, 71)
    Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(139, 17)
    Me.Label3.TabIndex = 24
    Me.Label3.Text = "Freq Max Limit [MHz]"
    '
    'TextBox_MaxFreqLimit
    '
    Me.TextBox_MaxFreqLimit.Location = New System.Drawing.Point(280, 71)
    Me.TextBox_MaxFreqLimit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TextBox_MaxFreqLimit.Name = "TextBox_MaxFreqLimit"
    Me.TextBox_MaxFreqLimit.Size = New System.Drawing.Size(132, 22)
    Me.TextBox_MaxFreqLimit.TabIndex = 23
    Me.TextBox_MaxFreqLimit.Text = "20000"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(16, 43)
    Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(126, 17)
    Me.Label2.TabIndex = 22
    Me.Label2.Text = "Coarse Step [MHz]"
    '
    'TextBox_Step
    '
    Me.TextBox_Step.Location = New System.Drawing.Point(280, 39)
    Me.TextBox_Step.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TextBox_Step.Name = "TextBox_Step"
    Me.TextBox_Step.Size = New System.Drawing.Size(132, 22)
    Me.TextBox_Step.TabIndex = 21
    Me.TextBox_Step.Text = "50"
    '
    'Button_Start
    '
    Me.Button_Start.Location = New System.Drawing.Point(16, 217)
    Me.Button_Start.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Button_Start.Name = "Button_Start"
    Me.Button_Start.Size = New System.Drawing.Size(167, 30)
    Me.Button_Start.TabIndex = 20
    Me.Button_Start.Text = "Start Scan"
    Me.Button_Start.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(16, 11)
    Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(107, 17)
    Me.Label1.TabIndex = 19
    Me.Label1.Text = "Start freq [MHz]"
    '
    'TextBox_Start_Freq
    '
    Me.TextBox_Start_Freq.Location = New System.Drawing.Point(280, 7)
    Me.TextBox_Start_Freq.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.TextBox_Start_Freq.Name = "TextBox_Start_Freq"
    Me.TextBox_Start_Freq.Size = New System.Drawing.Size(132, 22)
    Me.TextBox_Start_Freq.TabIndex = 18
    Me.TextBox_Start_Freq.Text = "500"
    '
    'GroupBox_Frq_Range
    '
    Me.GroupBox_Frq_Range.Controls.Add(Me.Label_Low_Range)
    Me.GroupBox_Frq_Range.Controls.Add(Me.Label_Mid_Range)
    Me.GroupBox_Frq_Range.Controls.Add(Me.Label_High_Range)
    Me.GroupBox_Frq_Range.Location = New System.Drawing.Point(20, 311)
    Me.GroupBox_Frq_Range.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.GroupBox_Frq_Range.Name = "GroupBox_Frq_Range"
    Me.GroupBox_Frq_Range.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.GroupBox_Frq_Range.Size = New System.Drawing.Size(153, 92)
    Me.GroupBox_Frq_Range.TabIndex = 36
    Me.GroupBox_Frq_Range.TabStop = False
    Me.GroupBox_Frq_Range.Text = "Frequencies"
    '
    'Form_VCO_Range_WideBand
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(495, 414)
    Me.Controls.Add(Me.GroupBox_Frq_Range)
    Me.Controls.Add(Me.Label_Warning)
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
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    Me.Name = "Form_VCO_Range_WideBand"
    Me.Text = "Form_VCO_Range_WideBand"
    Me.GroupBox_Frq_Range.ResumeLayout(False)
    Me.GroupBox_Frq_Range.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label_Mid_Range As System.Windows.Forms.Label
  Friend WithEvents Label_Warning As System.Windows.Forms.Label
  Friend WithEvents Label_High_Range As System.Windows.Forms.Label
  Friend WithEvents Label_Low_Range As System.Windows.Forms.Label
  Friend WithEvents Button_Cancel As System.Windows.Forms.Button
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents TextBox_Range_low As System.Windows.Forms.TextBox
  Friend WithEvents TextBox_Range_high As System.Windows.Forms.TextBox
  Friend WithEvents Label_Current_Center_Freq As System.Windows.Forms.Label
  Friend WithEvents TextBox_crt_freq As System.Windows.Forms.TextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents TextBox_MaxFreqLimit As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents TextBox_Step As System.Windows.Forms.TextBox
  Friend WithEvents Button_Start As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents TextBox_Start_Freq As System.Windows.Forms.TextBox
  Friend WithEvents GroupBox_Frq_Range As System.Windows.Forms.GroupBox
End Class
