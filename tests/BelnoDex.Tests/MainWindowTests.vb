''' <summary>
''' The main window's start, pins and chip-ID select on the board's stand-in.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Runs the main window's start (its Load) on the stand-in with chip_id, choosing
    ''' product in the product dialog as the user does.
    ''' </summary>
    Private Function Start(ByVal chip_id As String, ByVal product As String, Optional ByRef offered As String = "") As Frm_BelnoDex_Interface
        Dim f = BelnoDex.My.MyProject.Forms.Frm_BelnoDex_Interface
        Dim listed As String = ""
        Assert.True(Open_Board(chip_id, regs:="2=1,7=8"))
        FTDI_Close_Device(Handle_USB_SynthBoard, "")
        History_INIT()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = BelnoDex.My.MyProject.Forms.Select_PROD_ID_Form
                               If d.Visible Then
                                   t.Stop()
                                   listed = String.Join(" ", d.Select_PROD_ID_ComboBox.Items.Cast(Of String)())
                                   d.Select_PROD_ID_ComboBox.SelectedItem = product
                                   d.Btn_Select_PROD_ID.PerformClick()
                               End If
                           End Sub
        t.Start()
        ' The first Show runs Load, which is the start; later starts run it again
        Assert.Empty(Closing_MsgBoxes(Sub()
                                          If f.Created Then f.Initialize_Setup()
                                          f.Show()
                                      End Sub))
        t.Dispose()
        offered = listed
        Return f
    End Function

    <Fact>
    Public Sub Start_Opens_The_Board_Sets_The_Chosen_Product_Reads_The_Chip_ID_And_Drives_CE_RSTB()
        Dim offered As String = ""
        Dim f = Start("94075", "TALDAVEX832ALP6GE", offered)
        Assert.Equal(48, offered.Split(" "c).Length)
        Assert.Equal("TALDAVEX832ALP6GE", CURRENT_CHIP_INFO.PROD_ID)
        ' the 832A's Open mode is what reads the ID back right
        Assert.Equal("94075", CHIP_ID_FROM_HW)
        Assert.Equal("USB S/N: FT55TESTA", f.lbl_USB_SN.Text)
        Assert.Contains("Product : TALDAVEX832ALP6GE", f.Main_ChipInfo_TextBox.Text)
        Assert.Contains("Set ChipEn/RstB hardware pin", Get_RW_Regs_History(0, True))
        RW_Regs_TALDAVEX_Mode_USB("")
        f.Hide()
    End Sub

    <Fact>
    Public Sub Pins_Follow_The_Reset_Radios_And_The_LO_Check_Boxes()
        Dim hi, port As Byte
        Dim f = Start("97375", "TALDAVEX830LP6GE")
        f.RadioButton_ChipEn_RstB_Pin_0.PerformClick()
        MPSSE_GetBitHi(Handle_USB_SynthBoard, hi, "")
        Assert.Equal(0, hi And 1)
        f.RadioButton_ChipEn_RstB_Pin_1.PerformClick()
        MPSSE_GetBitHi(Handle_USB_SynthBoard, hi, "")
        Assert.Equal(1, hi And 1)
        Assert.Contains("Reset ChipEn/RstB hardware pin", Get_RW_Regs_History(0, True))

        f.CheckBox_LO_SEL.Checked = True
        f.CheckBox_LO_2_EN.Checked = True
        RW_Regs_Read_PortA_USB(port, "")
        Assert.Equal(&H60, port And &H60)
        f.CheckBox_LO_SEL.Checked = False
        RW_Regs_Read_PortA_USB(port, "")
        Assert.Equal(&H40, port And &H60)
        f.CheckBox_LO_2_EN.Checked = False
        f.Hide()
    End Sub

    <Fact>
    Public Sub Select_Chip_ID_Offers_The_Products_Of_The_ID_Read()
        Dim offered As String = ""
        Dim f = Start("94075", "TALDAVEX704LP4E")
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = BelnoDex.My.MyProject.Forms.Select_PROD_ID_Form
                               If d.Visible Then
                                   t.Stop()
                                   offered = String.Join(" ", d.Select_PROD_ID_ComboBox.Items.Cast(Of String)())
                                   d.Select_PROD_ID_ComboBox.SelectedItem = "TALDAVEX832LP6GE"
                                   d.Btn_Select_PROD_ID.PerformClick()
                               End If
                           End Sub
        t.Start()
        f.Select_CHIP_ID_Button.PerformClick()
        t.Dispose()
        Assert.Equal("TALDAVEX832LP6GE TALDAVEX832ALP6GE TALDAVEX704LP4E", offered)
        Assert.Equal("TALDAVEX832LP6GE", CURRENT_CHIP_INFO.PROD_ID)
        Assert.Equal(48, BelnoDex.My.MyProject.Forms.Select_PROD_ID_Form.Select_PROD_ID_ComboBox.Items.Count)
        f.Hide()
    End Sub

End Class
