Partial Public Class DetailedSettings78707
    Inherits System.Windows.Forms.Form

#Region "RW Reg Modules"
#Region "Reg06 - GPO / SDO Control"
    'Reads all bits of register 6 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_06_read_and_update_form()
        Const reg_addr As Integer = 6
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg06_3_to_0.Text = Str(Get_Bit_Slice(data, 3, 0))
        reg06_7_to_4.Text = Str(Get_Bit_Slice(data, 7, 4))
        ' The Str text converts back to an Integer index, so field value 2 selects the third list
        ' entry.
        reg06_9_to_8.SelectedIndex = Str(Get_Bit_Slice(data, 9, 8))
        ' A one-bit slice converts to Boolean, with 0 as False and any nonzero value as True.
        reg06_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg06_11.Checked = Get_Bit_Slice(data, 11, 11)
        reg06_12.Checked = Get_Bit_Slice(data, 12, 12)
        reg06_13.Checked = Get_Bit_Slice(data, 13, 13)
        reg06_14.Checked = Get_Bit_Slice(data, 14, 14)
        reg06_15.Checked = Get_Bit_Slice(data, 15, 15)
        reg06_16.Checked = Get_Bit_Slice(data, 16, 16)
        reg06_17.Checked = Get_Bit_Slice(data, 17, 17)
        reg06_18.Checked = Get_Bit_Slice(data, 18, 18)
        reg06_19.Checked = Get_Bit_Slice(data, 19, 19)
        reg06_23_to_20.Text = Str(Get_Bit_Slice(data, 23, 20))
    End Sub

    'Button to manually read reg 6 and update the form
    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()
    End Sub
#End Region

