<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace these controls. WithEvents wraps
    ''' each field in a property, so procedures that declare Handles on it are detached from the old
    ''' object and attached to the new one whenever the field is assigned. Until it is assigned, the
    ''' field is Nothing and raises no events.
    ''' </summary>
    Friend WithEvents reg08_18 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The order of these declarations does not affect layout, tab order or event order; those come
    ''' from properties set on each control object.
    ''' </summary>
    Friend WithEvents reg24_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_8 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_12 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_13 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_14 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' For a CheckBox, Checked reads True in both the Checked and Indeterminate states, so code
    ''' that must tell those apart has to read CheckState instead.
    ''' </summary>
    Friend WithEvents reg06_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Both buttons raise Click through their WithEvents properties, so a handler bound with
    ''' Handles stays bound even if the button object is replaced.
    ''' </summary>
    Friend WithEvents cmd_reg_23_read As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_23_write As System.Windows.Forms.Button
    Friend WithEvents reg23_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_8 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg23_6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Controls placed inside a GroupBox belong to its Controls collection, so disabling or hiding
    ''' the group affects all of them together.
    ''' </summary>
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 when no item is chosen, so code that uses it as a
    ''' list position needs to check for that value first.
    ''' </summary>
    Friend WithEvents reg20_13_to_12 As System.Windows.Forms.ComboBox
    Friend WithEvents reg20_11_to_10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents reg20_8_to_7 As System.Windows.Forms.ComboBox
    Friend WithEvents reg20_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg21_16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents reg21_19_to_17 As System.Windows.Forms.ComboBox
    Friend WithEvents reg21_13_to_12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents reg21_15_to_14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents reg21_11_to_10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents reg24_19 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_20 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_17 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_18 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_15 As System.Windows.Forms.CheckBox
    Friend WithEvents reg24_16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents reg25_20 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_21 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_22 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents reg25_16 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_17 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_18 As System.Windows.Forms.CheckBox
    Friend WithEvents reg25_19 As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares these as Private fields. drag starts as False and both
    ''' coordinates start at 0 until code assigns them. Any handler that reads them before the first
    ''' assignment sees those defaults.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' These fields are instance members, not Shared, so each open instance of this form keeps its
    ''' own flag and coordinates.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' Integer is a signed 32-bit type; with overflow checking on, which is the Visual Basic
    ''' default, arithmetic beyond its range raises OverflowException.
    ''' </summary>
    Dim mousey As Integer

End Class
