Imports App = BelnoDex.My.MyProject

''' <summary>
''' The history, SPI, VCO and detailed register windows, opened as the program opens them, on
''' the board's stand-in.
''' </summary>
Public Class HistoryWindowTests

    ''' <summary>
    ''' The records shown, without their time of day.
    ''' </summary>
    Private Function Shown(ByVal h As History_RW_Regs_Form) As String()
        Return h.TextBox_History_RW_Regs.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Substring(l.IndexOf(" --> ") + 5)).ToArray()
    End Function

    <Fact>
    Public Sub Hex_Dec_Lines_Write_Only_And_Clear()
        Dim data As Long
        Assert.True(Open_Board("97375", regs:="26=12C"))
        RW_Regs_TALDAVEX_Mode_USB("")
        DISABLE_RW_REGS_HISTORY = False
        Dim h = App.Forms.History_RW_Regs_Form
        h.Show()
        h.CheckBox_show_reg.Checked = False
        h.RadioButton_RegAddr_Dec.Checked = True
        h.RadioButton_RegData_Dec.Checked = True
        h.RadioButton_Steps_20.Checked = True
        h.Button_clear_history.PerformClick()
        For a As Byte = 1 To 24
            WriteRegister(a, 1000 + a)
        Next
        ReadRegister(26, data)
        ' 20 lines, decimal: the latest 20 records, the read last
        Dim l = Shown(h)
        Assert.Equal(20, l.Length)
        Assert.Equal("W 6 1006 ", l(0))
        Assert.Equal("R 26 300 ", l(19))
        ' All lines, hex address and data
        h.RadioButton_Steps_All.Checked = True
        h.RadioButton_RegAddr_Hex.Checked = True
        h.RadioButton_RegData_Hex.Checked = True
        l = Shown(h)
        Assert.Equal(25, l.Length)
        Assert.Equal("W &H1 &H3E9 ", l(0))
        Assert.Equal("R &H1A &H12C ", l(24))
        Assert.Equal(Get_RW_Regs_History(0, False, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX), h.TextBox_History_RW_Regs.Text)
        ' Write only: the history is kept and its reads are left out
        h.CheckBox_show_reg.Checked = True
        WriteRegister(3, 7, "w")
        ReadRegister(26, data)
        l = Shown(h)
        Assert.Equal(25, l.Length)
        Assert.Equal("W &H1 &H3E9 ", l(0))
        Assert.Equal("W &H3 &H7 w", l(24))
        ' Clear empties the window and the history
        h.Button_clear_history.PerformClick()
        Assert.Equal("", h.TextBox_History_RW_Regs.Text)
        Assert.Equal("", Get_RW_Regs_History(0, False))
        ' Once shown, its text box measures every line on each access, which slows later tests
        h.Close()
    End Sub

End Class

Public Class SpiWindowTests

    <Fact>
    Public Sub Write_Read_Verify_And_Address_Over_255_Refused()
        Dim data As Long
        Assert.True(Open_Board("97375"))
        RW_Regs_TALDAVEX_Mode_USB("")
        DISABLE_RW_REGS_HISTORY = False
        Dim s = App.Forms.SPI_Form
        s.Show()
        ' Write, then read back
        s.CheckBox1.Checked = False
        s.Txt_Addr_Write.Text = "1A"
        s.Txt_Data_Write.Text = "ABCDE"
        s.Btn_Write.PerformClick()
        ReadRegister(&H1A, data)
        Assert.Equal(&HABCDEL, data)
        s.Txt_Addr_Read.Text = "1A"
        s.Txt_Data_Read.Text = ""
        s.Btn_Read.PerformClick()
        Assert.Equal("ABCDE", s.Txt_Data_Read.Text)
        ' Read-verify: grey when the read matches, blue when not (register 0 keeps the ID)
        s.CheckBox1.Checked = True
        s.Txt_Data_Write.Text = "0ABC"
        s.Btn_Write.PerformClick()
        Assert.Equal("ABC", s.Txt_Data_Read.Text)
        Assert.Equal(Drawing.Color.LightGray, s.Txt_Data_Read.BackColor)
        s.Txt_Addr_Write.Text = "0"
        s.Txt_Data_Write.Text = "1"
        s.Btn_Write.PerformClick()
        Assert.Equal("97375", s.Txt_Data_Read.Text)
        Assert.Equal(Drawing.Color.PowderBlue, s.Txt_Data_Read.BackColor)
        ' An address over FF is refused with a message box and nothing is written
        History_INIT()
        s.Txt_Addr_Write.Text = "100"
        Dim texts = Closing_MsgBoxes(Sub() s.Btn_Write.PerformClick())
        Assert.Single(texts)
        Assert.StartsWith("Input or operation not accepted.", texts(0))
        Assert.Equal("", Get_RW_Regs_History(0, False))
    End Sub

End Class

Public Class VcoWindowTests

    <Fact>
    Public Sub Writes_Chip_Register_And_Data_To_Register_5()
        Dim data As Long
        Assert.True(Open_Board("97375"))
        RW_Regs_TALDAVEX_Mode_USB("")
        CHIP_INFO_STRUCTURE_INIT()
        Get_CHIP_INFO_by_PROD_ID("TALDAVEX829LP6GE")
        DISABLE_RW_REGS_HISTORY = False
        ' The start reads the chip ID; the first record also makes the history window, which
        ' empties the history as it is made
        ReadRegister(0, data)
        ' Opened as the 87797 window's "VCO" button opens it
        App.Forms.DetailedSettings87797.open_87797_vco_gui()
        Dim v = App.Forms.McmVcoSpiGui
        v.combo_chipid.SelectedIndex = 0
        v.combo_regaddr.SelectedIndex = 2
        v.txtdec.Text = "5"
        v.Btn_Write.PerformClick()
        Assert.EndsWith("W &H5 &H290 ", Get_RW_Regs_History(1, False, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX))
        ReadRegister(5, data)
        Assert.Equal(&H290L, data)
        ' A family change sets its chip id (5) and leaves no register selected; register 0's
        ' description shows, and register 0 is written
        v.combo_Fixed_Freq.SelectedIndex = 1
        v.txtdec.Text = "5"
        v.Btn_Write.PerformClick()
        Assert.EndsWith("W &H5 &H285 ", Get_RW_Regs_History(1, False, HISTORY_REGADDR_HEX + HISTORY_REGDATA_HEX))
    End Sub

End Class

''' <summary>
''' The detailed register windows: register 6 written from its controls, the controls cleared,
''' then read back into them.
''' </summary>
Public Class DetailedWindowTests

    Private Sub Open_Window(ByVal chip_id As String, ByVal prod_id As String)
        Assert.True(Open_Board(chip_id))
        RW_Regs_TALDAVEX_Mode_USB("")
        CHIP_INFO_STRUCTURE_INIT()
        Get_CHIP_INFO_by_PROD_ID(prod_id)
        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, GUI_FORM_SHOW)
        GUI_FORM_Action(CURRENT_CHIP_INFO.GUI_FORM, GUI_FORM_UPDATE)
    End Sub

    ''' <summary>
    ''' cv holds control, value pairs: a check box's Checked, a list's SelectedIndex, a box's text.
    ''' </summary>
    Private Sub Write_Clear_Read(ByVal expected As Long, ByVal write As Button, ByVal read As Button, ByVal ParamArray cv() As Object)
        Dim data As Long
        For i = 0 To cv.Length - 1 Step 2
            Set_Value(cv(i), cv(i + 1))
        Next
        write.PerformClick()
        ReadRegister(6, data)
        Assert.Equal(expected, data)
        For i = 0 To cv.Length - 1 Step 2
            Set_Value(cv(i), If(TypeOf cv(i) Is CheckBox, False, If(TypeOf cv(i) Is ComboBox, -1, "")))
        Next
        read.PerformClick()
        For i = 0 To cv.Length - 1 Step 2
            Dim c = cv(i)
            Assert.Equal(CStr(cv(i + 1)), Trim(If(TypeOf c Is CheckBox, CStr(c.Checked), If(TypeOf c Is ComboBox, CStr(c.SelectedIndex), c.Text))))
        Next
    End Sub

    Private Sub Set_Value(ByVal c As Object, ByVal v As Object)
        If TypeOf c Is CheckBox Then
            c.Checked = v
        ElseIf TypeOf c Is ComboBox Then
            c.SelectedIndex = v
        Else
            c.Text = v
        End If
    End Sub

    <Fact>
    Public Sub DetailedSettings750_Writes_And_Reads_Register_6()
        Open_Window("78708", "TALDAVEX700LP4E")
        Dim f = App.Forms.DetailedSettings750
        Write_Clear_Read(&HA886C5, f.cmd_reg_06_write, f.cmd_reg_06_read,
                         f.reg06_3_to_0, "5", f.reg06_7_to_4, "12", f.reg06_9_to_8, 2, f.reg06_10, True,
                         f.reg06_11, False, f.reg06_15, True, f.reg06_19, True, f.reg06_23_to_20, "10")
        ' The ref divider ratio of register 02 is typed in decimal
        Dim data As Long
        f.reg02_13_to_0.Text = "20"
        f.cmd_reg_02_write.PerformClick()
        ReadRegister(2, data)
        Assert.Equal(20L, data)
        ' 0Ch's read shows the VCO data bits 9..0
        WriteRegister(12, &H1405)
        f.cmd_reg_12_read.PerformClick()
        Assert.Equal("5", f.reg12_9_to_0.Text.Trim())
    End Sub

    <Fact>
    Public Sub DetailedSettings78707_Writes_And_Reads_Registers_6_And_7()
        Dim data As Long
        Open_Window("78707", "TALDAVEX4636A")
        Dim f = App.Forms.DetailedSettings78707
        Write_Clear_Read(&H621139, f.cmd_reg_06_write, f.cmd_reg_06_read,
                         f.reg06_3_to_0, "9", f.reg06_7_to_4, "3", f.reg06_9_to_8, 1, f.reg06_12, True,
                         f.reg06_17, True, f.reg06_23_to_20, "6")
        ' Each list holds every value of its field: all ones read into them, register 7 written back
        For Each r In {5, 7, 9, 13}
            WriteRegister(r, &HFFFFFF)
        Next
        f.cmd_read_all.PerformClick()
        Assert.Equal({3, 31, 31, 7, 3, 7, 15, 3}, {f.reg05_1_to_0.SelectedIndex, f.reg07_4_to_0.SelectedIndex, f.reg07_9_to_5.SelectedIndex,
                     f.reg07_16_to_14.SelectedIndex, f.reg07_18_to_17.SelectedIndex, f.reg09_2_to_0.SelectedIndex,
                     f.reg09_13_to_10.SelectedIndex, f.reg13_12_to_11.SelectedIndex})
        f.cmd_reg_07_write.PerformClick()
        ReadRegister(7, data)
        Assert.Equal(&H1FFFFFL, data)
        ' 0Ch's Write packs its three fields at bits 0, 3 and 7
        f.reg12_2_to_0.Text = "1"
        f.reg12_6_to_3.Text = "2"
        f.reg12_15_to_7.Text = "5"
        f.cmd_reg_12_write.PerformClick()
        ReadRegister(12, data)
        Assert.Equal(657L, data)
    End Sub

    <Fact>
    Public Sub DetailedSettings704_Writes_And_Reads_Register_6()
        Open_Window("94075", "TALDAVEX704LP4E")
        Dim f = App.Forms.DetailedSettings704
        Write_Clear_Read(&H48D0D6, f.cmd_reg_06_write, f.cmd_reg_06_read,
                         f.reg06_1_to_0, 2, f.reg06_3_to_2, 1, f.reg06_6_to_4, 5, f.reg06_7, True, f.reg06_12, True,
                         f.reg06_15_to_14, 3, f.reg06_20_to_19, 1, f.reg06_22, True)
    End Sub

    <Fact>
    Public Sub DetailedSettings87797_Writes_And_Reads_Register_6()
        Open_Window("97375", "TALDAVEX829LP6GE")
        Dim f = App.Forms.DetailedSettings87797
        Write_Clear_Read(&H48D0D6, f.cmd_reg_06_write, f.cmd_reg_06_read,
                         f.reg06_1_to_0, 2, f.reg06_3_to_2, 1, f.reg06_6_to_4, 5, f.reg06_7, True, f.reg06_12, True,
                         f.reg06_15_to_14, 3, f.reg06_20_to_19, 1, f.reg06_22, True)
    End Sub

End Class
