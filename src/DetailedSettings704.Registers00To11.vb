' Mirrors a set of device registers, addresses 0 to 11, onto the form's checkboxes, combo boxes
' and text boxes, and writes them back. Each register's read_and_update_form routine calls
' ReadRegister with the register's address and splits the returned word into fields with
' Get_Bit_Slice, giving the high bit first and then the low bit. Each write handler starts from
' zero, shifts every control's value to its field position, ORs the parts into one word and passes
' it to WriteRegister. The read buttons only call the matching routine, so the same refresh code
' runs from a button or from anywhere else. Register 4 also converts between its hex text and a
' fraction of 2^24, and the register 9 write goes on to update leak settings in
' Mod_REGSET_BELNODEX.
Partial Public Class DetailedSettings704
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bits 0 to 9 each map to one checkbox, and cmd_reg_01_write_Click rebuilds the same ten bits.
    ''' </summary>
    Private Sub reg_01_read_and_update_form()

        Dim address As Integer
        Dim data As ULong

        address = &H1
        ReadRegister(address, data, "")

        ' Each one-bit slice is 0 or 1, and assigning it to Checked converts it to a Boolean, so 1
        ' ticks the box and 0 clears it.
        reg01_0.Checked = Get_Bit_Slice(data, 0, 0)
        reg01_1.Checked = Get_Bit_Slice(data, 1, 1)
        reg01_2.Checked = Get_Bit_Slice(data, 2, 2)
        reg01_3.Checked = Get_Bit_Slice(data, 3, 3)
        reg01_4.Checked = Get_Bit_Slice(data, 4, 4)
        reg01_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg01_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg01_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg01_8.Checked = Get_Bit_Slice(data, 8, 8)
        reg01_9.Checked = Get_Bit_Slice(data, 9, 9)

    End Sub

    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click

        reg_01_read_and_update_form()

    End Sub

    ''' <summary>
    ''' Splits register 9 into three 7-bit fields for the combo boxes and three single-bit flags at
    ''' bits 21 to 23.
    ''' </summary>
    Private Sub reg_09_read_and_update_form()

        Dim address As Integer
        Dim data As ULong

        address = &H9
        ReadRegister(address, data, "")

        ' The field value is used directly as the list position, and the write handler shifts
        ' SelectedIndex back out. The item at position n must therefore stand for code n, and a
        ' 7-bit field can reach 127.
        reg09_6_to_0.SelectedIndex = Get_Bit_Slice(data, 6, 0)
        reg09_13_to_7.SelectedIndex = Get_Bit_Slice(data, 13, 7)
        reg09_20_to_14.SelectedIndex = Get_Bit_Slice(data, 20, 14)
        reg09_21.Checked = Get_Bit_Slice(data, 21, 21)
        reg09_22.Checked = Get_Bit_Slice(data, 22, 22)
        reg09_23.Checked = Get_Bit_Slice(data, 23, 23)

    End Sub

    Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click

        reg_09_read_and_update_form()

    End Sub

    ''' <summary>
    ''' VB's True converts to -1, and shifting that would set every higher bit as well. Converting
    ''' to exactly 1 first means a shift sets only the one bit intended.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer

        If (bool = True) Then
            Bool_to_Int = 1
        Else
            Bool_to_Int = 0
        End If

    End Function

    ''' <summary>
    ''' For word = &amp;H7A5 (1957), highbit 10 and lowbit 5: 1957 &gt;&gt; 5 = 61, then 61 And 63 =
    ''' 61.
    ''' </summary>
    Private Function Word_to_Subword(ByVal word As Long, ByVal highbit As Integer, ByVal lowbit As Integer) As Long

        Dim mask As Integer
        'for highbit = 10, lowbit = 5, then mask = (2^(10-5+1))-1 = 63 = &H3F
        mask = (1 << (highbit - lowbit + 1)) - 1
        ' The shift must come first so that the field's lowest bit lands at bit 0 before the mask
        ' cuts off everything above the field's width.
        Word_to_Subword = (word >> lowbit) And mask

    End Function

    ''' <summary>
    ''' Bit 19 has no control here or in cmd_reg_11_write_Click, so a write from this form always
    ''' sends it as 0.
    ''' </summary>
    Private Sub reg_11_read_and_update_form()

        Dim address As Integer
        Dim data As ULong

        address = &HB
        ReadRegister(address, data, "")

        reg11_2_to_0.SelectedIndex = Get_Bit_Slice(data, 2, 0)
        reg11_3.Checked = Get_Bit_Slice(data, 3, 3)
        reg11_4.Checked = Get_Bit_Slice(data, 4, 4)
        reg11_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg11_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg11_8_to_7.SelectedIndex = Get_Bit_Slice(data, 8, 7)
        reg11_9.Checked = Get_Bit_Slice(data, 9, 9)
        reg11_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg11_11.Checked = Get_Bit_Slice(data, 11, 11)
        reg11_14_to_12.SelectedIndex = Get_Bit_Slice(data, 14, 12)
        reg11_16_to_15.SelectedIndex = Get_Bit_Slice(data, 16, 15)
        reg11_18_to_17.SelectedIndex = Get_Bit_Slice(data, 18, 17)
        reg11_21_to_20.SelectedIndex = Get_Bit_Slice(data, 21, 20)
    End Sub

    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click

        reg_11_read_and_update_form()

    End Sub


    ''' <summary>
    ''' Register 6 covers bits 0 to 22 with five combo fields and nine checkboxes. Each combo's
    ''' index is taken as the raw field value, both here and on write.
    ''' </summary>
    Private Sub reg_06_read_and_update_form()

        Dim address As Integer
        Dim data As ULong

        address = &H6
        ReadRegister(address, data, "")

        reg06_1_to_0.SelectedIndex = Str(Get_Bit_Slice(data, 1, 0))
        reg06_3_to_2.SelectedIndex = Str(Get_Bit_Slice(data, 3, 2))
        reg06_6_to_4.SelectedIndex = Str(Get_Bit_Slice(data, 6, 4))
        reg06_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg06_8.Checked = Get_Bit_Slice(data, 8, 8)
        reg06_9.Checked = Get_Bit_Slice(data, 9, 9)
        reg06_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg06_11.Checked = Get_Bit_Slice(data, 11, 11)
        reg06_12.Checked = Get_Bit_Slice(data, 12, 12)
        reg06_13.Checked = Get_Bit_Slice(data, 13, 13)
        reg06_15_to_14.SelectedIndex = Str(Get_Bit_Slice(data, 15, 14))
        reg06_17_to_16.SelectedIndex = Str(Get_Bit_Slice(data, 17, 16))
        reg06_18.Checked = Get_Bit_Slice(data, 18, 18)
        reg06_20_to_19.SelectedIndex = Str(Get_Bit_Slice(data, 20, 19))
        reg06_21.Checked = Get_Bit_Slice(data, 21, 21)
        reg06_22.Checked = Get_Bit_Slice(data, 22, 22)

    End Sub

    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click

        reg_06_read_and_update_form()

    End Sub


    ''' <summary>
    ''' Shows register 4 both as hex text and as a fraction. For example, &amp;H800000 is 8388608 /
    ''' 16777216 = 0.5.
    ''' </summary>
    Private Sub reg_04_read_and_update_form()

        Dim data As Long

        ReadRegister(4, data, "")

        reg04_23_to_0.Text = Hex(data)
        ' Dividing by 2^24 treats the register as a 24-bit fraction, so any value below 2^24 shows
        ' between 0 and just under 1.
        reg04_23_to_0frac.Text = data / 2 ^ 24

    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click

        reg_04_read_and_update_form()

    End Sub

    ''' <summary>
    ''' Rebuilds the fraction box from whatever hex text the user typed, without touching the
    ''' device.
    ''' </summary>
    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click

        ' Any runtime error, such as text that cannot be converted, jumps to check_for_errors and
        ' calls OnErrorEvent. Exit Sub keeps the normal path from falling into that handler.
        On Error GoTo check_for_errors
        Dim reg04_frac As Double
        reg04_frac = Convert_ASCII_To_Integer(reg04_23_to_0.Text) / 2 ^ 24
        reg04_23_to_0frac.Text = reg04_frac
        Exit Sub
