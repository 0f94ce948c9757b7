' Mirrors a device's numbered registers onto form controls so each bit field can be read, edited
' and written back. Each read routine calls ReadRegister for one address and slices the returned
' word with Get_Bit_Slice. Each slice goes into a check box (one bit), a combo box index (a
' multi-bit selector) or a text box (a numeric field), and the matching read button just calls
' that routine. Each write handler starts from zero, ORs every control's value back in at its bit
' position and passes the word to WriteRegister, so bits with no control are written as zero.
' Register 4 also has helpers that convert between its hex text and a fraction of 2^24, and the
' writes for registers 0 and 9 make further device calls afterwards.
Imports BelnoDex.ErrorMessages
Imports BelnoDex.ASCII_Hex_String
Imports BelnoDex.Module_Bit_Utils
Imports BelnoDex.Module_Input_from_TextBox
Imports System.Drawing.Drawing2D
Imports BelnoDex.Mod_REGSET_BELNODEX
Imports BelnoDex.Generic_RW_Regs

Partial Public Class DetailedSettings87797
    Inherits System.Windows.Forms.Form


    '===========================================================================

    Private Sub reg_01_read_and_update_form()

        ' ReadRegister fills reg_data through its argument. Each of bits 0 to 9 then drives one
        ' check box, and a nonzero slice converts to Checked = True.
        Const add As Integer = 1
        Dim reg_data As ULong
        ReadRegister(add, reg_data, "")

        reg01_0.Checked = Get_Bit_Slice(reg_data, 0, 0)
        reg01_1.Checked = Get_Bit_Slice(reg_data, 1, 1)
        reg01_2.Checked = Get_Bit_Slice(reg_data, 2, 2)
        reg01_3.Checked = Get_Bit_Slice(reg_data, 3, 3)
        reg01_4.Checked = Get_Bit_Slice(reg_data, 4, 4)
        reg01_5.Checked = Get_Bit_Slice(reg_data, 5, 5)
        reg01_6.Checked = Get_Bit_Slice(reg_data, 6, 6)
        reg01_7.Checked = Get_Bit_Slice(reg_data, 7, 7)
        reg01_8.Checked = Get_Bit_Slice(reg_data, 8, 8)
        reg01_9.Checked = Get_Bit_Slice(reg_data, 9, 9)

    End Sub

    ''' <summary>
    ''' Refreshes only register 1's controls; other registers keep whatever they last showed.
    ''' </summary>
    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub

    Private Sub reg_09_read_and_update_form()

        ' Three 7-bit fields (6-0, 13-7, 20-14) set combo indexes, so each combo's entries must be
        ' listed in field-value order starting at 0. Bits 21 to 23 are single flags.
        Const add As Integer = 9
        Dim reg_data As ULong
        ReadRegister(add, reg_data, "")

        reg09_6_to_0.SelectedIndex = Get_Bit_Slice(reg_data, 6, 0)
        reg09_13_to_7.SelectedIndex = Get_Bit_Slice(reg_data, 13, 7)
        reg09_20_to_14.SelectedIndex = Get_Bit_Slice(reg_data, 20, 14)
        reg09_21.Checked = Get_Bit_Slice(reg_data, 21, 21)
        reg09_22.Checked = Get_Bit_Slice(reg_data, 22, 22)
        reg09_23.Checked = Get_Bit_Slice(reg_data, 23, 23)


    End Sub

    Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Turns a check box state into 1 or 0 so it can be shifted into a bit position, as the
    ''' register 6 write handler does.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer

        If bool = True Then
            Return 1
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Extracts bits lowbit to highbit of word. The mask has (highbit - lowbit + 1) low ones and is
    ''' applied after shifting the word down. Example: word &amp;HABC with highbit 7 and lowbit 4
    ''' gives mask 15, and (&amp;HABC &gt;&gt; 4) And 15 = &amp;HAB And &amp;HF = &amp;HB = 11.
    ''' </summary>
    Private Function Word_to_Subword(ByVal word As Long, ByVal highbit As Integer, ByVal lowbit As Integer) As Long

        Dim val As Long

        Dim mask As Integer = (1 << (highbit - lowbit + 1)) - 1
        val = (word >> lowbit) And mask

        Return val

    End Function

    Private Sub reg_11_read_and_update_form()

        Const add As Integer = 11
        Dim reg_data As ULong
        ReadRegister(add, reg_data, "")

        ' Selector fields are 2-0, 8-7, 14-12, 16-15, 18-17 and 21-20, and flags are bits 3-6 and
        ' 9-11. Bit 19 has no control here.
        reg11_2_to_0.SelectedIndex = Get_Bit_Slice(reg_data, 2, 0)
        reg11_3.Checked = Get_Bit_Slice(reg_data, 3, 3)
        reg11_4.Checked = Get_Bit_Slice(reg_data, 4, 4)
        reg11_5.Checked = Get_Bit_Slice(reg_data, 5, 5)
        reg11_6.Checked = Get_Bit_Slice(reg_data, 6, 6)
        reg11_8_to_7.SelectedIndex = Get_Bit_Slice(reg_data, 8, 7)
        reg11_9.Checked = Get_Bit_Slice(reg_data, 9, 9)
        reg11_10.Checked = Get_Bit_Slice(reg_data, 10, 10)
        reg11_11.Checked = Get_Bit_Slice(reg_data, 11, 11)
        reg11_14_to_12.SelectedIndex = Get_Bit_Slice(reg_data, 14, 12)
        reg11_16_to_15.SelectedIndex = Get_Bit_Slice(reg_data, 16, 15)
        reg11_18_to_17.SelectedIndex = Get_Bit_Slice(reg_data, 18, 17)
        reg11_21_to_20.SelectedIndex = Get_Bit_Slice(reg_data, 21, 20)

    End Sub

    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()
    End Sub

    Private Sub reg_06_read_and_update_form()

        Const add As Integer = 6
        Dim reg_data As ULong
        ReadRegister(add, reg_data, "")

        ' Str turns each slice into text, which implicit conversion turns back into a number for
        ' SelectedIndex. So the selected index still equals the field value, as with the other
        ' registers.
        reg06_1_to_0.SelectedIndex = Str(Get_Bit_Slice(reg_data, 1, 0))
        reg06_3_to_2.SelectedIndex = Str(Get_Bit_Slice(reg_data, 3, 2))
        reg06_6_to_4.SelectedIndex = Str(Get_Bit_Slice(reg_data, 6, 4))
        reg06_7.Checked = Get_Bit_Slice(reg_data, 7, 7)
        reg06_8.Checked = Get_Bit_Slice(reg_data, 8, 8)
        reg06_9.Checked = Get_Bit_Slice(reg_data, 9, 9)
        reg06_10.Checked = Get_Bit_Slice(reg_data, 10, 10)
        reg06_11.Checked = Get_Bit_Slice(reg_data, 11, 11)
        reg06_12.Checked = Get_Bit_Slice(reg_data, 12, 12)
        reg06_13.Checked = Get_Bit_Slice(reg_data, 13, 13)
        reg06_15_to_14.SelectedIndex = Str(Get_Bit_Slice(reg_data, 15, 14))
        reg06_17_to_16.SelectedIndex = Str(Get_Bit_Slice(reg_data, 17, 16))
        reg06_18.Checked = Get_Bit_Slice(reg_data, 18, 18)
        reg06_20_to_19.SelectedIndex = Str(Get_Bit_Slice(reg_data, 20, 19))
        reg06_21.Checked = Get_Bit_Slice(reg_data, 21, 21)
        reg06_22.Checked = Get_Bit_Slice(reg_data, 22, 22)

    End Sub

    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()
    End Sub

    Private Sub reg_04_read_and_update_form()

        Const add As Integer = 4
        ' Register 4 is a 24-bit value that is shown both as hex and as a fraction of 2^24.
        Dim reg_data As Long
        ReadRegister(add, reg_data, "")

        reg04_23_to_0.Text = Hex(reg_data)
        ' Example: &H800000 = 8388608 shows as 800000 in the hex box and as 8388608 / 16777216 =
        ' 0.5 in the fraction box.
        Dim frac_val = reg_data / 2 ^ 24
        reg04_23_to_0frac.Text = frac_val

    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        ' Text that cannot be converted raises an error, which jumps to Error_type_1 and
        ' OnErrorEvent instead of updating the fraction box.
        On Error GoTo Error_type_1

        Dim val As Double
        Dim temp_long As Integer

        ' The hex text is parsed by Convert_ASCII_To_Integer and divided by 2^24, so 400000
        ' becomes 4194304 / 16777216 = 0.25.
        temp_long = Convert_ASCII_To_Integer(reg04_23_to_0.Text)
        val = temp_long / (2 ^ 24)
        reg04_23_to_0frac.Text = val

        Exit Sub

Error_type_1:
        OnErrorEvent()

    End Sub

    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        ' Non-numeric text or an overflowing product raises an error, which is handled by
        ' OnErrorEvent and leaves the hex box unchanged.
        On Error GoTo Error_type_1

        Dim val As Integer
        Dim temp_double As Double

        temp_double = reg04_23_to_0frac.Text
        ' Assigning the Double to an Integer rounds to the nearest whole number. So 0.25 gives
        ' 4194304 and Hex shows 400000, while 0.1 gives 1677721.6, which becomes 1677722.
        val = temp_double * (2 ^ 24)
        reg04_23_to_0.Text = Hex(val)

        Exit Sub

Error_type_1:
        OnErrorEvent()
    End Sub

    Private Sub reg_03_read_and_update_form()

        Const add As Integer = 3
        Dim reg_data As Long
        ReadRegister(add, reg_data, "")

        ' The 19-bit field 18-0 is shown in decimal, which is why its write handler passes False
        ' where register 4's hex box passes True.
        reg03_18_to_0.Text = Str(Get_Bit_Slice(reg_data, 18, 0))

    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click
        reg_03_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Each checked box ORs in 2^n for its bit n, and the Double power is converted back into the
    ''' integer word. Bits 10 upward are always sent as zero.
    ''' </summary>
    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        Const add As Integer = 1
        Dim reg_data As Integer = 0

        If reg01_0.Checked = True Then reg_data = reg_data Or (2 ^ 0)
        If reg01_1.Checked = True Then reg_data = reg_data Or (2 ^ 1)
        If reg01_2.Checked = True Then reg_data = reg_data Or (2 ^ 2)
        If reg01_3.Checked = True Then reg_data = reg_data Or (2 ^ 3)
        If reg01_4.Checked = True Then reg_data = reg_data Or (2 ^ 4)
        If reg01_5.Checked = True Then reg_data = reg_data Or (2 ^ 5)
        If reg01_6.Checked = True Then reg_data = reg_data Or (2 ^ 6)
        If reg01_7.Checked = True Then reg_data = reg_data Or (2 ^ 7)
        If reg01_8.Checked = True Then reg_data = reg_data Or (2 ^ 8)
        If reg01_9.Checked = True Then reg_data = reg_data Or (2 ^ 9)

        WriteRegister(add, reg_data, "")
    End Sub

    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
        Const add As Integer = 9
        Dim reg_data As Integer = 0

        ' Shift binds tighter than Or in VB, so each combo index is moved to its field's low bit
        ' before it is merged.
        reg_data = reg_data Or reg09_6_to_0.SelectedIndex << 0
        reg_data = reg_data Or reg09_13_to_7.SelectedIndex << 7
        reg_data = reg_data Or reg09_20_to_14.SelectedIndex << 14
        If reg09_21.Checked = True Then reg_data = reg_data Or (2 ^ 21)
        If reg09_22.Checked = True Then reg_data = reg_data Or (2 ^ 22)
        If reg09_23.Checked = True Then reg_data = reg_data Or (2 ^ 23)

        WriteRegister(add, reg_data, "")

        ' An empty or non-numeric cycle count is replaced by "0.0", so the leak calls below
        ' receive numeric text and the box shows the value actually used.
        If Not IsNumeric(txtVCOcycles.Text) Or txtVCOcycles.Text = "" Then
            txtVCOcycles.Text = "0.0"
        End If
        ' When automatic adjustment is on, register 9 is read back after set_leak(0), so the form
        ' shows the device's state after those calls rather than the values just packed above.
        If (chkAutoLeakAdj.Checked = True) Then
            Mod_REGSET_BELNODEX.set_leak_auto(True, txtVCOcycles.Text)  'do this first to make sure fnreal is set
            Mod_REGSET_BELNODEX.set_leak(0)
            reg_09_read_and_update_form()
        Else
            Mod_REGSET_BELNODEX.set_leak_auto(False, txtVCOcycles.Text)
        End If
    End Sub

    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        On Error GoTo Error_type_1
        Const add As Integer = 6
        Dim reg_data As Long = 0

        ' Combo indexes are shifted straight into place and check boxes go through Bool_to_Int.
        ' Example: index 2 for 1-0, bit 7 checked and index 1 for 15-14 give 2 Or 128 Or 16384 =
        ' 16514.
        reg_data = reg_data Or reg06_1_to_0.SelectedIndex << 0
        reg_data = reg_data Or reg06_3_to_2.SelectedIndex << 2
        reg_data = reg_data Or reg06_6_to_4.SelectedIndex << 4
        reg_data = reg_data Or (Bool_to_Int(reg06_7.Checked) << 7)
        reg_data = reg_data Or (Bool_to_Int(reg06_8.Checked) << 8)
        reg_data = reg_data Or (Bool_to_Int(reg06_9.Checked) << 9)
        reg_data = reg_data Or (Bool_to_Int(reg06_10.Checked) << 10)
        reg_data = reg_data Or (Bool_to_Int(reg06_11.Checked) << 11)
        reg_data = reg_data Or (Bool_to_Int(reg06_12.Checked) << 12)
        reg_data = reg_data Or (Bool_to_Int(reg06_13.Checked) << 13)

        reg_data = reg_data Or reg06_15_to_14.SelectedIndex << 14
        reg_data = reg_data Or reg06_17_to_16.SelectedIndex << 16
        reg_data = reg_data Or (Bool_to_Int(reg06_18.Checked) << 18)
        reg_data = reg_data Or reg06_20_to_19.SelectedIndex << 19
        reg_data = reg_data Or (Bool_to_Int(reg06_21.Checked) << 21)
        reg_data = reg_data Or (Bool_to_Int(reg06_22.Checked) << 22)

        ' Any error while packing or writing goes to OnErrorEvent through Error_type_1.
        WriteRegister(add, reg_data, "")

        Exit Sub
Error_type_1:
        OnErrorEvent()

    End Sub

    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
        Const add As Integer = 4
        Dim reg_data As Integer = 0

        ' The box holds the hex text written by Hex in the read routine, so the hex flag is True
        ' and the accepted range is 0 to 2^24 - 1. The parsed value returns through reg_data.
        GetLong_from_MaskedTxtBox(reg_data, True, reg04_23_to_0, 0, 2 ^ 24 - 1, False)

        WriteRegister(add, reg_data, "")
    End Sub

    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
        Const add As Integer = 3
        Dim reg_data As Integer

        ' Register 3 is written first. Register 4 is then rewritten from its box's current text,
        ' so saving register 3 also resends register 4.
        GetLong_from_MaskedTxtBox(reg_data, False, reg03_18_to_0, 0, 2 ^ 19 - 1, False)
        WriteRegister(add, reg_data, "")

        GetLong_from_MaskedTxtBox(reg_data, True, reg04_23_to_0, 0, 2 ^ 24 - 1, False)
        WriteRegister(4, reg_data, "")

    End Sub

    ''' <summary>
    ''' Public, unlike the other handlers. It hands the whole refresh to
    ''' Read_All_Regs_and_Update_Form.
    ''' </summary>
    Public Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        Read_All_Regs_and_Update_Form()
    End Sub

    ''' <summary>
    ''' Reads the address from the in-memory table dummy_reg_table_for_testing_without_device and
    ''' returns the entry as hex text in data, with 1 as the result. No device is touched.
    ''' </summary>
    Private Function ReadRegister_tmp(ByVal address As Byte, ByRef data As String)
        data = Hex(dummy_reg_table_for_testing_without_device(address))
        ReadRegister_tmp = 1
    End Function

    ''' <summary>
    ''' Stores data in the same table at address and returns 1. A later ReadRegister_tmp for that
    ''' address returns it as hex.
    ''' </summary>
    Private Function WriteRegister_tmp(ByVal address As Byte, ByVal data As Integer)
        dummy_reg_table_for_testing_without_device(address) = data
        WriteRegister_tmp = 1
    End Function


    ''' <summary>
    ''' Has no Handles clause, so nothing in this file attaches it to a click. When called, it shows
    ''' the default instance of Frm_BelnoDex_Interface.
    ''' </summary>
    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.Frm_BelnoDex_Interface.Show()
    End Sub

    Private Sub reg_02_read_and_update_form()

        Const add As Integer = 2
        Dim reg_data As Long
        ReadRegister(add, reg_data, "")

        ' The 14-bit field 13-0 is shown in decimal, and bits above 13 are not displayed.
        reg02_13_to_0.Text = Str(Get_Bit_Slice(reg_data, 13, 0))

    End Sub

    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click
        reg_02_read_and_update_form()
    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        Const add As Integer = 2
        Dim reg_data As Integer

        ' The range starts at 1, so zero is refused for this field, whereas the other text fields
        ' accept 0.
        GetLong_from_MaskedTxtBox(reg_data, False, reg02_13_to_0, 1, 2 ^ 14 - 1, False)
        WriteRegister(add, reg_data, "")

    End Sub

    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        Const add As Integer = 11
        Dim reg_data As Integer = 0


        ' Packs the same layout the read routine unpacks. Because nothing sets bit 19, it is
        ' always written as zero.
        reg_data = reg_data Or reg11_2_to_0.SelectedIndex << 0
        If reg11_3.Checked = True Then reg_data = reg_data Or (2 ^ 3)
        If reg11_4.Checked = True Then reg_data = reg_data Or (2 ^ 4)
        If reg11_5.Checked = True Then reg_data = reg_data Or (2 ^ 5)
        If reg11_6.Checked = True Then reg_data = reg_data Or (2 ^ 6)
        reg_data = reg_data Or reg11_8_to_7.SelectedIndex << 7 '2 bits
        If reg11_9.Checked = True Then reg_data = reg_data Or (2 ^ 9)
        If reg11_10.Checked = True Then reg_data = reg_data Or (2 ^ 10)
        If reg11_11.Checked = True Then reg_data = reg_data Or (2 ^ 11)
        reg_data = reg_data Or reg11_14_to_12.SelectedIndex << 12 '3 bit
        reg_data = reg_data Or reg11_16_to_15.SelectedIndex << 15 '2 bit
        reg_data = reg_data Or reg11_18_to_17.SelectedIndex << 17 '2 bit
        reg_data = reg_data Or reg11_21_to_20.SelectedIndex << 20 '2 bit

        WriteRegister(add, reg_data, "")
    End Sub

    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Const add As Integer = 0
        Dim reg_data As Integer = 0

        ' The single check box maps to bit 5, not bit 0, and every other bit of register 0 is
        ' written as zero.
        If reg00_0.Checked = True Then reg_data = reg_data Or (2 ^ 5)

        WriteRegister(add, reg_data, "")
        ' Runs only after the register 0 write has been issued.
        Activate_87797()
    End Sub


    Private Sub reg_05_read_and_update_form()

        Const add As Integer = 5
        Dim reg_data As Long
        ReadRegister(add, reg_data, "")

        ' Three decimal fields of 3, 4 and 9 bits. Bits 16 upward are not shown.
        reg05_2_to_0.Text = Str(Get_Bit_Slice(reg_data, 2, 0))
        reg05_6_to_3.Text = Str(Get_Bit_Slice(reg_data, 6, 3))
        reg05_15_to_7.Text = Str(Get_Bit_Slice(reg_data, 15, 7))

    End Sub

    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click
        reg_05_read_and_update_form()
    End Sub

    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click
        Const add As Integer = 5
        Dim reg_data As Integer = 0
        Dim bit2_0 As Long
        Dim bit6_3 As Long
        Dim bit15_7 As Long

        ' Each field is read with a range matching its width: 0-7, 0-15 and 0-511.
        GetLong_from_MaskedTxtBox(bit2_0, False, reg05_2_to_0, 0, 2 ^ 3 - 1, False)
        GetLong_from_MaskedTxtBox(bit6_3, False, reg05_6_to_3, 0, 2 ^ 4 - 1, False)
        GetLong_from_MaskedTxtBox(bit15_7, False, reg05_15_to_7, 0, 2 ^ 9 - 1, False)

        ' Example: 5, 2 and 1 give 5 Or (2 << 3) Or (1 << 7) = 5 + 16 + 128 = 149.
        reg_data = reg_data Or (bit2_0 << 0)
        reg_data = reg_data Or (bit6_3 << 3)
        reg_data = reg_data Or (bit15_7 << 7)
        WriteRegister(add, reg_data, "")


    End Sub

    Private Sub reg_07_read_and_update_form()

        Const add As Integer = 7
        Dim reg_data As ULong
        ReadRegister(add, reg_data, "")

        ' Selectors are 2-0 (3 bits), 9-7 (3 bits) and 11-10 (2 bits). Flags are bits 3-6, 12 and
        ' 13.
        reg07_2_to_0.SelectedIndex = Get_Bit_Slice(reg_data, 2, 0)
        reg07_3.Checked = Get_Bit_Slice(reg_data, 3, 3)
        reg07_4.Checked = Get_Bit_Slice(reg_data, 4, 4)
        reg07_5.Checked = Get_Bit_Slice(reg_data, 5, 5)
        reg07_6.Checked = Get_Bit_Slice(reg_data, 6, 6)
        reg07_9_to_7.SelectedIndex = Get_Bit_Slice(reg_data, 9, 7)
        reg07_11_to_10.SelectedIndex = Get_Bit_Slice(reg_data, 11, 10)
        reg07_12.Checked = Get_Bit_Slice(reg_data, 12, 12)
        reg07_13.Checked = Get_Bit_Slice(reg_data, 13, 13)

    End Sub

    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub

    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
        On Error GoTo Error_type_1

        Const add As Integer = 7
        Dim reg_data As Integer = 0
        ' Mirrors the read layout. An error from an index or the write is routed to OnErrorEvent
        ' through Error_type_1.
        reg_data = reg_data Or reg07_2_to_0.SelectedIndex << 0
        If reg07_3.Checked = True Then reg_data = reg_data Or (2 ^ 3)
        If reg07_4.Checked = True Then reg_data = reg_data Or (2 ^ 4)
        If reg07_5.Checked = True Then reg_data = reg_data Or (2 ^ 5)
        If reg07_6.Checked = True Then reg_data = reg_data Or (2 ^ 6)
        reg_data = reg_data Or reg07_9_to_7.SelectedIndex << 7 '3 bits
        reg_data = reg_data Or reg07_11_to_10.SelectedIndex << 10 '2 bits
        If reg07_12.Checked = True Then reg_data = reg_data Or (2 ^ 12)
        If reg07_13.Checked = True Then reg_data = reg_data Or (2 ^ 13)
        WriteRegister(add, reg_data, "")

        Exit Sub
Error_type_1:
        OnErrorEvent()

    End Sub

    Private Sub reg_08_read_and_update_form()

        Const add As Integer = 8
        Dim reg_data As ULong
        ReadRegister(add, reg_data, "")

        ' Bits 0-11 and 18-21 are single flags, and 14-12 and 17-15 are 3-bit selectors whose
        ' values become combo indexes. Bits 22 upward are not shown.
        reg08_0.Checked = Get_Bit_Slice(reg_data, 0, 0)
        reg08_1.Checked = Get_Bit_Slice(reg_data, 1, 1)
        reg08_2.Checked = Get_Bit_Slice(reg_data, 2, 2)
        reg08_3.Checked = Get_Bit_Slice(reg_data, 3, 3)
        reg08_4.Checked = Get_Bit_Slice(reg_data, 4, 4)
        reg08_5.Checked = Get_Bit_Slice(reg_data, 5, 5)
        reg08_6.Checked = Get_Bit_Slice(reg_data, 6, 6)
        reg08_7.Checked = Get_Bit_Slice(reg_data, 7, 7)
        reg08_8.Checked = Get_Bit_Slice(reg_data, 8, 8)
        reg08_9.Checked = Get_Bit_Slice(reg_data, 9, 9)
        reg08_10.Checked = Get_Bit_Slice(reg_data, 10, 10)
        reg08_11.Checked = Get_Bit_Slice(reg_data, 11, 11)
        reg08_14_to_12.SelectedIndex = Get_Bit_Slice(reg_data, 14, 12)
        reg08_17_to_15.SelectedIndex = Get_Bit_Slice(reg_data, 17, 15)
        reg08_18.Checked = Get_Bit_Slice(reg_data, 18, 18)
        reg08_19.Checked = Get_Bit_Slice(reg_data, 19, 19)
        reg08_20.Checked = Get_Bit_Slice(reg_data, 20, 20)
        reg08_21.Checked = Get_Bit_Slice(reg_data, 21, 21)

    End Sub

    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub


End Class
