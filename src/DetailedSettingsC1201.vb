<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from other code in the same assembly. WithEvents lets
    ''' methods handle its events through Handles clauses, and assigning a new control to the field
    ''' moves those handlers to it. Names ending in h are read as hexadecimal, so TextBoxReg15h is
    ''' register 21 and TextBoxReg0Fh is register 15.
    ''' </summary>
    Friend WithEvents TextBoxReg15h As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg14h As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg10h As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg0Fh As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg0Ch As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg0Bh As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg0Ah As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Summary names switch to hexadecimal after 9, so TextBoxReg0Ah, register 10, is the next
    ''' register after TextBoxReg9.
    ''' </summary>
    Friend WithEvents TextBoxReg9 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg8 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg7 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg3 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelReg1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the only button declared here, and as a WithEvents field its Click can be handled
    ''' with a Handles clause.
    ''' </summary>
    Friend WithEvents cmd_read_all As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order does not follow register order: 12h, 11h and 13h come after the button and
    ''' after the run from 15h down to 1. Code should reach these boxes by name, not by their
    ''' position in this list.
    ''' </summary>
    Friend WithEvents TextBoxReg12h As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg11h As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReg13h As System.Windows.Forms.TextBox
    Friend WithEvents LabelR1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' This field is Public rather than Friend, so any code holding a reference to the form can
    ''' read or set it. As an Integer field it holds 0 until assigned.
    ''' </summary>
    Public DECIMALLABEL As Integer
    ''' <summary>
    ''' A class-level Dim declares a Private field, so unlike the Friend controls these three are
    ''' visible only inside this form. They start as False and 0.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' These are Integer fields, so they hold only whole numbers. Like drag, they keep their values
    ''' between calls for as long as the form instance lives.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

End Class
