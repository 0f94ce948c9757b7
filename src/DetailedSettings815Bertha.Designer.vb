<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailedSettings815Bertha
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
        Me.lst_regs = New System.Windows.Forms.ListBox()
        Me.LabelRegAddress = New System.Windows.Forms.Label()
        Me.txt_reg_address = New System.Windows.Forms.TextBox()
        Me.LabelRegValue = New System.Windows.Forms.Label()
        Me.txt_reg_value = New System.Windows.Forms.TextBox()
        Me.cmd_reg_write = New System.Windows.Forms.Button()
        Me.cmd_read_all = New System.Windows.Forms.Button()
        Me.Button_Clear_Reg_History = New System.Windows.Forms.Button()
        Me.cmd_open_Main = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lst_regs
        '
        Me.lst_regs.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_regs.FormattingEnabled = True
        Me.lst_regs.ItemHeight = 16
        Me.lst_regs.Location = New System.Drawing.Point(12, 12)
        Me.lst_regs.Name = "lst_regs"
        Me.lst_regs.Size = New System.Drawing.Size(200, 420)
        Me.lst_regs.TabIndex = 0
        '
        'LabelRegAddress
        '
        Me.LabelRegAddress.AutoSize = True
        Me.LabelRegAddress.Location = New System.Drawing.Point(230, 15)
        Me.LabelRegAddress.Name = "LabelRegAddress"
        Me.LabelRegAddress.Size = New System.Drawing.Size(90, 13)
        Me.LabelRegAddress.TabIndex = 1
        Me.LabelRegAddress.Text = "Register (dec)"
        '
        'txt_reg_address
        '
        Me.txt_reg_address.Location = New System.Drawing.Point(330, 12)
        Me.txt_reg_address.Name = "txt_reg_address"
        Me.txt_reg_address.Size = New System.Drawing.Size(90, 20)
        Me.txt_reg_address.TabIndex = 2
        '
        'LabelRegValue
        '
        Me.LabelRegValue.AutoSize = True
        Me.LabelRegValue.Location = New System.Drawing.Point(230, 45)
        Me.LabelRegValue.Name = "LabelRegValue"
        Me.LabelRegValue.Size = New System.Drawing.Size(70, 13)
        Me.LabelRegValue.TabIndex = 3
        Me.LabelRegValue.Text = "Value (hex)"
        '
        'txt_reg_value
        '
        Me.txt_reg_value.Location = New System.Drawing.Point(330, 42)
        Me.txt_reg_value.Name = "txt_reg_value"
        Me.txt_reg_value.Size = New System.Drawing.Size(90, 20)
        Me.txt_reg_value.TabIndex = 4
        '
        'cmd_reg_write
        '
        Me.cmd_reg_write.Location = New System.Drawing.Point(330, 72)
        Me.cmd_reg_write.Name = "cmd_reg_write"
        Me.cmd_reg_write.Size = New System.Drawing.Size(90, 25)
        Me.cmd_reg_write.TabIndex = 5
        Me.cmd_reg_write.Text = "Write"
        Me.cmd_reg_write.UseVisualStyleBackColor = True
        '
        'cmd_read_all
        '
        Me.cmd_read_all.Location = New System.Drawing.Point(230, 320)
        Me.cmd_read_all.Name = "cmd_read_all"
        Me.cmd_read_all.Size = New System.Drawing.Size(190, 30)
        Me.cmd_read_all.TabIndex = 6
        Me.cmd_read_all.Text = "Read All"
        Me.cmd_read_all.UseVisualStyleBackColor = True
        '
        'Button_Clear_Reg_History
        '
        Me.Button_Clear_Reg_History.Location = New System.Drawing.Point(230, 360)
        Me.Button_Clear_Reg_History.Name = "Button_Clear_Reg_History"
        Me.Button_Clear_Reg_History.Size = New System.Drawing.Size(190, 30)
        Me.Button_Clear_Reg_History.TabIndex = 7
        Me.Button_Clear_Reg_History.Text = "ClearRegister History"
        Me.Button_Clear_Reg_History.UseVisualStyleBackColor = True
        '
        'cmd_open_Main
        '
        Me.cmd_open_Main.Location = New System.Drawing.Point(230, 400)
        Me.cmd_open_Main.Name = "cmd_open_Main"
        Me.cmd_open_Main.Size = New System.Drawing.Size(190, 30)
        Me.cmd_open_Main.TabIndex = 8
        Me.cmd_open_Main.Text = "Open Main Gui  Interface"
        Me.cmd_open_Main.UseVisualStyleBackColor = True
        '
        'DetailedSettings815Bertha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 446)
        Me.Controls.Add(Me.lst_regs)
        Me.Controls.Add(Me.LabelRegAddress)
        Me.Controls.Add(Me.txt_reg_address)
        Me.Controls.Add(Me.LabelRegValue)
        Me.Controls.Add(Me.txt_reg_value)
        Me.Controls.Add(Me.cmd_reg_write)
        Me.Controls.Add(Me.cmd_read_all)
        Me.Controls.Add(Me.Button_Clear_Reg_History)
        Me.Controls.Add(Me.cmd_open_Main)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "DetailedSettings815Bertha"
        Me.Text = "DetailedSettings815Bertha"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lst_regs As System.Windows.Forms.ListBox
    Friend WithEvents LabelRegAddress As System.Windows.Forms.Label
    Friend WithEvents txt_reg_address As System.Windows.Forms.TextBox
    Friend WithEvents LabelRegValue As System.Windows.Forms.Label
    Friend WithEvents txt_reg_value As System.Windows.Forms.TextBox
    Friend WithEvents cmd_reg_write As System.Windows.Forms.Button
    Friend WithEvents cmd_read_all As System.Windows.Forms.Button
    Friend WithEvents Button_Clear_Reg_History As System.Windows.Forms.Button
    Friend WithEvents cmd_open_Main As System.Windows.Forms.Button
End Class
