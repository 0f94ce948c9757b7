' Mirrors a set of numbered device registers in the form's controls and writes them back. For each
' register, a read routine fetches the word with ReadRegister and spreads its bit fields over
' check boxes (single bits), list boxes (SelectedIndex holds a multi-bit field) and text boxes.
' The matching write handler rebuilds the word by shifting each control's value to its field
' offset, OR-ing the pieces together and passing the result to WriteRegister.
' Read_All_Regs_and_Update_Form runs every read routine in register order between two history
' markers. Writing register 0 runs Activate_97318, which does that full refresh with the shared
' DISABLE_RW_REGS_HISTORY flag possibly forced on and afterwards put back.
Partial Public Class DetailSettings97318
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Register 1 holds ten one-bit flags at bits 0 to 9, one check box each; bits 10 and up are
    ''' not shown.
    ''' </summary>
    Private Sub reg_01_read_and_update_form()
        Dim data As ULong
        ReadRegister(1, data, "")
        ' Each call passes the field's high and low bit numbers, equal here for a single bit; a
        ' nonzero slice converts to Checked = True.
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
    Private Sub cmd_reg_01_read_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Bits 0-6, 7-13 and 14-20 are three 7-bit fields shown as list positions, and bits 21-23 are
    ''' flags.
    ''' </summary>
    Private Sub reg_09_read_and_update_form()
        Dim data As ULong
        ReadRegister(9, data, "")
        ' A field value past the list's last entry makes the SelectedIndex assignment throw, so
        ' each list needs an entry for every value its field can hold.
        reg09_6_to_0.SelectedIndex = Get_Bit_Slice(data, 6, 0)
        reg09_13_to_7.SelectedIndex = Get_Bit_Slice(data, 13, 7)
        reg09_20_to_14.SelectedIndex = Get_Bit_Slice(data, 20, 14)
        reg09_21.Checked = Get_Bit_Slice(data, 21, 21)
        reg09_22.Checked = Get_Bit_Slice(data, 22, 22)
        reg09_23.Checked = Get_Bit_Slice(data, 23, 23)
    End Sub
    Private Sub cmd_reg_09_read_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Converting True directly to an Integer in VB gives -1, which, once shifted, would set every
    ''' bit from the field upward; this returns 1 so a shifted flag sets only its own bit.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        If bool = True Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Example: word &amp;H1234, highbit 7, lowbit 4 gives a mask of (1 &lt;&lt; 4) - 1 = 15;
    ''' &amp;H1234 &gt;&gt; 4 = &amp;H123, and &amp;H123 And 15 = 3.
    ''' </summary>
    Private Function Word_to_Subword(ByVal word As Long, ByVal highbit As Integer, ByVal lowbit As Integer) As Long
        Dim number_of_bits As Integer
        ' number_of_bits holds a mask of ones as wide as the field, not a count; the field width
        ' must be 1 to 31, because an Integer shift count is taken modulo 32.
        number_of_bits = (1 << (highbit - lowbit + 1)) - 1
        Return (word >> lowbit) And number_of_bits
    End Function

    ''' <summary>
    ''' Bit 19 and bits 22 and up have no control on this form, so the read ignores them.
    ''' </summary>
    Private Sub reg_11_read_and_update_form()
        Dim data As ULong
        ReadRegister(11, data, "")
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
    Private Sub cmd_reg_11_read_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 6 mixes list fields (bits 1-0, 3-2, 6-4, 15-14, 17-16, 20-19) with single-bit flags
    ''' at 7-13, 18, 21 and 22.
    ''' </summary>
    Private Sub reg_06_read_and_update_form()
        Dim data As ULong
        ReadRegister(6, data, "")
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
    Private Sub cmd_reg_06_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()
    End Sub

    ''' <summary>
    ''' The 24-bit value is shown both as hex text and as a fraction of 2^24.
    ''' </summary>
    Private Sub reg_04_read_and_update_form()
        Dim data As Long
        ReadRegister(4, data, "")
        reg04_23_to_0.Text = Hex(data)
        ' Example: &H800000 = 8388608, and 8388608 / 16777216 = 0.5.
        reg04_23_to_0frac.Text = data / 2 ^ 24
    End Sub
    Private Sub cmd_reg_04_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    ''' <summary>
    ''' A failure while parsing the text or dividing jumps to OnErrorEvent, and the fraction box
    ''' keeps its old text.
    ''' </summary>
    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_04_hextofrac.Click
        On Error GoTo ExitWithErr
        Dim pin As Long
        pin = Convert_ASCII_To_Integer(reg04_23_to_0.Text)
        reg04_23_to_0frac.Text = pin / (2 ^ 24)
        Exit Sub
ExitWithErr:
        OnErrorEvent()
    End Sub
    ''' <summary>
    ''' Converts the fraction box back to hex. Example: 0.25 * 16777216 = 4194304, shown as
    ''' "400000".
    ''' </summary>
    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_04_fractohex.Click
        On Error GoTo ExitWithErr
        Dim pin As Integer
        ' Non-numeric text fails the implicit conversion. A product too big for an Integer
        ' overflows. Either way control goes to the handler. Otherwise the result is rounded to a
        ' whole number.
        pin = reg04_23_to_0frac.Text * (2 ^ 24)
        reg04_23_to_0.Text = Hex(pin)
        Exit Sub
ExitWithErr:
        OnErrorEvent()
    End Sub

    ''' <summary>
    ''' Bits 18-0 are shown as one decimal number.
    ''' </summary>
    Private Sub reg_03_read_and_update_form()
        Dim data As Long
        ReadRegister(3, data, "")
        reg03_18_to_0.Text = Str(Get_Bit_Slice(data, 18, 0))
    End Sub
    Private Sub cmd_reg_03_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_03_read.Click
        reg_03_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Every bit starts at 0 and each checked box ORs in its power of two; for example, only bits 0
    ''' and 9 checked gives 1 Or 512 = 513.
    ''' </summary>
    Private Sub cmd_reg_01_write_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        Dim data As Integer
        data = 0
        If reg01_0.Checked = True Then data = data Or 1 '(1 << 0)
        If reg01_1.Checked = True Then data = data Or 2 '(1 << 1)
        If reg01_2.Checked = True Then data = data Or 4 '(1 << 2)
        If reg01_3.Checked = True Then data = data Or 8 '(1 << 3)
        If reg01_4.Checked = True Then data = data Or 16 '(1 << 4)
        If reg01_5.Checked = True Then data = data Or 32 '(1 << 5)
        If reg01_6.Checked = True Then data = data Or 64 '(1 << 6)
        If reg01_7.Checked = True Then data = data Or 128 '(1 << 7)
        If reg01_8.Checked = True Then data = data Or 256 '(1 << 8)
        If reg01_9.Checked = True Then data = data Or 512 '(1 << 9)
        WriteRegister(1, data, "")
    End Sub

    ''' <summary>
    ''' Packs the three list positions at offsets 0, 7 and 14 and the flags at 21-23. Example:
    ''' positions 3, 5 and 1 with bit 21 checked give 3 + 640 + 16384 + 2097152 = 2114179.
    ''' </summary>
    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
        Dim data As Integer
        data = 0
        ' Each list needs a selection; an index of -1 shifted left would set every bit from its
        ' offset upward.
        data = data Or reg09_6_to_0.SelectedIndex << 0
        data = data Or reg09_13_to_7.SelectedIndex << 7
        data = data Or reg09_20_to_14.SelectedIndex << 14
        If reg09_21.Checked = True Then data = data Or (1 << 21)
        If reg09_22.Checked = True Then data = data Or (1 << 22)
        If reg09_23.Checked = True Then data = data Or (1 << 23)
        WriteRegister(9, data, "")

        ' Blank or non-numeric cycle text is replaced with "0.0" before it is passed to the leak
        ' routines.
        If Not IsNumeric(txtVCOcycles.Text) Or txtVCOcycles.Text = "" Then
            txtVCOcycles.Text = "0.0"
        End If

        ' These calls come after the register write. With automatic adjustment on, register 9 is
        ' read back, so the form shows whatever set_leak_auto and set_leak left in it.
        If chkAutoLeakAdj.Checked = True Then
            Mod_REGSET_BELNODEX.set_leak_auto(True, txtVCOcycles.Text)
            Mod_REGSET_BELNODEX.set_leak(0)
            reg_09_read_and_update_form()
        Else
            Mod_REGSET_BELNODEX.set_leak_auto(False, txtVCOcycles.Text)
        End If
    End Sub

    ''' <summary>
    ''' A failure anywhere while packing or writing goes to OnErrorEvent instead of raising.
    ''' </summary>
    Private Sub cmd_reg_06_write_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        On Error GoTo ExitWithErr
        Dim data As Long
        data = 0
        data = data Or reg06_1_to_0.SelectedIndex << 0
        data = data Or reg06_3_to_2.SelectedIndex << 2
        data = data Or reg06_6_to_4.SelectedIndex << 4
        ' Check boxes pass through Bool_to_Int so that a set flag shifts to exactly one bit.
        data = data Or Bool_to_Int(reg06_7.Checked) << 7
        data = data Or Bool_to_Int(reg06_8.Checked) << 8
        data = data Or Bool_to_Int(reg06_9.Checked) << 9
        data = data Or Bool_to_Int(reg06_10.Checked) << 10
        data = data Or Bool_to_Int(reg06_11.Checked) << 11
        data = data Or Bool_to_Int(reg06_12.Checked) << 12
        data = data Or Bool_to_Int(reg06_13.Checked) << 13
        data = data Or reg06_15_to_14.SelectedIndex << 14
        data = data Or reg06_17_to_16.SelectedIndex << 16
        data = data Or Bool_to_Int(reg06_18.Checked) << 18
        data = data Or reg06_20_to_19.SelectedIndex << 19
        data = data Or Bool_to_Int(reg06_21.Checked) << 21
        data = data Or Bool_to_Int(reg06_22.Checked) << 22
        WriteRegister(6, data, "")
        Exit Sub
ExitWithErr:
        OnErrorEvent()
    End Sub

    ''' <summary>
    ''' The limits passed are 0 and 16777215, the full 24-bit range shown in the hex box.
    ''' </summary>
    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
        Dim data As Integer
        data = 0
        GetLong_from_MaskedTxtBox(data, True, reg04_23_to_0, 0, (2 ^ 24) - 1, False)
        WriteRegister(4, data, "")
    End Sub

    ''' <summary>
    ''' Limits are 0 to 524287 (2^19 - 1), the 19-bit field read back into the same box.
    ''' </summary>
    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
        Dim data As Integer
        GetLong_from_MaskedTxtBox(data, False, reg03_18_to_0, 0, (2 ^ 19) - 1, False)
        WriteRegister(3, data, "")
    End Sub

    Public Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        Read_All_Regs_and_Update_Form()
    End Sub

    ''' <summary>
    ''' Gets the value for an address from dummy_reg_table_for_testing_without_device as hex text,
    ''' instead of from the device, and returns 1.
    ''' </summary>
    Private Function ReadRegister_tmp(ByVal address As Byte, ByRef data As String)
        data = Hex(dummy_reg_table_for_testing_without_device(address))
        Return 1
    End Function

    ''' <summary>
    ''' Stores the value in the dummy table at that address and returns 1.
    ''' </summary>
    Private Function WriteRegister_tmp(ByVal address As Byte, ByVal data As Integer)
        dummy_reg_table_for_testing_without_device(address) = data
        Return 1
    End Function

    ''' <summary>
    ''' Show alone may leave an open window behind others; BringToFront raises it.
    ''' </summary>
    Private Sub cmd_efrom_gui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_efrom_gui.Click
        EFROM_interface.Show()
        EFROM_interface.BringToFront()
    End Sub

    Private Sub cmd_form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
    End Sub

    ''' <summary>
    ''' Bits 13-0 are shown as one decimal number.
    ''' </summary>
    Private Sub reg_02_read_and_update_form()
        Dim data As Long
        ReadRegister(2, data, "")
        reg02_13_to_0.Text = Str(Get_Bit_Slice(data, 13, 0))
    End Sub
    Private Sub cmd_reg_02_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_02_read.Click
        reg_02_read_and_update_form()
    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_02_write.Click
        Dim data As Integer
        ' Here the lower limit is 1, not 0; the upper limit 16383 is the largest 14-bit value.
        GetLong_from_MaskedTxtBox(data, False, reg02_13_to_0, 1, (2 ^ 14) - 1, False)
        WriteRegister(2, data, "")
    End Sub

    ''' <summary>
    ''' Bit 19 and bits 22 and up have no control, so the word always carries 0 there.
    ''' </summary>
    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        Dim data As Integer
        data = 0
        data = data Or reg11_2_to_0.SelectedIndex << 0
        If reg11_3.Checked = True Then data = data Or (1 << 3)
        If reg11_4.Checked = True Then data = data Or (1 << 4)
        If reg11_5.Checked = True Then data = data Or (1 << 5)
        If reg11_6.Checked = True Then data = data Or (1 << 6)
        data = data Or reg11_8_to_7.SelectedIndex << 7
        If reg11_9.Checked = True Then data = data Or (1 << 9)
        If reg11_10.Checked = True Then data = data Or (1 << 10)
        If reg11_11.Checked = True Then data = data Or (1 << 11)
        data = data Or reg11_14_to_12.SelectedIndex << 12
        data = data Or reg11_16_to_15.SelectedIndex << 15
        data = data Or reg11_18_to_17.SelectedIndex << 17
        data = data Or reg11_21_to_20.SelectedIndex << 20
        WriteRegister(11, data, "")
    End Sub

    ''' <summary>
    ''' The one check box sets bit 5, not bit 0, and every other bit goes as 0; checked writes 32,
    ''' unchecked writes 0.
    ''' </summary>
    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Dim data As Integer
        data = 0
        If reg00_0.Checked = True Then data = data Or (1 << 5)
        WriteRegister(0, data, "")
        ' After register 0 is written, every readable register is refreshed into the form.
        Activate_97318()
    End Sub

    ''' <summary>
    ''' Three fields, bits 2-0, 6-3 and 15-7, each shown as decimal text.
    ''' </summary>
    Private Sub reg_05_read_and_update_form()
        Dim data As Long
        ReadRegister(5, data, "")
        reg05_2_to_0.Text = Str(Get_Bit_Slice(data, 2, 0))
        reg05_6_to_3.Text = Str(Get_Bit_Slice(data, 6, 3))
        reg05_15_to_7.Text = Str(Get_Bit_Slice(data, 15, 7))
    End Sub
    Private Sub cmd_reg_05_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_05_read.Click
        reg_05_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Each text box is limited to its field width (0-7, 0-15, 0-511) before packing. Example: 5, 9
    ''' and 300 give 5 + 72 + 38400 = 38477.
    ''' </summary>
    Private Sub cmd_reg_05_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_05_write.Click
        Dim val_2_to_0, val_6_to_3, val_15_to_7 As Long
        Dim data As Integer
        data = 0
        GetLong_from_MaskedTxtBox(val_2_to_0, False, reg05_2_to_0, 0, 7, False)
        GetLong_from_MaskedTxtBox(val_6_to_3, False, reg05_6_to_3, 0, 15, False)
        GetLong_from_MaskedTxtBox(val_15_to_7, False, reg05_15_to_7, 0, 511, False)
        data = data Or (val_2_to_0 << 0)
        data = data Or (val_6_to_3 << 3)
        data = data Or (val_15_to_7 << 7)
        WriteRegister(5, data, "")
    End Sub

    ''' <summary>
    ''' Bits 0-13 are mapped; bits 14 and up are not shown.
    ''' </summary>
    Private Sub reg_07_read_and_update_form()
        Dim data As ULong
        ReadRegister(7, data, "")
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
    Private Sub cmd_reg_07_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Mirrors the read layout; a failure goes to OnErrorEvent.
    ''' </summary>
    Private Sub cmd_reg_07_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_07_write.Click
        On Error GoTo ExitWithErr
        Dim data As Integer
        data = 0
        data = data Or reg07_2_to_0.SelectedIndex << 0
        If reg07_3.Checked = True Then data = data Or (1 << 3)
        If reg07_4.Checked = True Then data = data Or (1 << 4)
        If reg07_5.Checked = True Then data = data Or (1 << 5)
        If reg07_6.Checked = True Then data = data Or (1 << 6)
        data = data Or reg07_9_to_7.SelectedIndex << 7
        data = data Or reg07_11_to_10.SelectedIndex << 10
        If reg07_12.Checked = True Then data = data Or (1 << 12)
        If reg07_13.Checked = True Then data = data Or (1 << 13)
        WriteRegister(7, data, "")
        Exit Sub
