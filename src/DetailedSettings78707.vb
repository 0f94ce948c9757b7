' Declares the controls of a Windows Forms window whose names pair a register number with one bit
' or a bit range: check boxes for single bits, combo boxes and masked text boxes for ranges, and
' read and write buttons for each register, along with group boxes and labels. Because the class
' is Partial, its other declarations share these fields, and any code that creates, lays out or
' reacts to the controls lives there. It also holds a public integer array and three fields that
' their comments describe as tracking the form's movement with the mouse.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettings78707
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive the controls' events,
    ''' and assigning a different control to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents reg06_12 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_06_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_06_read As System.Windows.Forms.Button
    ''' <summary>
    ''' A MaskedTextBox only accepts characters allowed by the mask set on it, so text read from
    ''' this box and from reg06_3_to_0 follows that mask.
    ''' </summary>
    Friend WithEvents reg06_7_to_4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents reg06_3_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents reg06_9_to_8 As System.Windows.Forms.ComboBox
    Friend WithEvents reg06_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg06_10 As System.Windows.Forms.CheckBox
    Friend WithEvents group_reg09 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_reg_09_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_09_read As System.Windows.Forms.Button
    Friend WithEvents reg09_2_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg09_7_to_5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents reg09_13_to_10 As System.Windows.Forms.ComboBox
    Friend WithEvents reg09_17_to_14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents reg09_20_to_18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents reg09_23_to_21 As System.Windows.Forms.ComboBox
    Friend WithEvents group_reg01 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_reg_01_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_01_read As System.Windows.Forms.Button
    Friend WithEvents reg01_23 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_22 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_21 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_20 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_19 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_18 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_17 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_16 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_15 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_14 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_13 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_12 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' reg01_0 and reg01_1 are declared after reg01_8, but the order of field declarations has no
    ''' effect on how the form behaves.
    ''' </summary>
    Friend WithEvents reg01_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg01_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg11_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg05_1_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdVcoSpiGui As System.Windows.Forms.Button
    Friend WithEvents Button_Clear_Reg_History As System.Windows.Forms.Button

    ''' <summary>
    ''' Declared without bounds, so the field stays Nothing until some code assigns an array to it,
    ''' and indexing it before then throws a NullReferenceException.
    ''' </summary>
    Public dummy_reg_table_for_testing_without_device() As Integer

    ''' <summary>
    ''' Dim at class level makes these Private fields, so their values last between separate event
    ''' calls, which local variables would not.
    ''' </summary>
    Dim drag As Boolean  'Determines when the form is in motion
    Dim mousex As Integer  'Stores the X value for current mouse position
    Dim mousey As Integer  'Stores the Y value for current mouse position

End Class
