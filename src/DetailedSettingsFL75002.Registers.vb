' Windows Forms code-behind that shows the chip's registers as bit fields and edits them, one
' button per register. Each read handler calls ReadRegister(address, value, "") to fill a ULong,
' then slices it with Word_to_Subword or Get_Bit_Slice into text boxes, combo box indices and
' check boxes. Each write handler does the reverse: it builds an Integer from the controls by
' shifting and OR-ing (or adding powers of two) and passes it to WriteRegister. Registers 6 and 7
' are also shown as a fraction of 2^24, with buttons to convert between the two views. The Load
' handler and the read-all button run the read handlers in the same order, and the three mouse
' handlers share the drag, mousex and mousey fields to let the user drag the form.
Imports System.Math
Partial Public Class DetailedSettingsFL75002
    Inherits System.Windows.Forms.Form


    Private Sub cmd_reg_08x_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08x_read.Click
        Dim reg_value As ULong
        ReadRegister(8, reg_value, "")

        ' Str reserves a leading space for the sign of a positive number, so the box shows " 5"
        ' rather than "5"; CInt in the write handler accepts that space.
        reg08x_3_to_0.Text = Str(Word_to_Subword(reg_value, 3, 0))
        reg08x_7_to_4.Text = Str(Word_to_Subword(reg_value, 7, 4))
        ' The 2-bit slice is used directly as the combo index, so the combo items must be listed
        ' in bit-value order, with item 0 meaning field value 0.
        reg08x_9_to_8.SelectedIndex = CStr(Word_to_Subword(reg_value, 9, 8))
        ' A one-bit slice is 0 or 1 and is converted implicitly to Boolean, so a nonzero bit
        ' checks the box.
        reg08x_10.Checked = Get_Bit_Slice(reg_value, 10, 10)
        reg08x_11.Checked = Get_Bit_Slice(reg_value, 11, 11)
        reg08x_12.Checked = Get_Bit_Slice(reg_value, 12, 12)
        reg08x_13.Checked = Get_Bit_Slice(reg_value, 13, 13)
        reg08x_14.Checked = Get_Bit_Slice(reg_value, 14, 14)
        reg08x_15.Checked = Get_Bit_Slice(reg_value, 15, 15)
        reg08x_16.Checked = Get_Bit_Slice(reg_value, 16, 16)
        reg08x_17.Checked = Get_Bit_Slice(reg_value, 17, 17)
        reg08x_18.Checked = Get_Bit_Slice(reg_value, 18, 18)
        reg08x_19.Checked = Get_Bit_Slice(reg_value, 19, 19)
        ' Bits 23..20 are the top nibble of the 24-bit register and go back into the same text box
        ' that the write handler clamps to 15.
        reg08x_23_to_20.Text = Str(Word_to_Subword(reg_value, 23, 20))
    End Sub
    Private Sub cmd_reg_06x_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06x_read.Click
        Dim reg_value As ULong
        Dim reg_value_in_frac
        ReadRegister(6, reg_value, "")
        ' Hex$ drops leading zeros, so a register value of 0x00ABCD is shown as "ABCD".
        reg06x_23_to_0.Text = Hex$(reg_value)
        ' 16777216 is 2^24, so the 24-bit register becomes a fraction in [0, 1); for example
        ' 0xC00000 (12582912) gives 0.75. The ULong divided by an Integer gives a Double, held in
        ' an untyped variable.
        reg_value_in_frac = reg_value / 16777216
        reg06x_23_to_0frac.Text = reg_value_in_frac

    End Sub
    Private Sub cmd_reg_06x_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06x_hextofrac.Click
        Dim reg_value
        On Error GoTo onerror
        ' This gives the inverse of the fraction-to-hex button: the integer from the hex text
        ' divided by 2^24, so 4194304 gives 0.25. Text that fails to convert jumps to onerror, and
        ' the fraction box is left unchanged.
        reg_value = Convert_ASCII_To_Integer(reg06x_23_to_0.Text) / 16777216
        reg06x_23_to_0frac.Text = reg_value
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_06x_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06x_fractohex.Click
        Dim reg_value
        On Error GoTo onerror
        ' CDbl parses with the current culture's decimal separator. The product is a Double, and
        ' Hex$ rounds it to the nearest whole number first, so 0.5 becomes 8388608 and then
        ' "800000". An input of 1.0 or more gives more than six hex digits.
        reg_value = CDbl(reg06x_23_to_0frac.Text) * 16777216
        reg06x_23_to_0.Text = Hex$(reg_value)
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_04x_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04x_read.Click
        Dim reg_value As ULong
        ' Register 4 holds a single 16-bit field, bits 15..0.
        ReadRegister(4, reg_value, "")
        reg04x_15_to_0.Text = Str(Word_to_Subword(reg_value, 15, 0))
    End Sub
    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        Dim reg_value As Integer = 0
        ' 2 ^ n is a Double, and each sum is converted back to Integer. Adding works here because
        ' each bit is added at most once: with boxes 0 and 3 checked the value is 1 + 8 = 9. All
        ' 24 boxes give 16777215, which fits in an Integer.
        If reg01_0.Checked() = True Then reg_value = reg_value + 2 ^ 0
        If reg01_1.Checked() = True Then reg_value = reg_value + 2 ^ 1
        If reg01_2.Checked() = True Then reg_value = reg_value + 2 ^ 2
        If reg01_3.Checked() = True Then reg_value = reg_value + 2 ^ 3
        If reg01_4.Checked() = True Then reg_value = reg_value + 2 ^ 4
        If reg01_5.Checked() = True Then reg_value = reg_value + 2 ^ 5
        If reg01_6.Checked() = True Then reg_value = reg_value + 2 ^ 6
        If reg01_7.Checked() = True Then reg_value = reg_value + 2 ^ 7
        If reg01_8.Checked() = True Then reg_value = reg_value + 2 ^ 8
        If reg01_9.Checked() = True Then reg_value = reg_value + 2 ^ 9
        If reg01_10.Checked() = True Then reg_value = reg_value + 2 ^ 10
        If reg01_11.Checked() = True Then reg_value = reg_value + 2 ^ 11
        If reg01_12.Checked() = True Then reg_value = reg_value + 2 ^ 12
        If reg01_13.Checked() = True Then reg_value = reg_value + 2 ^ 13
        If reg01_14.Checked() = True Then reg_value = reg_value + 2 ^ 14
        If reg01_15.Checked() = True Then reg_value = reg_value + 2 ^ 15
        If reg01_16.Checked() = True Then reg_value = reg_value + 2 ^ 16
        If reg01_17.Checked() = True Then reg_value = reg_value + 2 ^ 17
        If reg01_18.Checked() = True Then reg_value = reg_value + 2 ^ 18
        If reg01_19.Checked() = True Then reg_value = reg_value + 2 ^ 19
        If reg01_20.Checked() = True Then reg_value = reg_value + 2 ^ 20
        If reg01_21.Checked() = True Then reg_value = reg_value + 2 ^ 21
        If reg01_22.Checked() = True Then reg_value = reg_value + 2 ^ 22
        If reg01_23.Checked() = True Then reg_value = reg_value + 2 ^ 23
        ' The third argument is an empty string in every ReadRegister and WriteRegister call in
        ' this form.
        WriteRegister(1, reg_value, "")
    End Sub

    Private Sub cmd_reg_0Bx_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Bx_write.Click
        Dim reg_value As Integer = 0
        ' Each combo index is shifted to the low bit of its field; index 5 in bits 4..2 becomes 5
        ' << 2 = 20. The six fields cover bits 2-4 and 7-23 without overlap, so bits 0, 1, 5 and 6
        ' are always written as zero.
        reg_value = reg_value Or (reg0Bx_4_to_2.SelectedIndex << 2)
        reg_value = reg_value Or (reg0Bx_9_to_7.SelectedIndex << 7)
        reg_value = reg_value Or (reg0Bx_13_to_10.SelectedIndex << 10)
        reg_value = reg_value Or (reg0Bx_17_to_14.SelectedIndex << 14)
        reg_value = reg_value Or (reg0Bx_20_to_18.SelectedIndex << 18)
        reg_value = reg_value Or (reg0Bx_23_to_21.SelectedIndex << 21)
        WriteRegister(11, reg_value, "")
    End Sub
    Private Sub cmd_reg_08x_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08x_write.Click
        ' Non-numeric text in any of the three nibble boxes makes CInt fail and jump to onerror,
        ' so WriteRegister is not reached and nothing is written.
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        Dim max_dummy_value As Integer = 0

        ' A 4-bit field can hold at most 2^4 - 1 = 15. A larger entry is replaced by 15 in the
        ' box, and the warning is put at the top of the log.
        max_dummy_value = (2 ^ (1 * 4)) - 1 'one quartet read so far, hence multiplication only by 1.
        If CInt(reg08x_3_to_0.Text) > max_dummy_value Then
            log.Text = "Warning: setpoint greater than maximum of " & max_dummy_value & ". Setting to maximum." & vbCrLf & log.Text
            reg08x_3_to_0.Text = max_dummy_value
        End If
        max_dummy_value = (2 ^ (1 * 4)) - 1 'one quartet read so far, hence multiplication only by 1.
        If CInt(reg08x_7_to_4.Text) > max_dummy_value Then
            log.Text = "Warning: setpoint greater than maximum of " & max_dummy_value & ". Setting to maximum." & vbCrLf & log.Text
            reg08x_7_to_4.Text = max_dummy_value
        End If
        max_dummy_value = (2 ^ (1 * 4)) - 1 'one quartet read so far, hence multiplication only by 1.
        If CInt(reg08x_23_to_20.Text) > max_dummy_value Then
            log.Text = "Warning: setpoint greater than maximum of " & max_dummy_value & ". Setting to maximum." & vbCrLf & log.Text
            reg08x_23_to_20.Text = max_dummy_value
        End If
        ' The boxes are read again after clamping, so the clamped value is the one packed; an
        ' entry of 20 in bits 3..0 is written as 15.
        reg_value = reg_value Or (CInt(reg08x_3_to_0.Text) << 0)
        reg_value = reg_value Or (CInt(reg08x_7_to_4.Text) << 4)
        ' The combo index fills bits 9..8, so only indices 0 to 3 stay inside the field.
        reg_value = reg_value Or (reg08x_9_to_8.SelectedIndex << 8)
        ' Bool_to_Int turns each check box into the bit shifted to its position, one bit for each
        ' of bits 10 to 19.
        reg_value = reg_value Or (Bool_to_Int(reg08x_10.Checked) << 10)
        reg_value = reg_value Or (Bool_to_Int(reg08x_11.Checked) << 11)
        reg_value = reg_value Or (Bool_to_Int(reg08x_12.Checked) << 12)
        reg_value = reg_value Or (Bool_to_Int(reg08x_13.Checked) << 13)
        reg_value = reg_value Or (Bool_to_Int(reg08x_14.Checked) << 14)
        reg_value = reg_value Or (Bool_to_Int(reg08x_15.Checked) << 15)
        reg_value = reg_value Or (Bool_to_Int(reg08x_16.Checked) << 16)
        reg_value = reg_value Or (Bool_to_Int(reg08x_17.Checked) << 17)
        reg_value = reg_value Or (Bool_to_Int(reg08x_18.Checked) << 18)
        reg_value = reg_value Or (Bool_to_Int(reg08x_19.Checked) << 19)

        ' The top nibble goes to bits 23..20; for example 15 << 20 = 15728640.
        reg_value = reg_value Or (CInt(reg08x_23_to_20.Text) << 20)

        WriteRegister(8, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_06x_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06x_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        ' The text box holds the hex string from the read handler or from the fraction-to-hex
        ' button; a conversion failure jumps to onerror before anything is written.
        reg_value = Convert_ASCII_To_Integer(reg06x_23_to_0.Text)
        WriteRegister(6, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_04x_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04x_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        ' The typed decimal value is written as it is, with no clamp to the 16-bit field.
        reg_value = CInt(reg04x_15_to_0.Text)
        WriteRegister(4, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    ''' <summary>
    ''' This runs the read handlers in ascending address order, the same sequence as the Load
    ''' handler, so every control shows the current register contents.
    ''' </summary>
    Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        cmd_reg_01_read_Click(sender, e)
        cmd_reg_02_read_Click(sender, e)
        cmd_reg_04x_read_Click(sender, e)
        cmd_reg_06x_read_Click(sender, e)
        cmd_reg_07x_read_Click(sender, e)
        cmd_reg_08x_read_Click(sender, e)
        cmd_reg_09x_read_Click(sender, e)
        cmd_reg_0Ax_read_Click(sender, e)
        cmd_reg_0Bx_read_Click(sender, e)
        cmd_reg_0Cx_read_Click(sender, e)
        cmd_reg_0Dx_read_Click(sender, e)
        cmd_reg_0Ex_read_Click(sender, e)
        cmd_reg_0Fx_read_Click(sender, e)
        cmd_reg_1Dx_read_Click(sender, e)
        cmd_reg_20x_read_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The value is taken from the array dummy_reg_table_for_testing_without_device at index
    ''' address and returned through data as a hex string. The function has no declared type, so its
    ''' result of 1 is an Object.
    ''' </summary>
    Private Function ReadRegister_tmp(ByVal address As Byte, ByRef data As String)
        data = Hex$(dummy_reg_table_for_testing_without_device(address))
        ReadRegister_tmp = 1
    End Function
    ''' <summary>
    ''' This stores the Integer in the same array at index address, so a later ReadRegister_tmp on
    ''' that address returns it in hex.
    ''' </summary>
    Private Function WriteRegister_tmp(ByVal address As Byte, ByVal data As Integer)
        dummy_reg_table_for_testing_without_device(address) = data
        WriteRegister_tmp = 1
    End Function
    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the main interface form through its default instance.
        Frm_BelnoDex_Interface.Show()
    End Sub

    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click
        Dim reg_value As ULong
        ReadRegister(2, reg_value, "")
        ' Register 2 holds one 14-bit field, bits 13..0.
        reg02_13_to_0.Text = Str(Word_to_Subword(reg_value, 13, 0))
    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        ' The typed decimal value is written without a range clamp; text that is not numeric jumps
        ' to onerror.
        reg_value = CInt(reg02_13_to_0.Text)
        WriteRegister(2, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_0Dx_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Dx_write.Click
        Dim reg_value As Integer = 0
        ' Bits 2..0 take the combo index; each check box then ORs in its single bit, for bits 3 to
        ' 11. The power of two is converted to an integer mask for the Or.
        reg_value = reg_value Or (reg0Dx_2_to_0.SelectedIndex << 0)
        If reg0Dx_3.Checked() = True Then reg_value = reg_value Or (2 ^ 3)
        If reg0Dx_4.Checked() = True Then reg_value = reg_value Or (2 ^ 4)
        If reg0Dx_5.Checked() = True Then reg_value = reg_value Or (2 ^ 5)
        If reg0Dx_6.Checked() = True Then reg_value = reg_value Or (2 ^ 6)
        If reg0Dx_7.Checked() = True Then reg_value = reg_value Or (2 ^ 7)
        If reg0Dx_8.Checked() = True Then reg_value = reg_value Or (2 ^ 8)
        If reg0Dx_9.Checked() = True Then reg_value = reg_value Or (2 ^ 9)
        If reg0Dx_10.Checked() = True Then reg_value = reg_value Or (2 ^ 10)
        If reg0Dx_11.Checked() = True Then reg_value = reg_value Or (2 ^ 11)
        WriteRegister(13, reg_value, "")
    End Sub

    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Dim reg_value As Integer = 0
        ' Register 0 has five flag bits, 0 to 4, so the largest value written is 31.
        If reg00_0.Checked() = True Then reg_value = reg_value + 2 ^ 0
        If reg00_1.Checked() = True Then reg_value = reg_value + 2 ^ 1
        If reg00_2.Checked() = True Then reg_value = reg_value + 2 ^ 2
        If reg00_3.Checked() = True Then reg_value = reg_value + 2 ^ 3
        If reg00_4.Checked() = True Then reg_value = reg_value + 2 ^ 4
        WriteRegister(0, reg_value, "")
    End Sub

    Private Sub cmd_reg_07x_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07x_read.Click
        Dim reg_value As ULong
        Dim reg_value_in_frac
        ReadRegister(7, reg_value, "")
        reg07x_23_to_0.Text = Hex$(reg_value)
        ' Same 2^24 scaling as register 6; for example 0x400000 is shown as 0.25.
        reg_value_in_frac = reg_value / 16777216
        reg07x_23_to_0frac.Text = CStr(reg_value_in_frac)
    End Sub

    Private Sub cmd_reg_07x_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07x_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        reg_value = Convert_ASCII_To_Integer(reg07x_23_to_0.Text)
        WriteRegister(7, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_09x_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09x_read.Click
        Dim reg_value As ULong
        ReadRegister(9, reg_value, "")
        ' Bits 9..0 form a 10-bit number shown as text, with range 0 to 1023.
        reg09x_9_to_0.Text = Str(Word_to_Subword(reg_value, 9, 0))
        reg09x_10.Checked = Get_Bit_Slice(reg_value, 10, 10)
        reg09x_11.Checked = Get_Bit_Slice(reg_value, 11, 11)
        reg09x_12.Checked = Get_Bit_Slice(reg_value, 12, 12)
        reg09x_13.Checked = Get_Bit_Slice(reg_value, 13, 13)
        ' The 3-bit slice (0 to 7) and the 2-bit slice (0 to 3) are used as combo indices, so each
        ' combo needs at least that many items, in bit-value order.
        reg09x_16_to_14.SelectedIndex = Get_Bit_Slice(reg_value, 16, 14)
        reg09x_18_to_17.SelectedIndex = Get_Bit_Slice(reg_value, 18, 17)
        reg09x_19.Checked = Get_Bit_Slice(reg_value, 19, 19)
        reg09x_20.Checked = Get_Bit_Slice(reg_value, 20, 20)
    End Sub

    Private Sub cmd_reg_09x_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09x_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        ' The typed number is ORed into the low bits without a mask, so a value above 1023 would
        ' also set bits that the check boxes and combos below control.
        reg_value = reg_value Or CInt(reg09x_9_to_0.Text)
        If reg09x_10.Checked = True Then reg_value = reg_value Or (2 ^ 10)
        If reg09x_11.Checked = True Then reg_value = reg_value Or (2 ^ 11)
        If reg09x_12.Checked = True Then reg_value = reg_value Or (2 ^ 12)
        If reg09x_13.Checked = True Then reg_value = reg_value Or (2 ^ 13)
        ' The combo indices are shifted back to the positions the read handler sliced them from:
        ' bits 16..14 and bits 18..17.
        reg_value = reg_value Or (reg09x_16_to_14.SelectedIndex << 14)
        reg_value = reg_value Or (reg09x_18_to_17.SelectedIndex << 17)
        If reg09x_19.Checked = True Then reg_value = reg_value Or (2 ^ 19)
        If reg09x_20.Checked = True Then reg_value = reg_value Or (2 ^ 20)
        WriteRegister(9, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    ''''''Sequencer

    Private Sub cmd_reg_0Ax_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Ax_read.Click
        Dim reg_value As ULong
        ReadRegister(10, reg_value, "")
        ' Register 10 is fourteen independent flags, bits 0 to 13, one check box each; the write
        ' handler below packs them back the same way.
        reg0Ax_0.Checked = Get_Bit_Slice(reg_value, 0, 0)
        reg0Ax_1.Checked = Get_Bit_Slice(reg_value, 1, 1)
        reg0Ax_2.Checked = Get_Bit_Slice(reg_value, 2, 2)
        reg0Ax_3.Checked = Get_Bit_Slice(reg_value, 3, 3)
        reg0Ax_4.Checked = Get_Bit_Slice(reg_value, 4, 4)
        reg0Ax_5.Checked = Get_Bit_Slice(reg_value, 5, 5)
        reg0Ax_6.Checked = Get_Bit_Slice(reg_value, 6, 6)
        reg0Ax_7.Checked = Get_Bit_Slice(reg_value, 7, 7)
        reg0Ax_8.Checked = Get_Bit_Slice(reg_value, 8, 8)
        reg0Ax_9.Checked = Get_Bit_Slice(reg_value, 9, 9)
        reg0Ax_10.Checked = Get_Bit_Slice(reg_value, 10, 10)
        reg0Ax_11.Checked = Get_Bit_Slice(reg_value, 11, 11)
        reg0Ax_12.Checked = Get_Bit_Slice(reg_value, 12, 12)
        reg0Ax_13.Checked = Get_Bit_Slice(reg_value, 13, 13)
    End Sub

    Private Sub cmd_reg_0Ax_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Ax_write.Click
        Dim reg_value As Integer = 0
        If reg0Ax_0.Checked() = True Then reg_value = reg_value Or (2 ^ 0)
        If reg0Ax_1.Checked() = True Then reg_value = reg_value Or (2 ^ 1)
        If reg0Ax_2.Checked() = True Then reg_value = reg_value Or (2 ^ 2)
        If reg0Ax_3.Checked() = True Then reg_value = reg_value Or (2 ^ 3)
        If reg0Ax_4.Checked() = True Then reg_value = reg_value Or (2 ^ 4)
        If reg0Ax_5.Checked() = True Then reg_value = reg_value Or (2 ^ 5)
        If reg0Ax_6.Checked() = True Then reg_value = reg_value Or (2 ^ 6)
        If reg0Ax_7.Checked() = True Then reg_value = reg_value Or (2 ^ 7)
        If reg0Ax_8.Checked() = True Then reg_value = reg_value Or (2 ^ 8)
        If reg0Ax_9.Checked() = True Then reg_value = reg_value Or (2 ^ 9)
        If reg0Ax_10.Checked() = True Then reg_value = reg_value Or (2 ^ 10)
        If reg0Ax_11.Checked() = True Then reg_value = reg_value Or (2 ^ 11)
        If reg0Ax_12.Checked() = True Then reg_value = reg_value Or (2 ^ 12)
        If reg0Ax_13.Checked() = True Then reg_value = reg_value Or (2 ^ 13)

        ' Bits 14 to 23 are never set, so they are always written as zero.
        WriteRegister(10, reg_value, "")
    End Sub

    Private Sub cmd_reg_0Cx_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Cx_read.Click
        Dim reg_value As ULong
        ReadRegister(12, reg_value, "")
        ' Register 12 holds a 2-bit value, 0 to 3.
        reg0Cx_1_to_0.Text = Str(Word_to_Subword(reg_value, 1, 0))
    End Sub

    Private Sub cmd_reg_0Cx_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Cx_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        ' The typed value is written unmasked; text that is not numeric jumps to onerror.
        reg_value = CInt(reg0Cx_1_to_0.Text)
        WriteRegister(12, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub
    Private Sub cmd_reg_0Ex_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Ex_read.Click
        Dim reg_value As ULong
        ReadRegister(14, reg_value, "")
        ' Bits 12..0 are read into this box, so the displayed value can be as large as 8191.
        reg0Ex_9_to_0.Text = Str(Word_to_Subword(reg_value, 12, 0))
    End Sub

    Private Sub cmd_reg_0Ex_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Ex_write.Click
        On Error GoTo onerror
        Dim reg_value As Integer = 0
        ' Whatever number is in the box is written to register 14 as it is.
        reg_value = CInt(reg0Ex_9_to_0.Text)
        WriteRegister(14, reg_value, "")
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub
    Private Sub cmd_reg_1Dx_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_1Dx_read.Click
        Dim reg_value As ULong
        ReadRegister(29, reg_value, "")
        ' Address 29 (0x1D) holds a 3-bit field, shown as 0 to 7.
        reg1Dx_2_to_0.Text = Str(Word_to_Subword(reg_value, 2, 0))
    End Sub

    Private Sub cmd_reg_20x_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_20x_read.Click
        Dim reg_value As ULong
        ReadRegister(32, reg_value, "")
        ' Only bit 0 of address 32 (0x20) is shown.
        reg20x_0.Checked = Get_Bit_Slice(reg_value, 0, 0)
    End Sub

    Private Sub cmd_reg_07x_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07x_fractohex.Click
        Dim reg_value
        On Error GoTo onerror
        ' Same conversion as the register 6 button: the fraction is multiplied by 2^24 and rounded
        ' by Hex$, so 0.75 gives "C00000".
        reg_value = CDbl(reg07x_23_to_0frac.Text) * 16777216
        reg07x_23_to_0.Text = Hex$(reg_value)
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_07x_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07x_hextofrac.Click
        Dim reg_value
        On Error GoTo onerror
        ' The integer from the hex text divided by 2^24, so 12582912 gives 0.75.
        reg_value = Convert_ASCII_To_Integer(reg07x_23_to_0.Text) / 16777216
        reg07x_23_to_0frac.Text = reg_value
        Exit Sub
onerror:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_0Fx_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Fx_read.Click
        Dim reg_value As ULong
        ReadRegister(15, reg_value, "")
        ' Bits 3..0 (0 to 15) and bits 5..4 (0 to 3) select combo items by index, and bit 7 sets a
        ' check box. Bit 6 has no control on this form.
        reg0Fx_3_to_0.SelectedIndex = Get_Bit_Slice(reg_value, 3, 0)
        reg0Fx_5_to_4.SelectedIndex = Get_Bit_Slice(reg_value, 5, 4)
        reg0Fx_7.Checked = Get_Bit_Slice(reg_value, 7, 7)
    End Sub


    Private Sub cmd_reg_0Fx_write_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_0Fx_write.Click
        Dim reg_value As Integer = 0
        ' Mirrors the read handler; because bit 6 has no control, it is always written as zero.
        reg_value = reg_value Or (reg0Fx_3_to_0.SelectedIndex << 0)
        reg_value = reg_value Or (reg0Fx_5_to_4.SelectedIndex << 4)
        If reg0Fx_7.Checked = True Then reg_value = reg_value Or (2 ^ 7)
        WriteRegister(15, reg_value, "")
    End Sub

    Private Sub log_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles log.TextChanged
    End Sub

        Private Sub DetailedSettingsFL75002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim vbar As New VScrollBar
            vbar.Dock = DockStyle.Right
            ' The read handlers run on load in the same order as cmd_read_all_Click, so the form
            ' opens showing the device values rather than the designer defaults.
            cmd_reg_01_read_Click(sender, e)
            cmd_reg_02_read_Click(sender, e)
            cmd_reg_04x_read_Click(sender, e)
            cmd_reg_06x_read_Click(sender, e)
            cmd_reg_07x_read_Click(sender, e)
            cmd_reg_08x_read_Click(sender, e)
            cmd_reg_09x_read_Click(sender, e)
            cmd_reg_0Ax_read_Click(sender, e)
            cmd_reg_0Bx_read_Click(sender, e)
            cmd_reg_0Cx_read_Click(sender, e)
            cmd_reg_0Dx_read_Click(sender, e)
            cmd_reg_0Ex_read_Click(sender, e)
            cmd_reg_0Fx_read_Click(sender, e)
            cmd_reg_1Dx_read_Click(sender, e)
            cmd_reg_20x_read_Click(sender, e)
   End Sub


    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        ' BringToFront is called after Show so that a form that is already open but behind other
        ' windows comes to the front.
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

    Private Sub cmdFastlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFastlock.Click
        DetailedSettings_FL75002_FLSUB.Show()
    End Sub

    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        ' History_INIT is called first, and then the text box on the history form is emptied, so
        ' the recorded history and its display are cleared together.
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' The offset of the cursor from the form's top-left corner is stored in screen
        ' coordinates. MouseMove keeps this offset fixed, so the form moves with the cursor
        ' without jumping.
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If drag Then
            ' For example, with Left = 100 and the cursor at X = 130 on mouse-down, mousex is 30;
            ' if the cursor then moves to X = 200, Left becomes 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        ' Clearing the flag makes MouseMove stop repositioning the form until the next mouse-down.
        drag = False

    End Sub

End Class