check_for_errors:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Works the other way round: a fraction of 0.25 gives 0.25 * 16777216 = 4194304, shown as
    ''' 400000. Assigning the product to an Integer rounds it to a whole number.
    ''' </summary>
    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click

        On Error GoTo check_for_errors
        Dim reg04_hex As Integer
        reg04_hex = CDbl(reg04_23_to_0frac.Text) * (2 ^ 24)
        reg04_23_to_0.Text = Hex(reg04_hex)
        Exit Sub
check_for_errors:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Register 3 holds one 19-bit value, bits 18 to 0, shown as decimal text.
    ''' </summary>
    Private Sub reg_03_read_and_update_form()

        Dim data As Long

        ReadRegister(3, data, "")

        reg03_18_to_0.Text = Str(Get_Bit_Slice(data, 18, 0))

    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click

        reg_03_read_and_update_form()

    End Sub

    ''' <summary>
    ''' Ticking boxes 0, 3 and 9, for example, gives 1 + 8 + 512 = 521, which is &amp;H209.
    ''' </summary>
    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click

        Dim data As Integer

        ' Starting from 0 means that every unticked box, and every bit above 9, is written as 0.
        ' The whole register is replaced, not merged with its old value.
        data = 0
        If (reg01_0.Checked) Then data = data Or &H1
        If (reg01_1.Checked) Then data = data Or &H2
        If (reg01_2.Checked) Then data = data Or &H4
        If (reg01_3.Checked) Then data = data Or &H8
        If (reg01_4.Checked) Then data = data Or &H10
        If (reg01_5.Checked) Then data = data Or &H20
        If (reg01_6.Checked) Then data = data Or &H40
        If (reg01_7.Checked) Then data = data Or &H80
        If (reg01_8.Checked) Then data = data Or &H100
        If (reg01_9.Checked) Then data = data Or &H200

        WriteRegister(1, data, "")

    End Sub

    ''' <summary>
    ''' With selections 5, 3 and 1 and only bit 21 ticked, the word is 5 + 384 + 16384 + 2097152 =
    ''' 2113925, which is &amp;H204185.
    ''' </summary>
    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click

        Dim data As Integer

        data = 0

        data = data Or (reg09_6_to_0.SelectedIndex << 0)
        data = data Or (reg09_13_to_7.SelectedIndex << 7)
        data = data Or (reg09_20_to_14.SelectedIndex << 14)
        If (reg09_21.Checked) Then data = data Or (1 << 21)
        If (reg09_22.Checked) Then data = data Or (1 << 22)
        If (reg09_23.Checked) Then data = data Or (1 << 23)

        ' The register is written before the leak settings are applied, so set_leak_auto and
        ' set_leak act after the new register 9 value is in place.
        WriteRegister(9, data, "")

        'Allow VCO cycles to be manually adjusted
        If (IsNumeric(txtVCOcycles.Text) = False) Or txtVCOcycles.Text = "" Then
            txtVCOcycles.Text = "0.0"
        End If

        ' With automatic leak adjustment ticked, the leak is set to automatic using the VCO cycles
        ' text and then set_leak(0) is called. Register 9 is then read back so the form shows its
        ' value after those calls.
        If (chkAutoLeakAdj.Checked = True) Then
            Mod_REGSET_BELNODEX.set_leak_auto(True, txtVCOcycles.Text)
            Mod_REGSET_BELNODEX.set_leak(0)
            reg_09_read_and_update_form()
        Else
            Mod_REGSET_BELNODEX.set_leak_auto(False, txtVCOcycles.Text)
        End If

    End Sub

    ''' <summary>
    ''' Builds register 6 the same way as the other writes, but runs inside an error handler, so a
    ''' failure anywhere while assembling or writing the word goes to OnErrorEvent.
    ''' </summary>
    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        On Error GoTo check_for_errors

        Dim data As Long

        data = 0

        data = data Or (reg06_1_to_0.SelectedIndex << 0)
        data = data Or (reg06_3_to_2.SelectedIndex << 2)
        data = data Or (reg06_6_to_4.SelectedIndex << 4)
        ' Bool_to_Int turns each checkbox into 0 or 1 before the shift. A checked box is therefore
        ' exactly one bit at its position.
        data = data Or (Bool_to_Int(reg06_7.Checked) << 7)
        data = data Or (Bool_to_Int(reg06_8.Checked) << 8)
        data = data Or (Bool_to_Int(reg06_9.Checked) << 9)
        data = data Or (Bool_to_Int(reg06_10.Checked) << 10)
        data = data Or (Bool_to_Int(reg06_11.Checked) << 11)
        data = data Or (Bool_to_Int(reg06_12.Checked) << 12)
        data = data Or (Bool_to_Int(reg06_13.Checked) << 13)
        data = data Or (reg06_15_to_14.SelectedIndex << 14)
        data = data Or (reg06_17_to_16.SelectedIndex << 16)
        data = data Or (Bool_to_Int(reg06_18.Checked) << 18)
        data = data Or (reg06_20_to_19.SelectedIndex << 19)
        data = data Or (Bool_to_Int(reg06_21.Checked) << 21)
        data = data Or (Bool_to_Int(reg06_22.Checked) << 22)

        WriteRegister(6, data, "")

        Exit Sub
