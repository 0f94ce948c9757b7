' SCAFFOLD: replaced by the main-window work
Public Class Select_PROD_ID_Form
    Inherits Form
    Public Select_PROD_ID_ComboBox As New ComboBox
    Public ComboBox_SELECT_PLL_VCO As New ComboBox
    Public ComboBox_SELECT_STAND_ALONE_PLL As New ComboBox
    Public ComboBox_SELECT_RF As New ComboBox
End Class
Partial Public Class Frm_BelnoDex_Interface
    Sub get_rf_divider_ratio_from_reg_and_populate_TextBox_rf_output_divider()
    End Sub
    Sub get_rf_prescaler_ratio_from_reg_and_populate_TextBox_vco_prescaler_e9301()
    End Sub
    Sub get_rf_output_power_control_from_Reg_and_Populate_ComboBox_Mixer_Power()
    End Sub
End Class
Module Scaffold_Main
    Public Const REG_FILE_REVISION As Integer = 1
    Public Sub Read_Register_File(ByRef box As TextBox, ByVal revision As Integer)
    End Sub
End Module
