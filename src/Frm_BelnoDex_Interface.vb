' Reads device registers to fill this form's reference divider and comparison frequency fields,
' and runs its setup routine when loaded. The comparison frequency is the crystal frequency
' divided by the divider read from the register, and for one product ID also by a reference
' prescaler read from another register.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_BelnoDex_Interface
    Inherits System.Windows.Forms.Form

    Public Show_Message As Integer = 6

    Public GLB_REG5_2_0_MEM As Integer
    Public GLB_REG5_6_3_MEM As Integer
    Public GLB_REG5_15_7_MEM As String
    Private t_mode As Boolean = False
    Public Disable_Hist_When_Switch_Windows As Boolean = False
    Public Channels_per_bnd As Long = 0

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox_vco_prescaler_e9301 As System.Windows.Forms.TextBox
    Friend WithEvents Label_vco_prescaler_E9301 As System.Windows.Forms.Label
    Friend WithEvents Label_ref_prescaler As System.Windows.Forms.Label
    Friend WithEvents TextBox_ref_prescaler As System.Windows.Forms.TextBox
    Friend WithEvents Button_set_rf_output_divider As System.Windows.Forms.Button
    Friend WithEvents CheckBox_div_boost As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_auto_update As System.Windows.Forms.CheckBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Frm_BelnoDex_Interface_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialize_Setup()
    End Sub

    ''' <summary>
    ''' The divider read is also passed back through the ByRef argument, so callers can use the
    ''' register value without parsing the text box.
    ''' </summary>
    Public Sub Get_Rint_from_Reg_and_Update_Form(Optional ByRef rdiv_from_reg As Long = 0)
        Dim pres_from_reg As Long = 0
        Mod_REGSET_BELNODEX.Get_Rint(rdiv_from_reg)
        txt_Reference_Divider.Text = rdiv_from_reg
        Select Case CURRENT_CHIP_INFO.PROD_ID
            Case "TALDAVEX6856LP4LE"
                Mod_REGSET_BELNODEX.Get_Ref_Prescaler(pres_from_reg)
                ' For example, XTAL_freq 100 with divider 4 and prescaler 5 gives 100 / 4 / 5 = 5.
                txt_Comparison_Freq.Text = (XTAL_freq / rdiv_from_reg) / pres_from_reg
            Case Else
                txt_Comparison_Freq.Text = (XTAL_freq / rdiv_from_reg)
        End Select
    End Sub

    Private Sub Read_CHIP_ID(ByRef CHIP_ID As String)
        Dim temp_value As Long
        ReadRegister(0, temp_value, "Read CHIP_ID from the chip")
        ' Keeps the low 20 bits, so &H12345678 becomes &H45678, and Hex then gives "45678" with no
        ' leading zeros.
        temp_value = temp_value And &HFFFFF
        CHIP_ID = Hex(temp_value)
    End Sub

End Class
