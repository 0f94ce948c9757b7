<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FTDI_Form_Summary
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FTDI_Form_Summary))
    Me.Btn_Refresh = New System.Windows.Forms.Button()
    Me.Lbl_SerNo_Title = New System.Windows.Forms.Label()
    Me.Lbl_NoOfDev_Title = New System.Windows.Forms.Label()
    Me.Lbl_NoOfDev = New System.Windows.Forms.Label()
    Me.Lbl_ListOfDev_Title = New System.Windows.Forms.Label()
    Me.Txt_ListOfDev = New System.Windows.Forms.TextBox()
    Me.Txt_SerNo = New System.Windows.Forms.TextBox()
    Me.Btn_OpenInterface = New System.Windows.Forms.Button()
    Me.Lbl_DevDesc_SerNo_Title = New System.Windows.Forms.Label()
    Me.SuspendLayout()
    '
    'Btn_Refresh
    '
    Me.Btn_Refresh.Location = New System.Drawing.Point(12, 250)
    Me.Btn_Refresh.Name = "Btn_Refresh"
    Me.Btn_Refresh.Size = New System.Drawing.Size(241, 23)
    Me.Btn_Refresh.TabIndex = 1
    Me.Btn_Refresh.Text = "Refresh"
    Me.Btn_Refresh.UseVisualStyleBackColor = True
    '
    'Lbl_SerNo_Title
    '
    Me.Lbl_SerNo_Title.AutoSize = True
    Me.Lbl_SerNo_Title.Location = New System.Drawing.Point(13, 198)
    Me.Lbl_SerNo_Title.Name = "Lbl_SerNo_Title"
    Me.Lbl_SerNo_Title.Size = New System.Drawing.Size(98, 17)
    Me.Lbl_SerNo_Title.TabIndex = 5
    Me.Lbl_SerNo_Title.Text = "Serial Number"
    '
    'Lbl_NoOfDev_Title
    '
    Me.Lbl_NoOfDev_Title.AutoSize = True
    Me.Lbl_NoOfDev_Title.Location = New System.Drawing.Point(12, 9)
    Me.Lbl_NoOfDev_Title.Name = "Lbl_NoOfDev_Title"
    Me.Lbl_NoOfDev_Title.Size = New System.Drawing.Size(130, 17)
    Me.Lbl_NoOfDev_Title.TabIndex = 6
    Me.Lbl_NoOfDev_Title.Text = "Connected Devices"
    '
    'Lbl_NoOfDev
    '
    Me.Lbl_NoOfDev.AutoSize = True
    Me.Lbl_NoOfDev.Location = New System.Drawing.Point(119, 9)
    Me.Lbl_NoOfDev.Name = "Lbl_NoOfDev"
    Me.Lbl_NoOfDev.Size = New System.Drawing.Size(16, 17)
    Me.Lbl_NoOfDev.TabIndex = 7
    Me.Lbl_NoOfDev.Text = "0"
    '
    'Lbl_ListOfDev_Title
    '
    Me.Lbl_ListOfDev_Title.AutoSize = True
    Me.Lbl_ListOfDev_Title.Location = New System.Drawing.Point(12, 31)
    Me.Lbl_ListOfDev_Title.Name = "Lbl_ListOfDev_Title"
    Me.Lbl_ListOfDev_Title.Size = New System.Drawing.Size(103, 17)
    Me.Lbl_ListOfDev_Title.TabIndex = 8
    Me.Lbl_ListOfDev_Title.Text = "List Of Devices"
    '
    'Txt_ListOfDev
    '
    Me.Txt_ListOfDev.BackColor = System.Drawing.SystemColors.Window
    Me.Txt_ListOfDev.ForeColor = System.Drawing.Color.Red
    Me.Txt_ListOfDev.Location = New System.Drawing.Point(15, 69)
    Me.Txt_ListOfDev.Multiline = True
    Me.Txt_ListOfDev.Name = "Txt_ListOfDev"
    Me.Txt_ListOfDev.ReadOnly = True
    Me.Txt_ListOfDev.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.Txt_ListOfDev.Size = New System.Drawing.Size(238, 120)
    Me.Txt_ListOfDev.TabIndex = 9
    '
    'Txt_SerNo
    '
    Me.Txt_SerNo.Location = New System.Drawing.Point(109, 195)
    Me.Txt_SerNo.Name = "Txt_SerNo"
    Me.Txt_SerNo.Size = New System.Drawing.Size(144, 23)
    Me.Txt_SerNo.TabIndex = 13
    '
    'Btn_OpenInterface
    '
    Me.Btn_OpenInterface.Location = New System.Drawing.Point(12, 221)
    Me.Btn_OpenInterface.Name = "Btn_OpenInterface"
    Me.Btn_OpenInterface.Size = New System.Drawing.Size(241, 23)
    Me.Btn_OpenInterface.TabIndex = 14
    Me.Btn_OpenInterface.Text = "Open Interface"
    Me.Btn_OpenInterface.UseVisualStyleBackColor = True
    '
    'Lbl_DevDesc_SerNo_Title
    '
    Me.Lbl_DevDesc_SerNo_Title.AutoSize = True
    Me.Lbl_DevDesc_SerNo_Title.BackColor = System.Drawing.SystemColors.Window
    Me.Lbl_DevDesc_SerNo_Title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Lbl_DevDesc_SerNo_Title.Location = New System.Drawing.Point(15, 51)
    Me.Lbl_DevDesc_SerNo_Title.Name = "Lbl_DevDesc_SerNo_Title"
    Me.Lbl_DevDesc_SerNo_Title.Size = New System.Drawing.Size(259, 19)
    Me.Lbl_DevDesc_SerNo_Title.TabIndex = 15
    Me.Lbl_DevDesc_SerNo_Title.Text = "     DESCRIPTION    SERIAL/NO            "
    '
    'FTDI_Form_Summary
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(265, 280)
    Me.Controls.Add(Me.Lbl_DevDesc_SerNo_Title)
    Me.Controls.Add(Me.Btn_OpenInterface)
    Me.Controls.Add(Me.Txt_SerNo)
    Me.Controls.Add(Me.Txt_ListOfDev)
    Me.Controls.Add(Me.Lbl_ListOfDev_Title)
    Me.Controls.Add(Me.Lbl_NoOfDev)
    Me.Controls.Add(Me.Lbl_NoOfDev_Title)
    Me.Controls.Add(Me.Lbl_SerNo_Title)
    Me.Controls.Add(Me.Btn_Refresh)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "FTDI_Form_Summary"
    Me.Text = "Quaderex USB Communication"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Btn_Refresh As System.Windows.Forms.Button
  Friend WithEvents Lbl_SerNo_Title As System.Windows.Forms.Label
  Friend WithEvents Lbl_NoOfDev_Title As System.Windows.Forms.Label
  Friend WithEvents Lbl_NoOfDev As System.Windows.Forms.Label
  Friend WithEvents Lbl_ListOfDev_Title As System.Windows.Forms.Label
  Friend WithEvents Txt_ListOfDev As System.Windows.Forms.TextBox
  Friend WithEvents Txt_SerNo As System.Windows.Forms.TextBox
  Friend WithEvents Btn_OpenInterface As System.Windows.Forms.Button
  Friend WithEvents Lbl_DevDesc_SerNo_Title As System.Windows.Forms.Label
End Class