check_for_errors:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' The hex text in reg04_23_to_0 is read into data with bounds 0 and 16777215, which is 2^24 -
    ''' 1, the same 24-bit width that the fraction conversion scales by.
    ''' </summary>
    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click

        Dim data As Integer

        data = 0
        GetLong_from_MaskedTxtBox(data, True, reg04_23_to_0, 0, (16777215), False)
        WriteRegister(4, data, "")

    End Sub

    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click

        Dim output_data As Integer

        ' The bounds 0 to 2^19 - 1 (524287) match the 19-bit field that
        ' reg_03_read_and_update_form displays.
        GetLong_from_MaskedTxtBox(output_data, False, reg03_18_to_0, 0, (2 ^ 19 - 1), False)
        WriteRegister(3, output_data, "") 'ONLY valid for Reg 3

    End Sub
    Public Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click


        Read_All_Regs_and_Update_Form()

    End Sub
    ''' <summary>
    ''' Stands in for a register read by returning the entry for that address from
    ''' dummy_reg_table_for_testing_without_device as hex text, and always returns 1.
    ''' </summary>
    Private Function ReadRegister_tmp(ByVal address As Byte, ByRef data As String)
        data = Hex(dummy_reg_table_for_testing_without_device(CInt(address)))
        ReadRegister_tmp = 1

    End Function
    ''' <summary>
    ''' Stores the value in the same dummy table at that address and always returns 1, so a later
    ''' ReadRegister_tmp of that address returns it.
    ''' </summary>
    Private Function WriteRegister_tmp(ByVal address As Byte, ByVal data As Integer)
        dummy_reg_table_for_testing_without_device(CInt(address)) = data
        WriteRegister_tmp = 1

    End Function

    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Frm_BelnoDex_Interface.Show()

    End Sub

    ''' <summary>
    ''' Register 2 holds one 14-bit value, bits 13 to 0, shown as decimal text.
    ''' </summary>
    Private Sub reg_02_read_and_update_form()

        Dim data As Long

        ReadRegister(2, data, "")

        reg02_13_to_0.Text = Str(Get_Bit_Slice(data, 13, 0))

    End Sub

    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click

        reg_02_read_and_update_form()

    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click

        Dim output_data As Integer
        ' The accepted range starts at 1, not 0, and its top, 16383, is 2^14 - 1, the largest
        ' value the 14-bit field can hold.
        GetLong_from_MaskedTxtBox(output_data, False, reg02_13_to_0, 1, (16383), False)
        WriteRegister(2, output_data, "") 'ONLY valid for Reg 2

    End Sub

    ''' <summary>
    ''' Puts each combo index or checkbox at the same bit position that reg_11_read_and_update_form
    ''' reads it from. The 2-bit combo at bit 20 fills bits 20 and 21.
    ''' </summary>
    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click

        Dim data As Integer

        data = 0

        data = data Or (reg11_2_to_0.SelectedIndex << 0)
        If (reg11_3.Checked) Then data = data Or &H8
        If (reg11_4.Checked) Then data = data Or &H10
        If (reg11_5.Checked) Then data = data Or &H20
        If (reg11_6.Checked) Then data = data Or &H40
        data = data Or (reg11_8_to_7.SelectedIndex << 7)
        If (reg11_9.Checked) Then data = data Or &H200
        If (reg11_10.Checked) Then data = data Or &H400
        If (reg11_11.Checked) Then data = data Or &H800
        data = data Or (reg11_14_to_12.SelectedIndex << 12)
        data = data Or (reg11_16_to_15.SelectedIndex << 15)
        data = data Or (reg11_18_to_17.SelectedIndex << 17)
        data = data Or (reg11_21_to_20.SelectedIndex << 20)

        WriteRegister(11, data, "")

    End Sub

    ''' <summary>
    ''' Only bit 5 (&amp;H20) is set from the form, and all other bits of register 0 go out as 0.
    ''' </summary>
    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click

        Dim data As Integer

        data = 0
        If (reg00_0.Checked) Then data = data Or &H20
        WriteRegister(0, data, "")
        ' Activate_87797 is called only after the register 0 write has been issued.
        Activate_87797()
    End Sub

    ''' <summary>
    ''' Register 5 is shown as three decimal fields: bits 2 to 0, 6 to 3 and 15 to 7.
    ''' </summary>
    Private Sub reg_05_read_and_update_form()

        Dim data As Long

        ReadRegister(5, data, "")

        reg05_2_to_0.Text = Str(Get_Bit_Slice(data, 2, 0))
        reg05_6_to_3.Text = Str(Get_Bit_Slice(data, 6, 3))
        reg05_15_to_7.Text = Str(Get_Bit_Slice(data, 15, 7))

    End Sub

    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click

        reg_05_read_and_update_form()

    End Sub

    ''' <summary>
    ''' Each field is range-checked to its width (3, 4 and 9 bits) before shifting. For example, 5,
    ''' 10 and 100 give 5 + 80 + 12800 = 12885.
    ''' </summary>
    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click

        Dim data As Integer
        Dim temp1 As Long
        Dim temp2 As Long
        Dim temp3 As Long

        data = 0
        Call GetLong_from_MaskedTxtBox(temp1, False, reg05_2_to_0, 0, (2 ^ 3 - 1), False)
        Call GetLong_from_MaskedTxtBox(temp2, False, reg05_6_to_3, 0, (2 ^ 4 - 1), False)
        Call GetLong_from_MaskedTxtBox(temp3, False, reg05_15_to_7, 0, (2 ^ 9 - 1), False)

        data = data Or (temp1 << 0)
        data = data Or (temp2 << 3)
        data = data Or (temp3 << 7)

        WriteRegister(5, data, "")

    End Sub


    ''' <summary>
    ''' Register 7 uses combo boxes for bits 2 to 0, 9 to 7 and 11 to 10, and checkboxes for bits 3
    ''' to 6, 12 and 13.
    ''' </summary>
    Private Sub reg_07_read_and_update_form()

        Dim address As Integer
        Dim data As ULong

        address = &H7
        ReadRegister(address, data, "")

        reg07_2_to_0.SelectedIndex = Get_Bit_Slice(data, 2, 0)
        reg07_3.Checked = Get_Bit_Slice(data, 3, 3)
        reg07_4.Checked = Get_Bit_Slice(data, 4, 4)
        reg07_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg07_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg07_9_to_7.SelectedIndex = Get_Bit_Slice(data, 9, 7)
        reg07_11_to_10.SelectedIndex = Get_Bit_Slice(data, 11, 10)
        reg07_12.Checked = Get_Bit_Slice(data, 12, 12)
        reg07_13.Checked = Get_Bit_Slice(data, 13, 13)

    End Sub

    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click

        reg_07_read_and_update_form()

    End Sub

    ''' <summary>
    ''' Each IIf gives either the bit's mask or 0, so a checked box adds exactly its own bit. The
    ''' combo indexes are shifted to bits 0, 7 and 10.
    ''' </summary>
    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click

        On Error GoTo check_for_errors
        Dim data As Integer

        data = 0

        data = data Or (reg07_2_to_0.SelectedIndex << 0)
        data = data Or IIf(reg07_3.Checked, &H8, 0)
        data = data Or IIf(reg07_4.Checked, &H10, 0)
        data = data Or IIf(reg07_5.Checked, &H20, 0)
        data = data Or IIf(reg07_6.Checked, &H40, 0)
        data = data Or (reg07_9_to_7.SelectedIndex << 7)
        data = data Or (reg07_11_to_10.SelectedIndex << 10)
        data = data Or IIf((reg07_12.Checked), &H1000, 0)
        data = data Or IIf((reg07_13.Checked), &H2000, 0)

        WriteRegister(7, data, "")
        Exit Sub
check_for_errors:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Register 8 spreads over bits 0 to 21: fourteen single-bit checkboxes and two 3-bit combo
    ''' fields at bits 12 to 14 and 15 to 17.
    ''' </summary>
    Private Sub reg_08_read_and_update_form()

        Dim address As Integer
        Dim data As ULong

        address = &H8
        ReadRegister(address, data, "")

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
        reg08_14_to_12.SelectedIndex = Get_Bit_Slice(data, 14, 12)
        reg08_17_to_15.SelectedIndex = Get_Bit_Slice(data, 17, 15)
        reg08_18.Checked = Get_Bit_Slice(data, 18, 18)
        reg08_19.Checked = Get_Bit_Slice(data, 19, 19)
        reg08_20.Checked = Get_Bit_Slice(data, 20, 20)
        reg08_21.Checked = Get_Bit_Slice(data, 21, 21)

    End Sub

    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click

        reg_08_read_and_update_form()

    End Sub
End Class
