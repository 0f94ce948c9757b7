Option Explicit On

''' <summary>
''' USB layer of the register access (Generic_RW_Regs.vb): the board is channel A of an FT2232H in
''' MPSSE mode, driven through FTDI_Module_Layer0_V1p2. Every register write or read is a 32-bit
''' SPI frame in the chip's TALDAVEX mode or Open mode.
''' Wiring, low byte: ADBUS0 SCK, ADBUS1 SDI, ADBUS2 SDO (input), ADBUS3 SEN, ADBUS4-7 the GPIO
''' pins AD4-AD7 (AD5 = LO_SEL, AD6 = LO_2_EN). High byte: ACBUS0 the chip's CE/RSTB pin.
''' </summary>
Module RW_Regs_USB_V1p2

    Private Const PIN_SEN As Byte = &H8
    Private Const PIN_AD5 As Byte = &H20
    Private Const PIN_AD6 As Byte = &H40
    Private Const DIR_LO As Byte = &HFB             'every low-byte pin is an output but SDO
    Private Const PIN_CE_RSTB As Byte = &H1
    Private Const DIR_HI As Byte = &H1
    Private Const MPSSE_CMD_SetClkDivisor As Byte = &H86
    Private Const SPI_CLK_DIVISOR As Byte = 5       '12 MHz / ((1 + 5) * 2) = 1 MHz SCK

    ''' <summary>
    ''' Open mode (SEN idles high, frames clocked while it is low) for TALDAVEX832ALP6GE, else the
    ''' TALDAVEX mode (SEN idles low, frames clocked while it is high).
    ''' </summary>
    Private OPEN_MODE As Boolean = False
    ''' <summary>
    ''' Latched levels of AD4-AD7, sent with every low-byte pin write, SPI frames included.
    ''' </summary>
    Private GPIO_LEVELS As Byte = 0
    ''' <summary>
    ''' The GPIO pin that set_gpio_1190 and Write_AD5_AD6_on_USB_READ drive, chosen by USB_AD5 or
    ''' USB_AD6.
    ''' </summary>
    Private GPIO_SELECTED As Byte = PIN_AD5

    ''' <summary>
    ''' Opens the single board quietly; where there is none, the user picks one in the device
    ''' chooser (FTDI_Form_Summary) and that serial is tried. Then MPSSE mode, the SPI clock, the
    ''' idle pin levels and CE/RSTB high.
    ''' </summary>
    Public Function RW_Regs_Init_USB(ByVal msg As String) As Boolean
        Dim clk(1) As Byte
        Dim rx(0) As Byte
        Dim prev As Boolean = FT_LAYER_0_MSGBOX_ENABLE
        FT_LAYER_0_MSGBOX_ENABLE = False
        Dim fret As Boolean = FTDI_Open_Device_By_SerialNo(SerNo_USB_SynthBoard, Handle_USB_SynthBoard, msg)
        FT_LAYER_0_MSGBOX_ENABLE = prev
        If fret = False Then
            FTDI_Form_Summary.FTDI_Form_Summary_Refresh_All()
            FTDI_Form_Summary.ShowDialog()
            fret = FTDI_Open_Device_By_SerialNo(SerNo_USB_SynthBoard, Handle_USB_SynthBoard, msg)
        End If
        If fret Then
            USB_INERFACE_UNPLUGED = False
            GPIO_LEVELS = 0
            fret = FTDI_SetMode(Handle_USB_SynthBoard, FT_MODE_MPSSE, msg)
        End If
        clk(0) = SPI_CLK_DIVISOR
        If fret Then fret = MPSSE_Command(Handle_USB_SynthBoard, MPSSE_CMD_SetClkDivisor, 2, clk, 0, rx, msg)
        If fret Then fret = Write_Pins_Lo(msg)
        If fret Then fret = MPSSE_WriteBitHi(Handle_USB_SynthBoard, PIN_CE_RSTB, DIR_HI, msg)
        RW_Regs_Init_USB = fret
    End Function

    Public Function RW_Regs_Write_USB(ByVal addr As Byte, ByVal data As Long, ByVal msg As String) As Boolean
        Dim word_in As Long
        If OPEN_MODE Then
            'D23-D0, A4-A0, chip address C2-C0 = 000
            RW_Regs_Write_USB = SPI_Frame(((data And &HFFFFFF) << 8) Or (CLng(addr And &H1F) << 3), False, word_in, msg)
        Else
            'R/W = 0, A5-A0, D23-D0, spare bit
            RW_Regs_Write_USB = SPI_Frame((CLng(addr And &H3F) << 25) Or ((data And &HFFFFFF) << 1), False, word_in, msg)
        End If
    End Function

    ''' <summary>
    ''' TALDAVEX mode: one frame with R/W = 1, the data comes back in bits 24-1. Open mode: the
    ''' address is written into register 0, and the next frame (the same write again) brings the
    ''' data back in its first 24 bits.
    ''' </summary>
    Public Function RW_Regs_Read_USB(ByVal addr As Byte, ByRef data As Long, ByVal msg As String) As Boolean
        Dim word_in As Long
        Dim fret As Boolean
        If OPEN_MODE Then
            fret = RW_Regs_Write_USB(0, addr, msg)
            If fret Then fret = SPI_Frame(CLng(addr) << 8, True, word_in, msg)
            If fret Then data = (word_in >> 8) And &HFFFFFF
        Else
            fret = SPI_Frame(&H80000000L Or (CLng(addr And &H3F) << 25), True, word_in, msg)
            If fret Then data = (word_in >> 1) And &HFFFFFF
        End If
        RW_Regs_Read_USB = fret
    End Function

    Public Sub RW_Regs_TALDAVEX_Mode_USB(ByVal msg As String)
        OPEN_MODE = False
        If USB_Present() Then Write_Pins_Lo(msg)
    End Sub

    Public Sub RW_Regs_Open_Mode_USB(ByVal msg As String)
        OPEN_MODE = True
        If USB_Present() Then Write_Pins_Lo(msg)
    End Sub

    Public Sub RW_Regs_HW_RST_HIGH_USB(ByVal msg As String)
        If USB_Present() Then MPSSE_SetBitHi(Handle_USB_SynthBoard, PIN_CE_RSTB, DIR_HI, msg)
    End Sub

    Public Sub RW_Regs_HW_RST_LOW_USB(ByVal msg As String)
        If USB_Present() Then MPSSE_ClrBitHi(Handle_USB_SynthBoard, PIN_CE_RSTB, DIR_HI, msg)
    End Sub

    Public Function RW_Regs_Read_PortA_USB(ByRef port As Byte, ByVal msg As String) As Boolean
        RW_Regs_Read_PortA_USB = USB_Present() AndAlso MPSSEReadPortA(Handle_USB_SynthBoard, port, DIR_LO, msg)
    End Function

    Public Sub USB_AD5()
        GPIO_SELECTED = PIN_AD5
    End Sub

    Public Sub USB_AD6()
        GPIO_SELECTED = PIN_AD6
    End Sub

    ''' <summary>
    ''' The 1190's IF enables are active high: drives the chosen pin high.
    ''' </summary>
    Public Sub set_gpio_1190()
        Drive_GPIO(GPIO_SELECTED, 1)
    End Sub

    Public Sub LO_2_EN()
        Drive_GPIO(PIN_AD6, 1)
    End Sub

    ''' <summary>
    ''' Drives the chosen pin (USB_AD5 / USB_AD6) low for v = 0, else high.
    ''' </summary>
    Public Sub Write_AD5_AD6_on_USB_READ(ByVal v As Integer)
        Drive_GPIO(GPIO_SELECTED, v)
    End Sub

    ''' <summary>
    ''' Without a board (INTERFACE_NONE) or after it was unplugged, the pin routines do nothing.
    ''' </summary>
    Private Function USB_Present() As Boolean
        USB_Present = Not (INTERFACE_NONE Or USB_INERFACE_UNPLUGED)
    End Function

    Private Sub Drive_GPIO(ByVal pin As Byte, ByVal v As Integer)
        If USB_Present() = False Then Exit Sub
        If v = 0 Then GPIO_LEVELS = GPIO_LEVELS And Not pin Else GPIO_LEVELS = GPIO_LEVELS Or pin
        Write_Pins_Lo("")
    End Sub

    ''' <summary>
    ''' Idle low byte: SCK and SDI low, SEN at its idle level for the mode, the latched GPIO.
    ''' </summary>
    Private Function Pins_Idle() As Byte
        Pins_Idle = GPIO_LEVELS Or If(OPEN_MODE, PIN_SEN, CByte(0))
    End Function

    Private Function Write_Pins_Lo(ByVal msg As String) As Boolean
        Write_Pins_Lo = MPSSE_WriteBitLo(Handle_USB_SynthBoard, Pins_Idle(), DIR_LO, msg)
    End Function

    ''' <summary>
    ''' One 32-bit frame, MSB first, in one USB write: SEN to its active level, the word clocked
    ''' out (and SDO clocked in when reading), SEN back to idle.
    ''' </summary>
    Private Function SPI_Frame(ByVal word As Long, ByVal read As Boolean, ByRef word_in As Long, ByVal msg As String) As Boolean
        Dim tx() As Byte = {MPSSE_CMD_WriteDataBitsLowByte, Pins_Idle() Xor PIN_SEN, DIR_LO, _
                            If(read, MPSSE_CMD_ClkDataBytesInOut_H35, MPSSE_CMD_ClkDataBytesOut_H11), 3, 0, _
                            (word >> 24) And &HFF, (word >> 16) And &HFF, (word >> 8) And &HFF, word And &HFF, _
                            MPSSE_CMD_WriteDataBitsLowByte, Pins_Idle(), DIR_LO}
        Dim rx(3) As Byte
        SPI_Frame = MPSSE_MultiCommand(Handle_USB_SynthBoard, 13, tx, If(read, 4, 0), rx, msg)
        word_in = (CLng(rx(0)) << 24) Or (CLng(rx(1)) << 16) Or (CLng(rx(2)) << 8) Or rx(3)
    End Function

End Module
