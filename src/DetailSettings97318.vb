' Declares the controls of a designer-generated Windows Forms form: one combo box, one button and
' nine check boxes, each declared WithEvents so that Handles clauses can bind their events. It
' also holds a public integer array and private drag and mouse-position fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailSettings97318
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents reg07_9_to_7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmd_efrom_gui As System.Windows.Forms.Button
    Friend WithEvents reg14_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg14_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg14_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg14_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg14_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg14_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg20_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_21 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_20 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Public, so code outside the form can read or replace it; it is Nothing until assigned.
    ''' </summary>
    Public dummy_reg_table_for_testing_without_device As Integer()

    Private drag As Boolean

    Private mousex As Integer
    Private mousey As Integer
End Class
