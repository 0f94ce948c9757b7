' Declares part of a Windows Forms form: designer-managed controls tied to register bit fields,
' plus a public integer array and three private state fields.
Option Explicit On
Option Strict On
Imports System.Convert

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettings87797
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the partial class attach to these controls through
    ''' Handles clauses.
    ''' </summary>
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

    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until some code assigns or ReDims it, and
    ''' callers must check before indexing.
    ''' </summary>
    Public dummy_reg_table_for_testing_without_device() As Integer
    ''' <summary>
    ''' Dim at class level makes these fields Private, and they start as False and 0.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