#Region "Reg04 - RFoutDiv"
    'Reads all bits of register 4 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_04_read_and_update_form()
        Const reg_addr As Integer = 4
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg04_23_to_0.Text = Hex(data)
        ' This reads the word as a fraction of 2 ^ 24. For example, &H400000 (4194304) gives 0.25
        ' and &HC00000 (12582912) gives 0.75.
        Dim fraction As Object = data / 2 ^ 24
        reg04_23_to_0frac.Text = fraction
    End Sub

    'Button to manually read reg 4 and update the form
    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    'This gets the hex value in reg04_23_to_0
    'converts to fraction from 0.0 to 1.0 for reg04_23_to_0frac
    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        On Error GoTo OnError
        ' This is the same scaling as the read, so a converted value of 8388608 gives 0.5.
        Dim fraction As Double = Convert_ASCII_To_Integer(reg04_23_to_0.Text) / 2 ^ 24 'convert hex to decimal
        reg04_23_to_0frac.Text = fraction
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub

    'This gets the fraction (0.0 to 1.0) value in reg04_23_to_0frac
    'converts to hex from for reg04_23_to_0
    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        On Error GoTo OnError
        ' Multiplying by 2 ^ 24 and assigning to Integer rounds to the nearest whole step. For
        ' example, 0.25 gives 4194304, which shows as "400000". Text that is not a number jumps to
        ' OnError and leaves reg04_23_to_0 unchanged.
        Dim data As Integer = CDbl(reg04_23_to_0frac.Text) * (2 ^ 24) 'convert  decimal to hex
        reg04_23_to_0.Text = Hex(data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

#Region "Reg03 - N Divider"
    'Reads all bits of register 3 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_03_read_and_update_form()
        Const reg_addr As Integer = 3
        Dim data As Long
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg03_18_to_0.Text = Get_Bit_Slice(data, 18, 0)
    End Sub

    'Button to manually read reg 3 and update the form
    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click
        reg_03_read_and_update_form()
    End Sub
#End Region

#Region "Reg01 - Modulous Control"
    'Button to write the word in reg 1
    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        Const reg_addr As Integer = 1
        Dim data As Integer = 0
        If reg01_0.Checked = True Then data = data Or (2 ^ 0)
        If reg01_1.Checked = True Then data = data Or (2 ^ 1)
        If reg01_2.Checked = True Then data = data Or (2 ^ 2)
        If reg01_3.Checked = True Then data = data Or (2 ^ 3)
        If reg01_4.Checked = True Then data = data Or (2 ^ 4)
        If reg01_5.Checked = True Then data = data Or (2 ^ 5)
        If reg01_6.Checked = True Then data = data Or (2 ^ 6)
        If reg01_7.Checked = True Then data = data Or (2 ^ 7)
        If reg01_8.Checked = True Then data = data Or (2 ^ 8)
        If reg01_9.Checked = True Then data = data Or (2 ^ 9)
        ' The word is built up from zero, so every register bit without a control on this form is
        ' written as 0. This replaces the whole register rather than changing single bits.
        WriteRegister(reg_addr, data)
    End Sub
#End Region

#Region "Reg09 - Low Pass Filter"
    'Button to change a bit by writing the word in reg 9
    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
        Const reg_addr As Integer = 9
        Dim data As Integer = 0
        ' Each list's SelectedIndex is written as the field value, so list items must stay in code
        ' order. Bits 4:3 and 9:8 have no control here and are written as 0.
        data = data Or (reg09_2_to_0.SelectedIndex << 0)
        data = data Or (reg09_7_to_5.SelectedIndex << 5)
        data = data Or (reg09_13_to_10.SelectedIndex << 10)
        data = data Or (reg09_17_to_14.SelectedIndex << 14)
        data = data Or (reg09_20_to_18.SelectedIndex << 18)
        data = data Or (reg09_23_to_21.SelectedIndex << 21)
        WriteRegister(reg_addr, data)
    End Sub
#End Region

#Region "Reg06 - GPO / SDO Control"
    'Button to change a bit by writing the word in reg 6
    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        On Error GoTo OnError
        Dim data As Long = 0
        Dim bits As Long
        bits = 4
        ' Text is compared as a number, so a value like " 7" from Str passes. Non-numeric text
        ' raises an error that jumps to OnError before anything is written. For 4 bits the limit
        ' is 2 ^ 4 - 1 = 15.
        If reg06_3_to_0.Text > 2 ^ bits - 1 Then 'the max setpoint (binary all 1)
            log.Text = "Warning: setpoint greater than maximum of " & 2 ^ bits - 1 & ". Setting to maximum." & vbNewLine & log.Text
            reg06_3_to_0.Text = 2 ^ bits - 1
        End If
        bits = 4
        If reg06_7_to_4.Text > 2 ^ bits - 1 Then 'the max setpoint (binary all 1)
            log.Text = "Warning: setpoint greater than maximum of " & 2 ^ bits - 1 & ". Setting to maximum." & vbNewLine & log.Text
            reg06_7_to_4.Text = 2 ^ bits - 1
        End If
        bits = 4
        If reg06_23_to_20.Text > 2 ^ bits - 1 Then 'the max setpoint (binary all 1)
            log.Text = "Warning: setpoint greater than maximum of " & 2 ^ bits - 1 & ". Setting to maximum." & vbNewLine & log.Text
            reg06_23_to_20.Text = 2 ^ bits - 1
        End If

        ' The clamps above must run before this packing. A 4-bit field holding 16 would set bit 4
        ' and spill into reg06_7_to_4, and 16 << 20 would reach bit 24, above the highest field.
        data = data Or CLng(reg06_3_to_0.Text) << 0
        ' reg06_7_to_4 occupies bits 7:4, directly above the first 4-bit field.
        data = data Or CLng(reg06_7_to_4.Text) << 4
        ' The list index is written as the 2-bit value for bits 9:8.
        data = data Or (reg06_9_to_8.SelectedIndex << 8)
        data = data Or Bool_to_Int(reg06_10.Checked) << 10
        data = data Or Bool_to_Int(reg06_11.Checked) << 11
        data = data Or Bool_to_Int(reg06_12.Checked) << 12
        data = data Or Bool_to_Int(reg06_13.Checked) << 13
        data = data Or Bool_to_Int(reg06_14.Checked) << 14
        data = data Or Bool_to_Int(reg06_15.Checked) << 15
        data = data Or Bool_to_Int(reg06_16.Checked) << 16
        data = data Or Bool_to_Int(reg06_17.Checked) << 17
        data = data Or Bool_to_Int(reg06_18.Checked) << 18
        data = data Or Bool_to_Int(reg06_19.Checked) << 19
        ' reg06_23_to_20 occupies bits 23:20, the top four bits of the word.
        data = data Or CLng(reg06_23_to_20.Text) << 20
        WriteRegister(6, data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

#Region "Reg04 - RFoutDiv"
    'Button to change a bit by writing the word in reg 4
    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
        On Error GoTo OnError
        Dim data As Integer = 0
        data = Convert_ASCII_To_Integer(reg04_23_to_0.Text)
        WriteRegister(4, data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

#Region "Reg03 - N Divider"
    'Button to change a bit by writing the word in reg 3
    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
        On Error GoTo OnError
        Const reg_addr As Integer = 3
        Dim data As Integer
        ' CLng rounds a decimal entry to the nearest even whole number at .5, so 10.5 gives 10 and
        ' 11.5 gives 12.
        data = CLng(reg03_18_to_0.Text)
        WriteRegister(reg_addr, data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

    ' reads all the registers in order (1,2,3...15)
    Public Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        Read_All_Regs_and_Update_Form()
    End Sub
#End Region

#Region "Code from Misc Modules"
    ''' <summary>
    ''' This reads from dummy_reg_table_for_testing_without_device, the table that WriteRegister_tmp
    ''' fills, and returns the word as hex text. The return value of 1 is the good status.
    ''' </summary>
    Private Function ReadRegister_tmp(ByVal address As Byte, ByRef data As String) As Object
        data = Hex(dummy_reg_table_for_testing_without_device(address))
        Return 1
    End Function
    ''' <summary>
    ''' This stores the word in the same table that ReadRegister_tmp reads.
    ''' </summary>
    Private Function WriteRegister_tmp(ByVal address As Byte, ByVal data As Integer) As Object
        dummy_reg_table_for_testing_without_device(address) = data
        Return 1 'return 1 for good status
    End Function
#End Region

#Region "Button Calls"

    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Frm_BelnoDex_Interface.Show()
    End Sub

#End Region

#Region "Reg02 - Reference Divider"
    'Reads all bits of register 2 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_02_read_and_update_form()
        Const reg_addr As Integer = 2
        Dim data As Long
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg02_13_to_0.Text = Get_Bit_Slice(data, 13, 0)
    End Sub

    'Button to manually read reg 2 and update the form
    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click
        reg_02_read_and_update_form()
    End Sub

    'Button to write the reference divider in reg 2
    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        Const reg_addr As Integer = 2
        Dim data As Integer
        ' 16383 = 2 ^ 14 - 1, the largest value of the 14-bit field in bits 13:0.
        GetLong_from_MaskedTxtBox(data, False, reg02_13_to_0, 1, 16383)
        WriteRegister(reg_addr, data)
    End Sub
#End Region

#Region "Reg11 - Serial Port Control"
    'Button to write the word in reg 11
    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        Const reg_addr As Integer = 11
        Dim data As Integer = 0
        data = data Or (reg11_2_to_0.SelectedIndex << 0)
        ' The list fills bits 2:0, so the check boxes start at bit 3.
        If reg11_3.Checked = True Then data = data Or (2 ^ 3)
        If reg11_4.Checked = True Then data = data Or (2 ^ 4)
        If reg11_5.Checked = True Then data = data Or (2 ^ 5)
        If reg11_6.Checked = True Then data = data Or (2 ^ 6)
        If reg11_7.Checked = True Then data = data Or (2 ^ 7)
        If reg11_8.Checked = True Then data = data Or (2 ^ 8)
        If reg11_9.Checked = True Then data = data Or (2 ^ 9)
        If reg11_10.Checked = True Then data = data Or (2 ^ 10)
        WriteRegister(reg_addr, data)
    End Sub
#End Region

#Region "Reg00 - Chip Enable"
    'Button to set chip enabled
    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Const reg_addr As Integer = 0
        Dim data As Integer = 0
        If reg00_0.Checked = True Then data = data Or (2 ^ 0)
        WriteRegister(reg_addr, data)
        ' After the enable bit is written, every register is re-read so the whole form shows the
        ' chip state that follows it.
        Activate_78707()
    End Sub
#End Region

#Region "Reg05 - Serial Port Readback Address"
    'Reads all bits of register 5 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_05_read_and_update_form()
        Const reg_addr As Integer = 5
        Dim data As Long
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg05_1_to_0.SelectedIndex = Get_Bit_Slice(data, 1, 0)
    End Sub

    'Button to manually read reg 5 and update the form
    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click
        reg_05_read_and_update_form()
    End Sub

    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click
        On Error GoTo OnError
        Const reg_addr As Integer = 5
        Dim data As Integer
        ' The list index is written directly as the value of bits 1:0, so entries map to 0..3.
        data = data Or (reg05_1_to_0.SelectedIndex << 0)

        WriteRegister(reg_addr, data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

#Region "Reg07 - MUXOuts"
    'Reads all bits of register 7 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_07_read_and_update_form()
        Const reg_addr As Integer = 7
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg07_4_to_0.SelectedIndex = Get_Bit_Slice(data, 4, 0)
        reg07_9_to_5.SelectedIndex = Get_Bit_Slice(data, 9, 5)
        reg07_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg07_11.Checked = Get_Bit_Slice(data, 11, 11)
        reg07_12.Checked = Get_Bit_Slice(data, 12, 12)
        reg07_13.Checked = Get_Bit_Slice(data, 13, 13)
        reg07_16_to_14.SelectedIndex = Get_Bit_Slice(data, 16, 14)
        reg07_18_to_17.SelectedIndex = Get_Bit_Slice(data, 18, 17)
        reg07_19.Checked = Get_Bit_Slice(data, 19, 19)
        reg07_20.Checked = Get_Bit_Slice(data, 20, 20)
    End Sub

    'Button to manually read reg 7 and update the form
    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub

    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
        On Error GoTo OnError
        Const reg_addr As Integer = 7
        Dim data As Integer = 0
        ' The two 5-bit lists fill bits 4:0 and 9:5, and their indexes run 0..31.
        data = data Or (reg07_4_to_0.SelectedIndex << 0)
        data = data Or (reg07_9_to_5.SelectedIndex << 5)
        If reg07_10.Checked = True Then data = data Or (2 ^ 10)
        If reg07_11.Checked = True Then data = data Or (2 ^ 11)
        If reg07_12.Checked = True Then data = data Or (2 ^ 12)
        If reg07_13.Checked = True Then data = data Or (2 ^ 13)
        ' The 3-bit list covers bits 16:14 with indexes 0..7, and the 2-bit list covers bits 18:17
        ' with indexes 0..3.
        data = data Or (reg07_16_to_14.SelectedIndex << 14)
        data = data Or (reg07_18_to_17.SelectedIndex << 17)
        If reg07_19.Checked = True Then data = data Or (2 ^ 19)
        If reg07_20.Checked = True Then data = data Or (2 ^ 20)

        WriteRegister(reg_addr, data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

#Region "Reg08"
    'Reads all bits of register 8 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_08_read_and_update_form()
        Const reg_addr As Integer = 8
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg08_0.Checked = Get_Bit_Slice(data, 0, 0)
        reg08_1.Checked = Get_Bit_Slice(data, 1, 1)
        reg08_2.Checked = Get_Bit_Slice(data, 2, 2)
        reg08_3.Checked = Get_Bit_Slice(data, 3, 3)
        reg08_4.Checked = Get_Bit_Slice(data, 4, 4)
        reg08_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg08_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg08_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg08_8.Checked = Get_Bit_Slice(data, 8, 8)
        reg08_9.Checked = Get_Bit_Slice(data, 9, 9)
        reg08_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg08_11.Checked = Get_Bit_Slice(data, 11, 11)
        reg08_12.Checked = Get_Bit_Slice(data, 12, 12)
        reg08_13.Checked = Get_Bit_Slice(data, 13, 13)
        reg08_14.Checked = Get_Bit_Slice(data, 14, 14)
        reg08_15.Checked = Get_Bit_Slice(data, 15, 15)
        reg08_16.Checked = Get_Bit_Slice(data, 16, 16)
        reg08_17.Checked = Get_Bit_Slice(data, 17, 17)
        reg08_18.Checked = Get_Bit_Slice(data, 18, 18)
        reg08_19.Checked = Get_Bit_Slice(data, 19, 19)
        reg08_20.Checked = Get_Bit_Slice(data, 20, 20)
    End Sub

    'Button to manually read reg 8 and update the form
    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub

    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click
        Const reg_addr As Integer = 8
        Dim data As Integer

        If reg08_0.Checked = True Then data = data Or (2 ^ 0)
        If reg08_1.Checked = True Then data = data Or (2 ^ 1)
        If reg08_2.Checked = True Then data = data Or (2 ^ 2)
        If reg08_3.Checked = True Then data = data Or (2 ^ 3)
        If reg08_4.Checked = True Then data = data Or (2 ^ 4)
        If reg08_5.Checked = True Then data = data Or (2 ^ 5)
        If reg08_6.Checked = True Then data = data Or (2 ^ 6)
        If reg08_7.Checked = True Then data = data Or (2 ^ 7)
        If reg08_8.Checked = True Then data = data Or (2 ^ 8)
        If reg08_9.Checked = True Then data = data Or (2 ^ 9)
        If reg08_10.Checked = True Then data = data Or (2 ^ 10)
        If reg08_11.Checked = True Then data = data Or (2 ^ 11)
        If reg08_12.Checked = True Then data = data Or (2 ^ 12)
        If reg08_13.Checked = True Then data = data Or (2 ^ 13)
        If reg08_14.Checked = True Then data = data Or (2 ^ 14)
        If reg08_15.Checked = True Then data = data Or (2 ^ 15)
        If reg08_16.Checked = True Then data = data Or (2 ^ 16)
        If reg08_17.Checked = True Then data = data Or (2 ^ 17)
        If reg08_18.Checked = True Then data = data Or (2 ^ 18)
        If reg08_19.Checked = True Then data = data Or (2 ^ 19)
        If reg08_20.Checked = True Then data = data Or (2 ^ 20)

        WriteRegister(reg_addr, data)
    End Sub
#End Region

#Region "Reg10 - Charge Pump Control"
    'Reads all bits of register 10 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_10_read_and_update_form()
        Const reg_addr As Integer = 10
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg10_1_to_0.Text = Str(Get_Bit_Slice(data, 1, 0))
        reg10_3_to_2.Text = Str(Get_Bit_Slice(data, 3, 2))
    End Sub

    'Button to manually read reg 10 and update the form
    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click
        reg_10_read_and_update_form()
    End Sub

    ' writes reg 10
    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click
        On Error GoTo OnError

        Const reg_addr As Integer = 10
        Dim data As Integer = 0
        ' The shift converts Text to a number. A non-numeric entry jumps to OnError, and nothing
        ' is written.
        data = data Or (reg10_1_to_0.Text << 0)

        data = data Or (reg10_3_to_2.Text << 2)

        WriteRegister(reg_addr, data)
        Exit Sub
OnError:
        OnErrorEvent()
    End Sub
#End Region

#Region "Reg12 - Bandgap & Temp"
    'Reads all bits of register 12 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_12_read_and_update_form()
        Const reg_addr As Integer = 12
        Dim data As Long
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg12_2_to_0.Text = Str(Get_Bit_Slice(data, 2, 0))
        reg12_6_to_3.Text = Str(Get_Bit_Slice(data, 6, 3))
        reg12_15_to_7.Text = Str(Get_Bit_Slice(data, 15, 7))
    End Sub

    'Button to manually read reg 12 and update the form
    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click
        reg_12_read_and_update_form()
    End Sub
    ' writes reg 12
    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click
        write_to_VCO_RegisterC()
    End Sub

    'This pops up the Vco spi gui and sends the scommand to it
    'you have to go into the VcoSpi gui and write the data
    'so you have to be very careful because if you send the wrong
    'data you could fry 78702
    Private Sub cmdVcoSpiGui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVcoSpiGui.Click
        McmVcoSpiGui.Show()
        McmVcoSpiGui.BringToFront()
        'is the VcoSpi GUI open or closed?
        McmVcoSpiGui.VCOIO_DEFINE(0)
        'load into  the gui the default setting which we think should work fine
        'but you have to go to the Vco Spi gui and send this data
        'so you have to be very careful because if you send the wrong
        'data you could fry 78702

        'send the 78702 commands to write to reg 12
        McmVcoSpiGui.txtSynthReg.Text = "12"
        ' The reg12 text becomes a list index. So the 3-bit field picks combo_chipid entry 0..7,
        ' and the 4-bit field picks combo_regaddr entry 0..15.
        McmVcoSpiGui.combo_chipid.SelectedIndex = reg12_2_to_0.Text
        McmVcoSpiGui.combo_regaddr.SelectedIndex = reg12_6_to_3.Text
        McmVcoSpiGui.txtdec.Text = reg12_15_to_7.Text
    End Sub

    'write data to VCO Reg12 in the VcoSpiGui
    Public Sub write_to_VCO_RegisterC()

        Dim data As Integer = 0
        ' This packs the three fields at bits 0, 3 and 7. Values 1, 2 and 5 give 1 + 16 + 640 =
        ' 657. The boxes hold Str output such as " 5", which converts back to a number for the
        ' shift.
        data = data Or (reg12_2_to_0.Text << 0)
        data = data Or (reg12_6_to_3.Text << 3)
        data = data Or (reg12_15_to_7.Text << 7)

        WriteRegister(12, data)

    End Sub


#End Region

    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

#Region "Reg14 - ADC RBack Register"
    'Reads all bits of register 14 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_14_read_and_update_form()
        Const reg_addr As Integer = 14
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg14_2_to_0.Text = Str(Get_Bit_Slice(data, 2, 0))
    End Sub

    'Button to manually read reg 14 and update the form
    Private Sub cmd_reg_14_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_14_read.Click
        reg_14_read_and_update_form()
    End Sub
#End Region

#Region "Reg15 - AutoAdjust"
    'Reads all bits of register 15 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_15_read_and_update_form()
        Const reg_addr As Integer = 15
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg15_0.Checked = Get_Bit_Slice(data, 0, 0)
    End Sub

    'Button to manually read reg 15 and update the form
    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click
        reg_15_read_and_update_form()
    End Sub
#End Region

#Region "Reg13 - Vco Cal Control and ADC Out Reg"
    'Reads all bits of register 13 and updates the form with
    'the appropriate check mark and text for the given register bit
    Private Sub reg_13_read_and_update_form()
        Const reg_addr As Integer = 13
        Dim data As ULong
        ReadRegister(reg_addr, data)
        ' Parse fields & update settings
        reg13_3_to_0.SelectedIndex = Get_Bit_Slice(data, 3, 0)
        reg13_5_to_4.SelectedIndex = Get_Bit_Slice(data, 5, 4)
        reg13_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg13_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg13_9_to_8.SelectedIndex = Get_Bit_Slice(data, 9, 8)
        reg13_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg13_12_to_11.SelectedIndex = Get_Bit_Slice(data, 12, 11)
    End Sub

    'Button to manually read reg 13 and update the form
    Private Sub cmd_reg_13_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_read.Click
        reg_13_read_and_update_form()
    End Sub

    'Button to read modify bit
    Private Sub cmd_reg_13_write_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_write.Click
        Const reg_addr As Integer = 13
        Dim data As Integer = 0
        ' The 4-bit list fills bits 3:0 with indexes 0..15, and the 2-bit lists use indexes 0..3.
        data = data Or (reg13_3_to_0.SelectedIndex << 0)
        data = data Or (reg13_5_to_4.SelectedIndex << 4)
        If reg13_6.Checked = True Then data = data Or (2 ^ 6)
        If reg13_7.Checked = True Then data = data Or (2 ^ 7)
        data = data Or (reg13_9_to_8.SelectedIndex << 8)
        If reg13_10.Checked = True Then data = data Or (2 ^ 10)
        data = data Or (reg13_12_to_11.SelectedIndex << 11)
        WriteRegister(reg_addr, data)
    End Sub
#End Region


    Private Sub DetailedSettings78707_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated fires each time this window becomes the active one. With auto update checked,
        ' every switch back to this window re-reads all registers.
        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked = True Then
            Activate_78707()
        End If
    End Sub

    Private Sub Activate_78707()
        Dim disable_history_regs_stat As Boolean
        ' The flag is saved first and restored last, so quiet mode applies only to this refresh. A
        ' caller that already had history off keeps it off.
        disable_history_regs_stat = DISABLE_RW_REGS_HISTORY
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows = True Then DISABLE_RW_REGS_HISTORY = True 'quiet mode, no comments or prints to reg history
        ReadWriteRegister_Comment(Me.Text & " Activated - BEGIN ------")
        Read_All_Regs_and_Update_Form()
        ReadWriteRegister_Comment(Me.Text & " Activated - END --------")
        DISABLE_RW_REGS_HISTORY = disable_history_regs_stat 'set history regs to original state
    End Sub

    Private Sub DetailedSettings78707_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        'form got focus
        System.Diagnostics.Debug.WriteLine("got focus")
    End Sub

    Private Sub DetailedSettings78707_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim VScrollBar1 As New VScrollBar()

        VScrollBar1.Dock = DockStyle.Right

        ' This fills every control from the device when the window first loads.
        Read_All_Regs_and_Update_Form()
    End Sub

    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

#Region "Read_All_Regs_and_Update_Form"

    'Reads all the registers in order (1,2,3...15)
    Public Sub Read_All_Regs_and_Update_Form()

        ' The BEGIN and END comments bracket the reads in the register history, so this refresh
        ' can be picked out there.
        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")
        reg_01_read_and_update_form()
        reg_02_read_and_update_form()
        reg_03_read_and_update_form()
        reg_04_read_and_update_form()
        reg_05_read_and_update_form()
        reg_06_read_and_update_form()
        reg_07_read_and_update_form()
        reg_08_read_and_update_form()
        reg_09_read_and_update_form()
        reg_10_read_and_update_form()
        reg_11_read_and_update_form()
        reg_12_read_and_update_form()
        reg_13_read_and_update_form()
        reg_14_read_and_update_form()
        reg_15_read_and_update_form()
        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - END --------")

    End Sub

#End Region

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Screen coordinates are used instead of e.X and e.Y, because those are relative to the
        ' form, which moves while dragging. For example, cursor X 500 with Left 300 stores 200,
        ' and moving the cursor to 600 then puts Left at 400.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the same grip point under the cursor for the
            ' whole drag.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Dragging stops only on MouseUp, so the window follows the cursor until the button is
        ' released.
        drag = False
    End Sub

End Class
