' Declares the controls and state fields of a Windows Forms dialog as one part of a partial,
' designer-generated class. The buttons mostly come in read and write pairs, each set beside check
' boxes, masked text boxes or combo boxes that share a register-style name prefix. Every control
' is a Friend WithEvents field, so event handlers declared with Handles clauses attach as controls
' are assigned to these fields. The last four fields are plain state with no event wiring: one
' public integer array and three private drag and mouse fields.
Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettingsFL75002
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a control to a WithEvents field hooks up any Handles handlers for that field, and
    ''' assigning a different instance later moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cmd_reg_0Ax_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_0Ax_read As System.Windows.Forms.Button
    Friend WithEvents reg0Ax_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg0Ax_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg0Ax_13 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_09x_write As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A MaskedTextBox lets a mask restrict what can be typed, unlike a plain TextBox.
    ''' </summary>
    Friend WithEvents reg0Cx_1_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_0Cx_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_0Cx_read As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents reg0Ex_9_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_0Ex_write As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_0Ex_read As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_reg_1Dx_read As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents reg1Dx_2_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents reg20x_0 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_20x_read As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents reg07x_23_to_0frac As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_07x_hextofrac As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_07x_fractohex As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Combo boxes are used where a field takes one of a fixed set of choices, and check boxes are
    ''' used for single on or off values.
    ''' </summary>
    Friend WithEvents reg0Fx_3_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg0Fx_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg0Fx_5_to_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmd_reg_0Fx_read As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_0Fx_write As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd_open_Main As System.Windows.Forms.Button
    Friend WithEvents reg0Dx_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg0Dx_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFastlock As System.Windows.Forms.Button
    Friend WithEvents reg00_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg00_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg00_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg00_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Clear_Reg_History As System.Windows.Forms.Button

    ''' <summary>
    ''' The array is declared without bounds, so it stays Nothing until code allocates it. Being
    ''' Public, it can also be reached from outside the assembly, unlike the Friend controls.
    ''' </summary>
    Public dummy_reg_table_for_testing_without_device() As Integer
    ''' <summary>
    ''' Dim at class level makes these three fields private to the form. They start as False and 0
    ''' until code sets them.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
