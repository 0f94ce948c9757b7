' SCAFFOLD: replaced by the detailed-windows helper B
Public Class DetailedSettings815Bertha
    Inherits Form
    Public Sub Read_All_Regs_and_Update_Form()
    End Sub
End Class
Public Class DetailedSettings_FL75002_FLSUB
    Inherits Form
End Class
Partial Public Class DetailedSettingsC1201
    Public Sub Read_All_Regs_and_Update_Form()
    End Sub
End Class
