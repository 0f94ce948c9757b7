' Designer-generated half of a Windows Forms dialog that declares its labels, combo boxes, check
' boxes, a masked text box, a group box and two buttons as WithEvents fields, so handler methods
' in the class can attach through Handles clauses. It also holds a public integer array and three
' private fields that all methods of the same form instance share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettings832A
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents reg08_17_to_15 As System.Windows.Forms.ComboBox
    Friend WithEvents reg08_14_to_12 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents reg12_13_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_12_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_12_read As System.Windows.Forms.Button
    Friend WithEvents reg08_19 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents reg11_21_to_20 As System.Windows.Forms.ComboBox
    Friend WithEvents reg08_21 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_20 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_18 As System.Windows.Forms.CheckBox
    Friend WithEvents Reg11_22 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Declared without bounds, so the array stays Nothing until code assigns or ReDims it, and
    ''' indexing it before then throws a NullReferenceException.
    ''' </summary>
    Public dummy_reg_table_for_testing_without_device() As Integer

    ''' <summary>
    ''' Starts as False, and the two integers below start at 0, until handlers assign them.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

End Class
