' SCAFFOLD: replaced by the detailed-windows helper
Public Class DetailedSettings815Bertha
    Inherits Form
    Public Sub Read_All_Regs_and_Update_Form()
    End Sub
End Class
Public Class DetailedSettings_FL75002_FLSUB
    Inherits Form
End Class
Partial Public Class DetailedSettings832A
    Public Sub Read_All_Regs_and_Update_Form()
    End Sub
    Sub Activate_87797()
    End Sub
End Class
Partial Public Class DetailSettings97318
    Public Sub Read_All_Regs_and_Update_Form()
    End Sub
    Sub Activate_97318()
    End Sub
End Class
Partial Public Class DetailedSettingsC1201
    Public Sub Read_All_Regs_and_Update_Form()
    End Sub
End Class
