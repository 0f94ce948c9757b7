<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SPI_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SPI_Form))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Btn_Read = New System.Windows.Forms.Button
        Me.Txt_Data_Read = New System.Windows.Forms.TextBox
        Me.Txt_Addr_Read = New System.Windows.Forms.TextBox
        Me.Lbl_Data = New System.Windows.Forms.Label
        Me.Txt_Data_Write = New System.Windows.Forms.TextBox
        Me.Btn_Write = New System.Windows.Forms.Button
        Me.Lbl_Addr = New System.Windows.Forms.Label
        Me.Txt_Addr_Write = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(29, 149)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(137, 21)
        Me.CheckBox1.TabIndex = 17
        Me.CheckBox1.Text = "Auto Read Verify"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Btn_Read
        '
        Me.Btn_Read.Location = New System.Drawing.Point(240, 111)
        Me.Btn_Read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Btn_Read.Name = "Btn_Read"
        Me.Btn_Read.Size = New System.Drawing.Size(61, 23)
        Me.Btn_Read.TabIndex = 16
        Me.Btn_Read.Text = "Read"
        Me.Btn_Read.UseVisualStyleBackColor = True
        '
        'Txt_Data_Read
        '
        Me.Txt_Data_Read.Enabled = False
        Me.Txt_Data_Read.Location = New System.Drawing.Point(125, 111)
        Me.Txt_Data_Read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txt_Data_Read.Name = "Txt_Data_Read"
        Me.Txt_Data_Read.Size = New System.Drawing.Size(105, 22)
        Me.Txt_Data_Read.TabIndex = 15
        Me.Txt_Data_Read.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Addr_Read
        '
        Me.Txt_Addr_Read.Location = New System.Drawing.Point(29, 111)
        Me.Txt_Addr_Read.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txt_Addr_Read.Name = "Txt_Addr_Read"
        Me.Txt_Addr_Read.Size = New System.Drawing.Size(69, 22)
        Me.Txt_Addr_Read.TabIndex = 14
        Me.Txt_Addr_Read.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Data
        '
        Me.Lbl_Data.AutoSize = True
        Me.Lbl_Data.Location = New System.Drawing.Point(121, 21)
        Me.Lbl_Data.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Data.Name = "Lbl_Data"
        Me.Lbl_Data.Size = New System.Drawing.Size(76, 17)
        Me.Lbl_Data.TabIndex = 13
        Me.Lbl_Data.Text = "Data (Hex)"
        '
        'Txt_Data_Write
        '
        Me.Txt_Data_Write.Location = New System.Drawing.Point(125, 41)
        Me.Txt_Data_Write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txt_Data_Write.Name = "Txt_Data_Write"
        Me.Txt_Data_Write.Size = New System.Drawing.Size(105, 22)
        Me.Txt_Data_Write.TabIndex = 12
        Me.Txt_Data_Write.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Write
        '
        Me.Btn_Write.Location = New System.Drawing.Point(240, 39)
        Me.Btn_Write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Btn_Write.Name = "Btn_Write"
        Me.Btn_Write.Size = New System.Drawing.Size(63, 26)
        Me.Btn_Write.TabIndex = 11
        Me.Btn_Write.Text = "Write"
        Me.Btn_Write.UseVisualStyleBackColor = True
        '
        'Lbl_Addr
        '
        Me.Lbl_Addr.AutoSize = True
        Me.Lbl_Addr.BackColor = System.Drawing.Color.Gainsboro
        Me.Lbl_Addr.Location = New System.Drawing.Point(27, 21)
        Me.Lbl_Addr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Addr.Name = "Lbl_Addr"
        Me.Lbl_Addr.Size = New System.Drawing.Size(76, 17)
        Me.Lbl_Addr.TabIndex = 10
        Me.Lbl_Addr.Text = "Addr (Hex)"
        '
        'Txt_Addr_Write
        '
        Me.Txt_Addr_Write.Location = New System.Drawing.Point(29, 41)
        Me.Txt_Addr_Write.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txt_Addr_Write.Name = "Txt_Addr_Write"
        Me.Txt_Addr_Write.Size = New System.Drawing.Size(72, 22)
        Me.Txt_Addr_Write.TabIndex = 9
        Me.Txt_Addr_Write.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(27, 91)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 17)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Addr (Hex)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(127, 94)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Data (Hex)"
        '
        'SPI_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(331, 202)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Btn_Read)
        Me.Controls.Add(Me.Txt_Data_Read)
        Me.Controls.Add(Me.Txt_Addr_Read)
        Me.Controls.Add(Me.Lbl_Data)
        Me.Controls.Add(Me.Txt_Data_Write)
        Me.Controls.Add(Me.Btn_Write)
        Me.Controls.Add(Me.Lbl_Addr)
        Me.Controls.Add(Me.Txt_Addr_Write)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "SPI_Form"
        Me.Text = "SPI_Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Read As System.Windows.Forms.Button
    Friend WithEvents Txt_Data_Read As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Addr_Read As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data As System.Windows.Forms.Label
    Friend WithEvents Txt_Data_Write As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Write As System.Windows.Forms.Button
    Friend WithEvents Lbl_Addr As System.Windows.Forms.Label
    Friend WithEvents Txt_Addr_Write As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
