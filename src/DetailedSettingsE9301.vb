<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, a method in this partial class that names one of them
    ''' in a Handles clause is attached when the field is assigned and detached when it is
    ''' reassigned, and each field is Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents reg23_12 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_18 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_16 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_8 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The reg23 controls follow a pattern reused below: check boxes named by register and bit
    ''' number, with a read and a write button carrying the same register number.
    ''' </summary>
    Friend WithEvents cmd_reg_23_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_23_read As System.Windows.Forms.Button
    Friend WithEvents reg23_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' 19h is 25, so the reg25 controls that follow go with this tab.
    ''' </summary>
    Friend WithEvents TabPageReg19h As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' By name, the reg25 check boxes cover bits 0 to 7, 14 and 15, and the three combo boxes cover
    ''' bits 8 and 9, 10 and 11, and 12 and 13, so together they name all sixteen bits 0 to 15.
    ''' </summary>
    Friend WithEvents reg25_14 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents reg25_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_25_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_25_read As System.Windows.Forms.Button
    ''' <summary>
    ''' 1Ah is 26, so reg26_23_to_0 below belongs to this tab. Its name spans bits 23 down to 0,
    ''' which is twenty-four bits, so the largest value is 16777215 (FFFFFF hex).
    ''' </summary>
    Friend WithEvents TabPageReg1Ah As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents reg26_23_to_0 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_reg_26_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_26_read As System.Windows.Forms.Button
    ''' <summary>
    ''' A two-bit field such as bits 11 to 10 holds four values, 0 to 3, so each of these combo
    ''' boxes needs at most four entries to cover it.
    ''' </summary>
    Friend WithEvents reg25_11_to_10 As System.Windows.Forms.ComboBox
    Friend WithEvents reg20_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg20_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg20_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents reg25_9_to_8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents reg25_13_to_12 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Dim at class level makes these three fields private to each form instance. They start as
    ''' False and 0 until code sets them.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Integer matches the type of MouseEventArgs.X and Y, so mouse coordinates can be stored in
    ''' these two fields without conversion.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

End Class