ExitWithErr:
        OnErrorEvent()
    End Sub

    ''' <summary>
    ''' Bit 18 has no control and is skipped, along with bits 22 and up.
    ''' </summary>
    Private Sub reg_08_read_and_update_form()
        Dim data As ULong
        ReadRegister(8, data, "")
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
        reg08_19.Checked = Get_Bit_Slice(data, 19, 19)
        reg08_20.Checked = Get_Bit_Slice(data, 20, 20)
        reg08_21.Checked = Get_Bit_Slice(data, 21, 21)
    End Sub
    Private Sub cmd_reg_08_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Bits 18 and 22 and up always go as 0. Example: lists at positions 2 and 5 with no boxes
    ''' checked give 8192 + 163840 = 172032.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_08_write.Click
        Dim data As Integer
        data = 0
        If reg08_0.Checked = True Then data = data Or (1 << 0)
        If reg08_1.Checked = True Then data = data Or (1 << 1)
        If reg08_2.Checked = True Then data = data Or (1 << 2)
        If reg08_3.Checked = True Then data = data Or (1 << 3)
        If reg08_4.Checked = True Then data = data Or (1 << 4)
        If reg08_5.Checked = True Then data = data Or (1 << 5)
        If reg08_6.Checked = True Then data = data Or (1 << 6)
        If reg08_7.Checked = True Then data = data Or (1 << 7)
        If reg08_8.Checked = True Then data = data Or (1 << 8)
        If reg08_9.Checked = True Then data = data Or (1 << 9)
        If reg08_10.Checked = True Then data = data Or (1 << 10)
        If reg08_11.Checked = True Then data = data Or (1 << 11)
        data = data Or reg08_14_to_12.SelectedIndex << 12
        data = data Or reg08_17_to_15.SelectedIndex << 15
        If reg08_19.Checked = True Then data = data Or (1 << 19)
        If reg08_20.Checked = True Then data = data Or (1 << 20)
        If reg08_21.Checked = True Then data = data Or (1 << 21)
        WriteRegister(8, data, "")
    End Sub

    ''' <summary>
    ''' Bits 13-0 are shown as one decimal number.
    ''' </summary>
    Private Sub reg_12_read_and_update_form()
        Dim data As ULong
        ReadRegister(12, data, "")
        reg12_13_to_0.Text = Str(Get_Bit_Slice(data, 13, 0))
    End Sub
    Private Sub cmd_reg_12_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_12_read.Click
        reg_12_read_and_update_form()
    End Sub

    Private Sub cmd_reg_12_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_12_write.Click
        Dim data As Integer
        ' 2^14 - 1 = 16383 is the largest 14-bit value.
        GetLong_from_MaskedTxtBox(data, False, reg12_13_to_0, 0, (2 ^ 14) - 1, False)
        WriteRegister(12, data, "")
    End Sub

    ''' <summary>
    ''' Single bits 0, 1, 4-7 and 10-14; list fields at bits 3-2 and 9-8.
    ''' </summary>
    Private Sub reg_14_read_and_update_form()
        Dim data As ULong
        ReadRegister(14, data, "")
        reg14_0.Checked = Get_Bit_Slice(data, 0, 0)
        reg14_1.Checked = Get_Bit_Slice(data, 1, 1)
        reg14_3_to_2.SelectedIndex = Get_Bit_Slice(data, 3, 2)
        reg14_4.Checked = Get_Bit_Slice(data, 4, 4)
        reg14_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg14_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg14_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg14_9_to_8.SelectedIndex = Get_Bit_Slice(data, 9, 8)
        reg14_10.Checked = Get_Bit_Slice(data, 10, 10)
        reg14_11.Checked = Get_Bit_Slice(data, 11, 11)
        reg14_12.Checked = Get_Bit_Slice(data, 12, 12)
        reg14_13.Checked = Get_Bit_Slice(data, 13, 13)
        reg14_14.Checked = Get_Bit_Slice(data, 14, 14)
    End Sub
    Private Sub cmd_reg_14_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_14_read.Click
        reg_14_read_and_update_form()
    End Sub

    Private Sub cmd_reg_14_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_14_write.Click
        ' Bits 15 and up have no control, so every write sends them as 0.
        Dim data As Integer
        data = 0
        If reg14_0.Checked = True Then data = data Or (1 << 0)
        If reg14_1.Checked = True Then data = data Or (1 << 1)
        data = data Or reg14_3_to_2.SelectedIndex << 2
        If reg14_4.Checked = True Then data = data Or (1 << 4)
        If reg14_5.Checked = True Then data = data Or (1 << 5)
        If reg14_6.Checked = True Then data = data Or (1 << 6)
        If reg14_7.Checked = True Then data = data Or (1 << 7)
        data = data Or reg14_9_to_8.SelectedIndex << 8
        If reg14_10.Checked = True Then data = data Or (1 << 10)
        If reg14_11.Checked = True Then data = data Or (1 << 11)
        If reg14_12.Checked = True Then data = data Or (1 << 12)
        If reg14_13.Checked = True Then data = data Or (1 << 13)
        If reg14_14.Checked = True Then data = data Or (1 << 14)
        WriteRegister(14, data, "")
    End Sub

    ''' <summary>
    ''' A 5-bit list field at bits 4-0 and flags at bits 5-9.
    ''' </summary>
    Private Sub reg_15_read_and_update_form()
        Dim data As ULong
        ReadRegister(15, data, "")
        reg15_4_to_0.SelectedIndex = Get_Bit_Slice(data, 4, 0)
        reg15_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg15_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg15_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg15_8.Checked = Get_Bit_Slice(data, 8, 8)
        reg15_9.Checked = Get_Bit_Slice(data, 9, 9)
    End Sub
    Private Sub cmd_reg_15_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_15_read.Click
        reg_15_read_and_update_form()
    End Sub

    Private Sub cmd_reg_15_write_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_15_write.Click
        ' Bits 4 to 0 come from the list and bits 9 to 5 from check boxes; bits 10 and up go as 0.
        Dim data As Integer
        data = 0
        data = data Or reg15_4_to_0.SelectedIndex << 0
        If reg15_5.Checked = True Then data = data Or (1 << 5)
        If reg15_6.Checked = True Then data = data Or (1 << 6)
        If reg15_7.Checked = True Then data = data Or (1 << 7)
        If reg15_8.Checked = True Then data = data Or (1 << 8)
        If reg15_9.Checked = True Then data = data Or (1 << 9)
        WriteRegister(15, data, "")
    End Sub

    ''' <summary>
    ''' Reads the read-only registers 18 to 20 (12h-14h) together, as their one "Read All" button
    ''' shows them.
    ''' </summary>
    Private Sub reg_18_read_and_update_form()
        Dim data As ULong
        ReadRegister(18, data, "")
        reg18_0.Checked = Get_Bit_Slice(data, 0, 0)
        reg18_1.Checked = Get_Bit_Slice(data, 1, 1)
        ' The same variable is reused for each register, so each register's fields are taken out
        ' before the next read overwrites it.
        ReadRegister(19, data, "")
        reg19_15_to_0.Text = Str(Get_Bit_Slice(data, 15, 0))
        reg19_16.Checked = Get_Bit_Slice(data, 16, 16)
        ReadRegister(20, data, "")
        reg20_2_to_0.Text = Str(Get_Bit_Slice(data, 2, 0))
        reg20_3.Checked = Get_Bit_Slice(data, 3, 3)
    End Sub
    Private Sub cmd_reg_18_read_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_reg_18_read.Click
        reg_18_read_and_update_form()
    End Sub

    ''' <summary>
    ''' The BEGIN and END comments mark the block in the register history.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()
        ' Text is the form's caption, so the markers name the window that did the reading.
        ReadWriteRegister_Comment(Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")
        ' Registers 0, 10, 13, 16 and 17 have no read routine and are not refreshed; the last call
        ' covers registers 18, 19 and 20.
        reg_01_read_and_update_form()
        reg_02_read_and_update_form()
        reg_03_read_and_update_form()
        reg_04_read_and_update_form()
        reg_05_read_and_update_form()
        reg_06_read_and_update_form()
        reg_07_read_and_update_form()
        reg_08_read_and_update_form()
        reg_09_read_and_update_form()
        reg_11_read_and_update_form()
        reg_12_read_and_update_form()
        reg_14_read_and_update_form()
        reg_15_read_and_update_form()
        reg_18_read_and_update_form()
        ReadWriteRegister_Comment(Text & " - Read_All_Regs_and_Update_Form - END --------")
    End Sub

    ''' <summary>
    ''' The history flag is saved first and restored last, so forcing it on for the refresh leaves
    ''' the earlier setting in place.
    ''' </summary>
    Private Sub Activate_97318()
        Dim hist_state As Boolean
        hist_state = DISABLE_RW_REGS_HISTORY
        ' History is turned off only when the main form asks for it; otherwise the current setting
        ' stays in effect.
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows = True Then DISABLE_RW_REGS_HISTORY = True
        ReadWriteRegister_Comment(Text & " Activated - BEGIN ------")
        Read_All_Regs_and_Update_Form()
        ReadWriteRegister_Comment(Text & " Activated - END --------")
        DISABLE_RW_REGS_HISTORY = hist_state
    End Sub

    Private Sub cmdVcoSpiGui_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdVcoSpiGui.Click
        McmVcoSpiGui.Show()
        McmVcoSpiGui.BringToFront()
        ' Fills the other window's register box with "5" each time it is opened from here.
        McmVcoSpiGui.txtSynthReg.Text = "5"
    End Sub

    Private Sub chkAutoLeakAdj_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAutoLeakAdj.CheckedChanged
        ' The same guard as in the register 9 write keeps blank or non-numeric text from reaching
        ' set_leak_auto.
        If Not IsNumeric(txtVCOcycles.Text) Or txtVCOcycles.Text = "" Then txtVCOcycles.Text = "0.0"
        ' Register 9 is reread either way, so the form shows what set_leak_auto left in it.
        Mod_REGSET_BELNODEX.set_leak_auto(chkAutoLeakAdj.Checked, txtVCOcycles.Text)
        reg_09_read_and_update_form()
    End Sub

    Private Sub Button_Clear_Reg_History_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Clear_Reg_History.Click
        ' Both the stored history and its on-screen copy are cleared, so the window does not show
        ' entries that are gone.
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub
End Class
