''' <summary>
''' The USB layer (RW_Regs_USB_V1p2) through the program's own calls, with the board's stand-in
''' (stubs/ftd2xx, built into the test folder) loaded for FTD2XX.DLL.
''' </summary>
Public Class UsbTests

    <Fact>
    Public Sub Start_Reads_Chip_ID_And_Registers_Read_Back_In_TALDAVEX_Mode()
        Dim data As Long
        Assert.True(Open_Board("C1201", regs:="5=ABCDE"))
        Assert.False(USB_INERFACE_UNPLUGED)
        Assert.Equal("FT55TESTA", SerNo_USB_SynthBoard)
        RW_Regs_TALDAVEX_Mode_USB("")
        Assert.True(ReadRegister(0, data))
        Assert.Equal(&HC1201L, data)
        ReadRegister(5, data)
        Assert.Equal(&HABCDEL, data)
        Assert.True(WriteRegister(63, &H123456))
        ReadRegister(63, data)
        Assert.Equal(&H123456L, data)
        WriteRegister(0, &H1)
        ReadRegister(0, data)
        Assert.Equal(&HC1201L, data)
        ' A write the board does not take is logged as an error and returned, and the program goes on
        FTDI_Close_Device(Handle_USB_SynthBoard, "")
        Dim written As Boolean = True
        Assert.Contains(Closing_MsgBoxes(Sub() written = WriteRegister(5, 1)), Function(m) m.EndsWith("ABORT APPLICATION?"))
        Assert.False(written)
        Assert.EndsWith("W 5 1 ERR ", Get_RW_Regs_History(0, True))
    End Sub

    <Fact>
    Public Sub Registers_Read_Back_In_Open_Mode()
        Dim data As Long
        Assert.True(Open_Board("94075", regs:="3=FEDCBA"))
        RW_Regs_Open_Mode_USB("")
        ReadRegister(0, data)
        Assert.Equal(&H94075L, data)
        ReadRegister(3, data)
        Assert.Equal(&HFEDCBAL, data)
        Assert.True(WriteRegister(9, &H5A5A5A))
        Assert.True(ReadRegister(9, data))
        Assert.Equal(&H5A5A5AL, data)
        RW_Regs_TALDAVEX_Mode_USB("")
    End Sub

    <Fact>
    Public Sub Pin_Routines_Drive_CE_RSTB_And_AD5_AD6()
        Dim port As Byte
        Dim hi As Byte
        Assert.True(Open_Board("97375"))
        Rst_ChipEn_RstB_Pin()
        MPSSE_GetBitHi(Handle_USB_SynthBoard, hi, "")
        Assert.Equal(0, hi And 1)
        Set_ChipEn_RstB_Pin()
        MPSSE_GetBitHi(Handle_USB_SynthBoard, hi, "")
        Assert.Equal(1, hi And 1)
        ' 6183 start: AD5 chosen, LO_2_EN (AD6) high, the chosen pin written low
        USB_AD5()
        set_gpio_1190()
        LO_2_EN()
        WriteRegister(4, 1)
        Assert.True(RW_Regs_Read_PortA_USB(port, ""))
        Assert.Equal(&H60, port And &HF0)
        Write_AD5_AD6_on_USB_READ(0)
        RW_Regs_Read_PortA_USB(port, "")
        Assert.Equal(&H40, port And &HF0)
        ' Without a board the routines do nothing
        INTERFACE_NONE = True
        USB_AD6()
        Write_AD5_AD6_on_USB_READ(0)
        Assert.False(RW_Regs_Read_PortA_USB(port, ""))
        INTERFACE_NONE = False
        RW_Regs_Read_PortA_USB(port, "")
        Assert.Equal(&H40, port And &HF0)
    End Sub

    <Fact>
    Public Sub Open_Fails_Without_Two_Devices_And_The_Chooser_Opens_The_Typed_Serial()
        Dim listed As String = ""
        ' No device: the user closes the chooser, the open fails
        Assert.False(Open_Board("97375", "0", chooser:=Sub(f) f.Close()))
        Assert.True(USB_INERFACE_UNPLUGED)
        ' The driver fails to count the devices: the chooser says so
        Closing_MsgBoxes(Sub() Assert.False(Open_Board("97375", "-1", chooser:=Sub(f)
                                                                                   listed = f.Lbl_NoOfDev.Text & " " & f.Txt_ListOfDev.Text
                                                                                   f.Close()
                                                                               End Sub)))
        Assert.Equal("-1 Error Reading Connected Devices", listed)
        ' One device listed: the chooser lists it, the user types its serial and opens it
        Assert.True(Open_Board("97375", "1", chooser:=Sub(f)
                                                        listed = f.Lbl_NoOfDev.Text & " " & f.Txt_ListOfDev.Text
                                                        f.Txt_SerNo.Text = "FT55TESTA"
                                                        f.Btn_OpenInterface.PerformClick()
                                                    End Sub))
        Assert.Equal("1 0 --> Dual RS232-HS A -- FT55TESTA", listed)
        Assert.False(USB_INERFACE_UNPLUGED)
        Assert.Equal("FT55TESTA", SerNo_USB_SynthBoard)
    End Sub

End Class
