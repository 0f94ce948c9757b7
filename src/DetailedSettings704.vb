' Declares, as fields of a Windows Forms window, its labels, combo boxes, check boxes, text boxes,
' a masked text box, buttons, group boxes, a picture box and a tool tip, plus a public integer
' array and three private fields. Because the class is Partial, every one of these fields is
' shared with any other Partial declaration of DetailedSettings704 in the same assembly, and
' together they form a single class. Each control field is declared WithEvents. A method anywhere
' in the class can therefore receive that control's events through a Handles clause naming the
' field, with no explicit AddHandler call.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DetailedSettings704
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the assembly reach these controls, not only this form. WithEvents
    ''' turns each field into a property whose setter detaches Handles-clause handlers from the old
    ''' control and attaches them to the new one. While a field holds Nothing, the class receives no
    ''' events from it.
    ''' </summary>
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents reg06_17_to_16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents reg06_20_to_19 As System.Windows.Forms.ComboBox
    Friend WithEvents reg06_21 As System.Windows.Forms.CheckBox
    Friend WithEvents reg06_22 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A single ToolTip component can supply hover text for many controls on the form through its
    ''' SetToolTip method. One field is therefore enough for the whole window.
    ''' </summary>
    Friend WithEvents ToolTip87797 As System.Windows.Forms.ToolTip
    Friend WithEvents reg09_23 As System.Windows.Forms.CheckBox
    Friend WithEvents reg09_22 As System.Windows.Forms.CheckBox
    Friend WithEvents reg09_21 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtVCOcycles As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents reg10_2_to_0 As System.Windows.Forms.ComboBox
    Friend WithEvents reg10_5_to_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents reg10_16 As System.Windows.Forms.CheckBox
    Friend WithEvents reg10_15 As System.Windows.Forms.CheckBox
    Friend WithEvents reg10_12 As System.Windows.Forms.CheckBox
    Friend WithEvents reg10_11 As System.Windows.Forms.CheckBox
    Friend WithEvents reg10_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg10_14_to_13 As System.Windows.Forms.ComboBox
    Friend WithEvents reg10_7_to_6 As System.Windows.Forms.ComboBox
    Friend WithEvents reg08_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_reg_08_read As System.Windows.Forms.Button
    Friend WithEvents cmd_reg_08_write As System.Windows.Forms.Button
    Friend WithEvents reg08_2 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_3 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_4 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_8 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_10 As System.Windows.Forms.CheckBox
    Friend WithEvents reg08_11 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents reg10_9_to_8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents reg11_8_to_7 As System.Windows.Forms.ComboBox
    Friend WithEvents reg11_18_to_17 As System.Windows.Forms.ComboBox
    Friend WithEvents reg11_16_to_15 As System.Windows.Forms.ComboBox
    Friend WithEvents reg11_14_to_12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents reg15_9 As System.Windows.Forms.CheckBox
    Friend WithEvents reg15_8 As System.Windows.Forms.CheckBox
    Friend WithEvents reg15_7 As System.Windows.Forms.CheckBox
    Friend WithEvents reg15_6 As System.Windows.Forms.CheckBox
    Friend WithEvents reg15_5 As System.Windows.Forms.CheckBox
    Friend WithEvents reg16_8 As System.Windows.Forms.CheckBox
    Friend WithEvents reg16_7_to_0 As System.Windows.Forms.TextBox
    Friend WithEvents reg18_1 As System.Windows.Forms.CheckBox
    Friend WithEvents reg18_0 As System.Windows.Forms.CheckBox
    Friend WithEvents reg19_16 As System.Windows.Forms.CheckBox
    Friend WithEvents reg19_15_to_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents reg17_19 As System.Windows.Forms.CheckBox
    Friend WithEvents reg17_18_to_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmdVcoSpiGui As System.Windows.Forms.Button
    Friend WithEvents chkAutoLeakAdj As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Clear_Reg_History As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents reg08_17_to_15 As System.Windows.Forms.ComboBox
    Friend WithEvents reg08_14_to_12 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This control is a MaskedTextBox rather than a plain TextBox. Its Mask property decides which
    ''' characters the user can type and where. Its Text can also be read with or without the
    ''' literal mask characters, depending on TextMaskFormat.
    ''' </summary>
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
    ''' This array is Public and never initialized here, so it stays Nothing until some code assigns
    ''' it. Indexing it before then throws a NullReferenceException. Unlike the controls, it is a
    ''' plain field and raises no events.
    ''' </summary>
    Public dummy_reg_table_for_testing_without_device As Integer()

    ''' <summary>
    ''' At class level, Dim makes drag, mousex and mousey Private. They start as False, 0 and 0 and
    ''' keep their last stored values for the life of the form instance. Any handlers that share
    ''' them therefore see whatever value was written most recently, for example a mousex of 0 if
    ''' nothing has set it yet.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
