<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class History_RW_Regs_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(History_RW_Regs_Form))
        Me.TextBox_History_RW_Regs = New System.Windows.Forms.TextBox()
        Me.GroupBox_RegAddr_HexDec = New System.Windows.Forms.GroupBox()
        Me.RadioButton_RegAddr_Dec = New System.Windows.Forms.RadioButton()
        Me.RadioButton_RegAddr_Hex = New System.Windows.Forms.RadioButton()
        Me.GroupBox_RegData_HexDec = New System.Windows.Forms.GroupBox()
        Me.RadioButton_RegData_Dec = New System.Windows.Forms.RadioButton()
        Me.RadioButton_RegData_Hex = New System.Windows.Forms.RadioButton()
        Me.GroupBox_History_Steps = New System.Windows.Forms.GroupBox()
        Me.CheckBox_show_reg = New System.Windows.Forms.CheckBox()
        Me.RadioButton_Steps_All = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Steps_20 = New System.Windows.Forms.RadioButton()
        Me.Button_SaveToFile = New System.Windows.Forms.Button()
        Me.Button_clear_history = New System.Windows.Forms.Button()
        Me.GroupBox_RegAddr_HexDec.SuspendLayout()
        Me.GroupBox_RegData_HexDec.SuspendLayout()
        Me.GroupBox_History_Steps.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_History_RW_Regs
        '
        Me.TextBox_History_RW_Regs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_History_RW_Regs.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_History_RW_Regs.Location = New System.Drawing.Point(16, 15)
        Me.TextBox_History_RW_Regs.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_History_RW_Regs.Multiline = True
        Me.TextBox_History_RW_Regs.Name = "TextBox_History_RW_Regs"
        Me.TextBox_History_RW_Regs.ReadOnly = True
        Me.TextBox_History_RW_Regs.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_History_RW_Regs.Size = New System.Drawing.Size(907, 504)
        Me.TextBox_History_RW_Regs.TabIndex = 0
        Me.TextBox_History_RW_Regs.WordWrap = False
        '
        'GroupBox_RegAddr_HexDec
        '
        Me.GroupBox_RegAddr_HexDec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_RegAddr_HexDec.Controls.Add(Me.RadioButton_RegAddr_Dec)
        Me.GroupBox_RegAddr_HexDec.Controls.Add(Me.RadioButton_RegAddr_Hex)
        Me.GroupBox_RegAddr_HexDec.Location = New System.Drawing.Point(16, 527)
        Me.GroupBox_RegAddr_HexDec.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_RegAddr_HexDec.Name = "GroupBox_RegAddr_HexDec"
        Me.GroupBox_RegAddr_HexDec.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_RegAddr_HexDec.Size = New System.Drawing.Size(127, 52)
        Me.GroupBox_RegAddr_HexDec.TabIndex = 1
        Me.GroupBox_RegAddr_HexDec.TabStop = False
        Me.GroupBox_RegAddr_HexDec.Text = "RegAddr"
        '
        'RadioButton_RegAddr_Dec
        '
        Me.RadioButton_RegAddr_Dec.AutoSize = True
        Me.RadioButton_RegAddr_Dec.Location = New System.Drawing.Point(68, 23)
        Me.RadioButton_RegAddr_Dec.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_RegAddr_Dec.Name = "RadioButton_RegAddr_Dec"
        Me.RadioButton_RegAddr_Dec.Size = New System.Drawing.Size(54, 21)
        Me.RadioButton_RegAddr_Dec.TabIndex = 1
        Me.RadioButton_RegAddr_Dec.Text = "Dec"
        Me.RadioButton_RegAddr_Dec.UseVisualStyleBackColor = True
        '
        'RadioButton_RegAddr_Hex
        '
        Me.RadioButton_RegAddr_Hex.AutoSize = True
        Me.RadioButton_RegAddr_Hex.Checked = True
        Me.RadioButton_RegAddr_Hex.Location = New System.Drawing.Point(8, 23)
        Me.RadioButton_RegAddr_Hex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_RegAddr_Hex.Name = "RadioButton_RegAddr_Hex"
        Me.RadioButton_RegAddr_Hex.Size = New System.Drawing.Size(53, 21)
        Me.RadioButton_RegAddr_Hex.TabIndex = 0
        Me.RadioButton_RegAddr_Hex.TabStop = True
        Me.RadioButton_RegAddr_Hex.Text = "Hex"
        Me.RadioButton_RegAddr_Hex.UseVisualStyleBackColor = True
        '
        'GroupBox_RegData_HexDec
        '
        Me.GroupBox_RegData_HexDec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_RegData_HexDec.Controls.Add(Me.RadioButton_RegData_Dec)
        Me.GroupBox_RegData_HexDec.Controls.Add(Me.RadioButton_RegData_Hex)
        Me.GroupBox_RegData_HexDec.Location = New System.Drawing.Point(148, 527)
        Me.GroupBox_RegData_HexDec.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_RegData_HexDec.Name = "GroupBox_RegData_HexDec"
        Me.GroupBox_RegData_HexDec.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_RegData_HexDec.Size = New System.Drawing.Size(128, 52)
        Me.GroupBox_RegData_HexDec.TabIndex = 2
        Me.GroupBox_RegData_HexDec.TabStop = False
        Me.GroupBox_RegData_HexDec.Text = "RegData"
        '
        'RadioButton_RegData_Dec
        '
        Me.RadioButton_RegData_Dec.AutoSize = True
        Me.RadioButton_RegData_Dec.Location = New System.Drawing.Point(67, 23)
        Me.RadioButton_RegData_Dec.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_RegData_Dec.Name = "RadioButton_RegData_Dec"
        Me.RadioButton_RegData_Dec.Size = New System.Drawing.Size(54, 21)
        Me.RadioButton_RegData_Dec.TabIndex = 1
        Me.RadioButton_RegData_Dec.Text = "Dec"
        Me.RadioButton_RegData_Dec.UseVisualStyleBackColor = True
        '
        'RadioButton_RegData_Hex
        '
        Me.RadioButton_RegData_Hex.AutoSize = True
        Me.RadioButton_RegData_Hex.Checked = True
        Me.RadioButton_RegData_Hex.Location = New System.Drawing.Point(8, 23)
        Me.RadioButton_RegData_Hex.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_RegData_Hex.Name = "RadioButton_RegData_Hex"
        Me.RadioButton_RegData_Hex.Size = New System.Drawing.Size(53, 21)
        Me.RadioButton_RegData_Hex.TabIndex = 0
        Me.RadioButton_RegData_Hex.TabStop = True
        Me.RadioButton_RegData_Hex.Text = "Hex"
        Me.RadioButton_RegData_Hex.UseVisualStyleBackColor = True
        '
        'GroupBox_History_Steps
        '
        Me.GroupBox_History_Steps.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_History_Steps.Controls.Add(Me.CheckBox_show_reg)
        Me.GroupBox_History_Steps.Controls.Add(Me.RadioButton_Steps_All)
        Me.GroupBox_History_Steps.Controls.Add(Me.RadioButton_Steps_20)
        Me.GroupBox_History_Steps.Location = New System.Drawing.Point(284, 527)
        Me.GroupBox_History_Steps.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_History_Steps.Name = "GroupBox_History_Steps"
        Me.GroupBox_History_Steps.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_History_Steps.Size = New System.Drawing.Size(351, 53)
        Me.GroupBox_History_Steps.TabIndex = 3
        Me.GroupBox_History_Steps.TabStop = False
        Me.GroupBox_History_Steps.Text = "History Lines Displayed"
        '
        'CheckBox_show_reg
        '
        Me.CheckBox_show_reg.AutoSize = True
        Me.CheckBox_show_reg.Checked = True
        Me.CheckBox_show_reg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_show_reg.Location = New System.Drawing.Point(140, 28)
        Me.CheckBox_show_reg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox_show_reg.Name = "CheckBox_show_reg"
        Me.CheckBox_show_reg.Size = New System.Drawing.Size(100, 21)
        Me.CheckBox_show_reg.TabIndex = 6
        Me.CheckBox_show_reg.Text = "CheckBox1"
        Me.CheckBox_show_reg.UseVisualStyleBackColor = True
        '
        'RadioButton_Steps_All
        '
        Me.RadioButton_Steps_All.AutoSize = True
        Me.RadioButton_Steps_All.Checked = True
        Me.RadioButton_Steps_All.Location = New System.Drawing.Point(65, 27)
        Me.RadioButton_Steps_All.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_Steps_All.Name = "RadioButton_Steps_All"
        Me.RadioButton_Steps_All.Size = New System.Drawing.Size(44, 21)
        Me.RadioButton_Steps_All.TabIndex = 1
        Me.RadioButton_Steps_All.TabStop = True
        Me.RadioButton_Steps_All.Text = "All"
        Me.RadioButton_Steps_All.UseVisualStyleBackColor = True
        '
        'RadioButton_Steps_20
        '
        Me.RadioButton_Steps_20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RadioButton_Steps_20.AutoSize = True
        Me.RadioButton_Steps_20.Location = New System.Drawing.Point(8, 26)
        Me.RadioButton_Steps_20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton_Steps_20.Name = "RadioButton_Steps_20"
        Me.RadioButton_Steps_20.Size = New System.Drawing.Size(45, 21)
        Me.RadioButton_Steps_20.TabIndex = 0
        Me.RadioButton_Steps_20.Text = "20"
        Me.RadioButton_Steps_20.UseVisualStyleBackColor = True
        '
        'Button_SaveToFile
        '
        Me.Button_SaveToFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_SaveToFile.Location = New System.Drawing.Point(664, 527)
        Me.Button_SaveToFile.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_SaveToFile.Name = "Button_SaveToFile"
        Me.Button_SaveToFile.Size = New System.Drawing.Size(144, 52)
        Me.Button_SaveToFile.TabIndex = 4
        Me.Button_SaveToFile.Text = "Save History"
        Me.Button_SaveToFile.UseVisualStyleBackColor = True
        '
        'Button_clear_history
        '
        Me.Button_clear_history.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_clear_history.Location = New System.Drawing.Point(816, 527)
        Me.Button_clear_history.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_clear_history.Name = "Button_clear_history"
        Me.Button_clear_history.Size = New System.Drawing.Size(108, 53)
        Me.Button_clear_history.TabIndex = 5
        Me.Button_clear_history.Text = "Clear History"
        Me.Button_clear_history.UseVisualStyleBackColor = True
        '
        'History_RW_Regs_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 593)
        Me.Controls.Add(Me.Button_clear_history)
        Me.Controls.Add(Me.Button_SaveToFile)
        Me.Controls.Add(Me.GroupBox_History_Steps)
        Me.Controls.Add(Me.GroupBox_RegData_HexDec)
        Me.Controls.Add(Me.GroupBox_RegAddr_HexDec)
        Me.Controls.Add(Me.TextBox_History_RW_Regs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "History_RW_Regs_Form"
        Me.Text = "History_RW_Regs"
        Me.GroupBox_RegAddr_HexDec.ResumeLayout(False)
        Me.GroupBox_RegAddr_HexDec.PerformLayout()
        Me.GroupBox_RegData_HexDec.ResumeLayout(False)
        Me.GroupBox_RegData_HexDec.PerformLayout()
        Me.GroupBox_History_Steps.ResumeLayout(False)
        Me.GroupBox_History_Steps.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox_History_RW_Regs As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_RegAddr_HexDec As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_RegAddr_Dec As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_RegAddr_Hex As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_RegData_HexDec As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_RegData_Dec As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_RegData_Hex As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_History_Steps As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Steps_All As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Steps_20 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_SaveToFile As System.Windows.Forms.Button
    Friend WithEvents Button_clear_history As System.Windows.Forms.Button
    Friend WithEvents CheckBox_show_reg As System.Windows.Forms.CheckBox
End Class
