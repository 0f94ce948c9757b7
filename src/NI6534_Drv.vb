''' <summary>
''' Presents the register, switch and multiplexer calls for a digital I/O card, but none of them
''' takes any action. Both init functions always return True, writes and switch or mux settings are
''' ignored, and every register read yields zero. No state is kept, so the calls can be made in any
''' order.
''' </summary>
Module NI6534_Drv

    Public Const INTERFACE_NI6534_CARD_DEFINED As Boolean = False

    Public Function NI6534_Init() As Boolean

        NI6534_Init = True
    End Function

    '**************************************************
    ' Our actual driver functions
    '**************************************************
    Public Sub Force_SDO_NI(ByVal value As Byte)

    End Sub
    Public Sub RW_Regs_Write_NI(ByVal reg_addr As Byte, ByVal reg_data As UInteger)

    End Sub
    Public Sub RW_Regs_Read_NI(ByVal reg_addr As Byte, ByRef reg_data As UInteger)

        ' The ByRef argument is cleared to zero whatever reg_addr is, so a caller never keeps a
        ' stale value from before the call.
        reg_data = 0
    End Sub

    ' '///////////////////////////////////////////////////////////////////////////////
    ' VCM 6 line equivalents of the continuitity switches on VCO Board
    Public Sub REGULATOR_SYNTH_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub REGULATOR_OSC_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub CHIP_EN_PIN_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub SWITCH_REF_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub SWITCH_RF_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub CONTINUITY_EN_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub DISCONNECT_DUT_PINS_CONTROL(ByVal enable As Boolean)

    End Sub

    Public Sub CONTINUITY_MUX(ByVal mux_addr As Byte)

    End Sub

    Public Function RW_Regs_Init_NI() As Boolean

        ' Reports success without touching any state.
        RW_Regs_Init_NI = True
    End Function
End Module
