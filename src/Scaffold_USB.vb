' SCAFFOLD: replaced by the USB helper with RW_Regs_USB_V1p2.vb
Module RW_Regs_USB_V1p2
    Public Function RW_Regs_Init_USB(ByVal msg As String) As Boolean
        Return False
    End Function
    Public Function RW_Regs_Write_USB(ByVal addr As Byte, ByVal data As Long, ByVal msg As String) As Boolean
        Return False
    End Function
    Public Function RW_Regs_Read_USB(ByVal addr As Byte, ByRef data As Long, ByVal msg As String) As Boolean
        Return False
    End Function
    Public Sub RW_Regs_TALDAVEX_Mode_USB(ByVal msg As String)
    End Sub
    Public Sub RW_Regs_Open_Mode_USB(ByVal msg As String)
    End Sub
    Public Sub RW_Regs_HW_RST_HIGH_USB(ByVal msg As String)
    End Sub
    Public Sub RW_Regs_HW_RST_LOW_USB(ByVal msg As String)
    End Sub
    Public Function RW_Regs_Read_PortA_USB(ByRef port As Byte, ByVal msg As String) As Boolean
        Return False
    End Function
    Public Sub USB_AD5()
    End Sub
    Public Sub USB_AD6()
    End Sub
    Public Sub set_gpio_1190()
    End Sub
    Public Sub LO_2_EN()
    End Sub
    Public Sub Write_AD5_AD6_on_USB_READ(ByVal v As Integer)
    End Sub
End Module
