#Region "Imports"

Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports Microsoft.Win32

#End Region ' Imports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettings703
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other code in the same assembly reach these controls, and reassigning
    ''' one of these fields moves any Handles-clause handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being a MaskedTextBox, this field limits what the user can type to the mask set on it.
    ''' </summary>
    Friend WithEvents reg19_15_to_0 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmd_reg_19_read As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents reg18_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg18_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_18_read As System.Windows.Forms.Button
    Friend WithEvents reg18_0 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents reg20_2_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg20_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_20_read As System.Windows.Forms.Button
    Friend WithEvents reg06_20 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dim at class level makes these three fields Private, so only code in this class can change
    ''' them.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Class-level fields take their type's default value, so both coordinates start at 0 and drag
    ''' starts False until code assigns them.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer


End Class
