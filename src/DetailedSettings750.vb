' Declares the controls of a Windows Forms window as Friend WithEvents fields, along with three
' private fields that hold mouse state. The controls are check boxes, masked text boxes and combo
' boxes for values, buttons grouped with them inside group boxes, and labels, a picture box and
' two standalone buttons. WithEvents lets any method with a matching Handles clause respond to a
' control's events. Assigning a new control to one of these fields moves that event wiring to the
' new control. The designer attribute marks the class as one whose layout code the Windows Forms
' Designer maintains.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettings750
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents reg08_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_13 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_07_write As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents reg10_1_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_10_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_10_read As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents reg12_9_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_12_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_12_read As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents reg15_0 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_15_read As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents reg05_23_to_0frac As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_05_hextofrac As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_05_fractohex As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents reg13_3_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg13_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg13_5_to_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmd_reg_13_read As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_13_write As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd_open_Main As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button_Clear_Reg_History As System.Windows.Forms.Button

    ''' <summary>
    ''' A plain Dim at class level makes drag, mousex and mousey private per-instance fields. Until
    ''' something assigns them, they hold their defaults: False for drag and 0 for both coordinates.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
