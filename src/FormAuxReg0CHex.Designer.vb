<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAuxReg0CHex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAuxReg0CHex))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_reg12 = New System.Windows.Forms.TextBox()
        Me.Button_Read_Reg0ch = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmd_reg_12_write = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.TextBox_reg12)
        Me.GroupBox3.Controls.Add(Me.Button_Read_Reg0ch)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.cmd_reg_12_write)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 15)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(291, 135)
        Me.GroupBox3.TabIndex = 242
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Register 0Ch: Channels/Ref"
        '
        'TextBox_reg12
        '
        Me.TextBox_reg12.Location = New System.Drawing.Point(8, 30)
        Me.TextBox_reg12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox_reg12.Name = "TextBox_reg12"
        Me.TextBox_reg12.Size = New System.Drawing.Size(96, 23)
        Me.TextBox_reg12.TabIndex = 77
        '
        'Button_Read_Reg0ch
        '
        Me.Button_Read_Reg0ch.Location = New System.Drawing.Point(219, 23)
        Me.Button_Read_Reg0ch.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button_Read_Reg0ch.Name = "Button_Read_Reg0ch"
        Me.Button_Read_Reg0ch.Size = New System.Drawing.Size(57, 25)
        Me.Button_Read_Reg0ch.TabIndex = 76
        Me.Button_Read_Reg0ch.Text = "Read"
        Me.Button_Read_Reg0ch.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(113, 33)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 17)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "Integer"
        '
        'cmd_reg_12_write
        '
        Me.cmd_reg_12_write.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_reg_12_write.Location = New System.Drawing.Point(219, 55)
        Me.cmd_reg_12_write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmd_reg_12_write.Name = "cmd_reg_12_write"
        Me.cmd_reg_12_write.Size = New System.Drawing.Size(59, 28)
        Me.cmd_reg_12_write.TabIndex = 69
        Me.cmd_reg_12_write.Text = "Write"
        Me.cmd_reg_12_write.UseVisualStyleBackColor = True
        '
        'FormAuxReg0CHex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 170)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "FormAuxReg0CHex"
        Me.Text = "Register 0Ch"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmd_reg_12_write As System.Windows.Forms.Button
    Friend WithEvents Button_Read_Reg0ch As System.Windows.Forms.Button
    Friend WithEvents TextBox_reg12 As System.Windows.Forms.TextBox
End Class
