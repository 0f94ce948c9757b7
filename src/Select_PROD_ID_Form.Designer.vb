<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Select_PROD_ID_Form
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
    Me.Label_All_Products = New System.Windows.Forms.Label()
    Me.Select_PROD_ID_ComboBox = New System.Windows.Forms.ComboBox()
    Me.Label_PLL_VCO = New System.Windows.Forms.Label()
    Me.ComboBox_SELECT_PLL_VCO = New System.Windows.Forms.ComboBox()
    Me.Label_Stand_Alone_PLL = New System.Windows.Forms.Label()
    Me.ComboBox_SELECT_STAND_ALONE_PLL = New System.Windows.Forms.ComboBox()
    Me.Label_RF = New System.Windows.Forms.Label()
    Me.ComboBox_SELECT_RF = New System.Windows.Forms.ComboBox()
    Me.Btn_Select_PROD_ID = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'Label_All_Products
    '
    Me.Label_All_Products.AutoSize = True
    Me.Label_All_Products.Location = New System.Drawing.Point(12, 9)
    Me.Label_All_Products.Name = "Label_All_Products"
    Me.Label_All_Products.Size = New System.Drawing.Size(200, 17)
    Me.Label_All_Products.TabIndex = 0
    Me.Label_All_Products.Text = "All Products"
    '
    'Select_PROD_ID_ComboBox
    '
    Me.Select_PROD_ID_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.Select_PROD_ID_ComboBox.FormattingEnabled = True
    Me.Select_PROD_ID_ComboBox.Location = New System.Drawing.Point(15, 29)
    Me.Select_PROD_ID_ComboBox.Name = "Select_PROD_ID_ComboBox"
    Me.Select_PROD_ID_ComboBox.Size = New System.Drawing.Size(238, 25)
    Me.Select_PROD_ID_ComboBox.TabIndex = 1
    '
    'Label_PLL_VCO
    '
    Me.Label_PLL_VCO.AutoSize = True
    Me.Label_PLL_VCO.Location = New System.Drawing.Point(12, 64)
    Me.Label_PLL_VCO.Name = "Label_PLL_VCO"
    Me.Label_PLL_VCO.Size = New System.Drawing.Size(200, 17)
    Me.Label_PLL_VCO.TabIndex = 2
    Me.Label_PLL_VCO.Text = "PLL with Integrated VCO"
    '
    'ComboBox_SELECT_PLL_VCO
    '
    Me.ComboBox_SELECT_PLL_VCO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox_SELECT_PLL_VCO.FormattingEnabled = True
    Me.ComboBox_SELECT_PLL_VCO.Location = New System.Drawing.Point(15, 84)
    Me.ComboBox_SELECT_PLL_VCO.Name = "ComboBox_SELECT_PLL_VCO"
    Me.ComboBox_SELECT_PLL_VCO.Size = New System.Drawing.Size(238, 25)
    Me.ComboBox_SELECT_PLL_VCO.TabIndex = 3
    '
    'Label_Stand_Alone_PLL
    '
    Me.Label_Stand_Alone_PLL.AutoSize = True
    Me.Label_Stand_Alone_PLL.Location = New System.Drawing.Point(12, 119)
    Me.Label_Stand_Alone_PLL.Name = "Label_Stand_Alone_PLL"
    Me.Label_Stand_Alone_PLL.Size = New System.Drawing.Size(200, 17)
    Me.Label_Stand_Alone_PLL.TabIndex = 4
    Me.Label_Stand_Alone_PLL.Text = "Stand-Alone PLL"
    '
    'ComboBox_SELECT_STAND_ALONE_PLL
    '
    Me.ComboBox_SELECT_STAND_ALONE_PLL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox_SELECT_STAND_ALONE_PLL.FormattingEnabled = True
    Me.ComboBox_SELECT_STAND_ALONE_PLL.Location = New System.Drawing.Point(15, 139)
    Me.ComboBox_SELECT_STAND_ALONE_PLL.Name = "ComboBox_SELECT_STAND_ALONE_PLL"
    Me.ComboBox_SELECT_STAND_ALONE_PLL.Size = New System.Drawing.Size(238, 25)
    Me.ComboBox_SELECT_STAND_ALONE_PLL.TabIndex = 5
    '
    'Label_RF
    '
    Me.Label_RF.AutoSize = True
    Me.Label_RF.Location = New System.Drawing.Point(12, 174)
    Me.Label_RF.Name = "Label_RF"
    Me.Label_RF.Size = New System.Drawing.Size(200, 17)
    Me.Label_RF.TabIndex = 6
    Me.Label_RF.Text = "RF"
    '
    'ComboBox_SELECT_RF
    '
    Me.ComboBox_SELECT_RF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox_SELECT_RF.FormattingEnabled = True
    Me.ComboBox_SELECT_RF.Location = New System.Drawing.Point(15, 194)
    Me.ComboBox_SELECT_RF.Name = "ComboBox_SELECT_RF"
    Me.ComboBox_SELECT_RF.Size = New System.Drawing.Size(238, 25)
    Me.ComboBox_SELECT_RF.TabIndex = 7
    '
    'Btn_Select_PROD_ID
    '
    Me.Btn_Select_PROD_ID.Location = New System.Drawing.Point(12, 229)
    Me.Btn_Select_PROD_ID.Name = "Btn_Select_PROD_ID"
    Me.Btn_Select_PROD_ID.Size = New System.Drawing.Size(241, 27)
    Me.Btn_Select_PROD_ID.TabIndex = 8
    Me.Btn_Select_PROD_ID.Text = "Select"
    Me.Btn_Select_PROD_ID.UseVisualStyleBackColor = True
    '
    'Select_PROD_ID_Form
    '
    Me.AcceptButton = Me.Btn_Select_PROD_ID
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(265, 270)
    Me.Controls.Add(Me.Btn_Select_PROD_ID)
    Me.Controls.Add(Me.ComboBox_SELECT_RF)
    Me.Controls.Add(Me.Label_RF)
    Me.Controls.Add(Me.ComboBox_SELECT_STAND_ALONE_PLL)
    Me.Controls.Add(Me.Label_Stand_Alone_PLL)
    Me.Controls.Add(Me.ComboBox_SELECT_PLL_VCO)
    Me.Controls.Add(Me.Label_PLL_VCO)
    Me.Controls.Add(Me.Select_PROD_ID_ComboBox)
    Me.Controls.Add(Me.Label_All_Products)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Select_PROD_ID_Form"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Select Product"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label_All_Products As System.Windows.Forms.Label
  Friend WithEvents Select_PROD_ID_ComboBox As System.Windows.Forms.ComboBox
  Friend WithEvents Label_PLL_VCO As System.Windows.Forms.Label
  Friend WithEvents ComboBox_SELECT_PLL_VCO As System.Windows.Forms.ComboBox
  Friend WithEvents Label_Stand_Alone_PLL As System.Windows.Forms.Label
  Friend WithEvents ComboBox_SELECT_STAND_ALONE_PLL As System.Windows.Forms.ComboBox
  Friend WithEvents Label_RF As System.Windows.Forms.Label
  Friend WithEvents ComboBox_SELECT_RF As System.Windows.Forms.ComboBox
  Friend WithEvents Btn_Select_PROD_ID As System.Windows.Forms.Button
End Class
