' SCAFFOLD: replaced by the detailed-windows helper A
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
