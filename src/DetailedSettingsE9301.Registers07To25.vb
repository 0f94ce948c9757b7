' Lets a user view and edit the bit fields of device registers 7 through 25 on a Windows form.
' Read routines fetch a register through BelnoDex.Generic_RW_Regs.ReadRegister and cut it into bit
' slices with Module_Bit_Utils.Get_Bit_Slice. Each slice goes into a combo box index, a check box
' or a text box, and a hex text box shows the decoded span. Write handlers go the other way: they
' start from zero, OR each control's value in at its bit offset and pass the packed word to
' WriteRegister. The controls are the only state a read and a later write share, so a write sends
' whatever the controls hold, whether or not a read came first.
Partial Public Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes register 7 into its controls: five multi-bit fields become combo indexes and seven
    ''' single bits become check boxes, at the same bit positions that cmd_reg_07_write_Click shifts
    ''' them back to.
    ''' </summary>
    Private Sub reg_07_read_and_update_form()
        Dim value As Integer = 7
        Dim reg_value As UInt64

        ' The register number goes in value, and reg_value (a UInt64 with no value set here) is
        ' what the slices below are taken from after the call. Every ReadRegister and
        ' WriteRegister call in this file passes an empty string as the third argument.
        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        ' A combo's item position stands for the field's number, so a slice of 3 in bits 2..0
        ' selects the fourth item. The write handler relies on the same mapping when it shifts
        ' SelectedIndex back into place.
        reg07_2_to_0.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 2, 0)
        reg07_7_to_5.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 7, 5)
        reg07_9_to_8.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 8)

        reg07_13_to_12.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 13, 12)
        reg07_18_to_16.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 18, 16)

        ' Assigning the one-bit slice to Checked converts the number to Boolean, so 1 checks the
        ' box and 0 clears it.
        reg07_10.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 10, 10)
        reg07_11.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 11, 11)
        reg07_14.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 14, 14)
        reg07_15.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 15, 15)
        reg07_19.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 19, 19)
        reg07_20.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 20, 20)
        reg07_21.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 21, 21)

        ' The hex box covers bits 21..0 as read, including bits 3 and 4, which no control decodes.
        ' Hex prints no leading zeros, so a register holding &H000043 shows as 43.
        TextBoxReg7.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 21, 0))

    End Sub

    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Packs register 7 from the controls. With reg07_2_to_0 at index 3, reg07_7_to_5 at index 2
    ''' and nothing else set, value is 3 Or (2 &lt;&lt; 5) = 67, which is &amp;H43.
    ''' </summary>
    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
        ' Any runtime error from here to the write jumps to CatchError and is reported through
        ' ErrorMessages.OnErrorEvent. The Exit Sub before the label keeps a normal run from
        ' reaching that report.
        On Error GoTo CatchError
        Dim value As Integer = 0

        value = value Or (reg07_2_to_0.SelectedIndex << 0)
        value = value Or (reg07_7_to_5.SelectedIndex << 5)
        value = value Or (reg07_9_to_8.SelectedIndex << 8)

        If reg07_10.Checked Then value = value Or (1 << 10)
        If reg07_11.Checked Then value = value Or (1 << 11)

        value = value Or (reg07_13_to_12.SelectedIndex << 12)

        If reg07_14.Checked Then value = value Or (1 << 14)
        If reg07_15.Checked Then value = value Or (1 << 15)

        value = value Or (reg07_18_to_16.SelectedIndex << 16)

        If reg07_19.Checked Then value = value Or (1 << 19)
        If reg07_20.Checked Then value = value Or (1 << 20)
        If reg07_21.Checked Then value = value Or (1 << 21)

        ' No control feeds bits 3 and 4, so this write sends them as 0 even when the last read
        ' showed them set.
        BelnoDex.Generic_RW_Regs.WriteRegister(7, value, "")

        Exit Sub
CatchError:
        ErrorMessages.OnErrorEvent()
    End Sub

    ''' <summary>
    ''' Register 8 spans bits 23..0: twelve flags in bits 11..0, two 3-bit combo fields in bits
    ''' 14..12 and 17..15, then six flags in bits 23..18. Every bit from 0 to 23 is tied to a
    ''' control, both here and in the write handler.
    ''' </summary>
    Private Sub reg_08_read_and_update_form()
        Dim value As Integer = 8
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg08_0.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 0, 0)
        reg08_1.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 1, 1)
        reg08_2.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 2, 2)
        reg08_3.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 3, 3)
        reg08_4.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 4, 4)
        reg08_5.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 5, 5)
        reg08_6.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 6)
        reg08_7.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 7, 7)
        reg08_8.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 8, 8)
        reg08_9.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 9)
        reg08_10.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 10, 10)
        reg08_11.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 11, 11)


        ' The two 3-bit fields sit side by side. The write shifts them by 12 and 15, the low ends
        ' of their slices.
        reg08_14_to_12.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 14, 12)

        reg08_17_to_15.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 17, 15)

        reg08_18.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 18, 18)
        reg08_19.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 19, 19)
        reg08_20.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 20, 20)
        reg08_21.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 21, 21)
        reg08_22.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 22, 22)
        reg08_23.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 23, 23)

        TextBoxReg8.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 23, 0))
    End Sub

    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Packs register 8. For example, reg08_0 checked and reg08_14_to_12 at index 5 give 1 Or (5
    ''' &lt;&lt; 12) = 20481, which is &amp;H5001.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click
        Dim value As Integer = 0


        If reg08_0.Checked Then value = value Or (1 << 0)
        If reg08_1.Checked Then value = value Or (1 << 1)
        If reg08_2.Checked Then value = value Or (1 << 2)
        If reg08_3.Checked Then value = value Or (1 << 3)
        If reg08_4.Checked Then value = value Or (1 << 4)
        If reg08_5.Checked Then value = value Or (1 << 5)
        If reg08_6.Checked Then value = value Or (1 << 6)
        If reg08_7.Checked Then value = value Or (1 << 7)
        If reg08_8.Checked Then value = value Or (1 << 8)
        If reg08_9.Checked Then value = value Or (1 << 9)
        If reg08_10.Checked Then value = value Or (1 << 10)
        If reg08_11.Checked Then value = value Or (1 << 11)

        value = value Or (reg08_14_to_12.SelectedIndex << 12)
        value = value Or (reg08_17_to_15.SelectedIndex << 15)

        If reg08_18.Checked Then value = value Or (1 << 18)
        If reg08_19.Checked Then value = value Or (1 << 19)
        If reg08_20.Checked Then value = value Or (1 << 20)
        If reg08_21.Checked Then value = value Or (1 << 21)
        If reg08_22.Checked Then value = value Or (1 << 22)
        If reg08_23.Checked Then value = value Or (1 << 23)

        BelnoDex.Generic_RW_Regs.WriteRegister(8, value, "")
    End Sub

    ''' <summary>
    ''' Register 9 holds three 7-bit fields back to back in bits 6..0, 13..7 and 20..14, then flags
    ''' at bits 21, 22 and 23. Each field can hold 128 distinct values.
    ''' </summary>
    Private Sub reg_09_read_and_update_form()
        Dim value As Integer = 9
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg09_6_to_0.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 0)
        reg09_13_to_7.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 13, 7)
        reg09_20_to_14.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 20, 14)

        reg09_21.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 21, 21)
        reg09_22.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 22, 22)
        reg09_23.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 23, 23)

        TextBoxReg9.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 23, 0))
    End Sub

    Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Each field's SelectedIndex is shifted by the low bit of its slice. For example, index 5 in
    ''' reg09_13_to_7 alone gives 5 &lt;&lt; 7 = 640, which is &amp;H280.
    ''' </summary>
    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
        Dim value As Integer = 0

        value = value Or (reg09_6_to_0.SelectedIndex << 0)
        value = value Or (reg09_13_to_7.SelectedIndex << 7)
        value = value Or (reg09_20_to_14.SelectedIndex << 14)

        If reg09_21.Checked Then value = value Or (1 << 21)
        If reg09_22.Checked Then value = value Or (1 << 22)
        If reg09_23.Checked Then value = value Or (1 << 23)

        BelnoDex.Generic_RW_Regs.WriteRegister(9, value, "")
    End Sub

    ''' <summary>
    ''' Register 10 is one 18-bit number in bits 17..0, shown in hex both in the editable box
    ''' reg10_17_to_0 and in TextBoxReg0Ah.
    ''' </summary>
    Private Sub reg_10_read_and_update_form()
        Dim value As Integer = 10
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        ' cmd_reg_10_write_Click parses this same box, so whatever is shown or typed here is what
        ' a write sends.
        reg10_17_to_0.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 17, 0))

        reg10_17_to_0.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 17, 0))

        TextBoxReg0Ah.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 17, 0))

    End Sub

    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click
        reg_10_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Writes register 10 from a single text box. The helper is given the range 0..262143, and
    ''' value stays 0 if nothing is parsed into it.
    ''' </summary>
    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click
        On Error GoTo CatchError
        Dim value As Integer

        ' 262143 is &H3FFFF, the largest number that fits the 18 bits 17..0, so the parsed value
        ' is written without any shift.
        GetLong_from_TxtBox(value, True, reg10_17_to_0, 0, 262143, False)

        BelnoDex.Generic_RW_Regs.WriteRegister(10, value, "")

        Exit Sub
CatchError:
        ErrorMessages.OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Decodes register 11 into five combo fields (bits 2..0, 14..12, 16..15, 18..17 and 21..20)
    ''' and flags at bits 3 to 6 and 9 to 11. Bits 7, 8 and 19 are tied to no control but still
    ''' appear in the hex box, which covers bits 21..0.
    ''' </summary>
    Private Sub reg_11_read_and_update_form()
        Dim value As Integer = 11
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg11_2_to_0.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 2, 0)
        reg11_3.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 3, 3)
        reg11_4.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 4, 4)
        reg11_5.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 5, 5)
        reg11_6.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 6)
        reg11_9.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 9)
        reg11_10.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 10, 10)
        reg11_11.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 11, 11)

        reg11_14_to_12.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 14, 12)
        reg11_16_to_15.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 16, 15)
        reg11_18_to_17.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 18, 17)
        reg11_21_to_20.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 21, 20)
        TextBoxReg0Bh.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 21, 0))

    End Sub

    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 12 is treated as one 24-bit number. Bits 23..0 go to reg12_13_to_0 in decimal via
    ''' Str, which puts a leading space before a non-negative number, and to TextBoxReg0Ch in hex.
    ''' </summary>
    Private Sub reg_12_read_and_update_form()
        Dim value As Integer = 12
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg12_13_to_0.Text = Str(Get_Bit_Slice(reg_value, 23, 0))

        TextBoxReg0Ch.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 23, 0))

    End Sub

    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click
        reg_12_read_and_update_form()
    End Sub

    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click
        Dim value As Long = 0

        ' &HFFFFFF is 16777215, the largest 24-bit number, which matches the bits 23..0 that the
        ' read routine decodes. The L suffix makes the literal a Long, like value.
        GetLong_from_MaskedTxtBox(value, False, reg12_13_to_0, 0, &HFFFFFFL, False)

        BelnoDex.Generic_RW_Regs.WriteRegister(12, value, "")
    End Sub

    ''' <summary>
    ''' Register 15 has a 5-bit combo field in bits 4..0 (32 possible values) and five flags in bits
    ''' 5 to 9, so the hex box covers exactly bits 9..0.
    ''' </summary>
    Private Sub reg_15_read_and_update_form()
        Dim value As Integer = 15
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg15_4_to_0.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 4, 0)
        reg15_5.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 5, 5)
        reg15_6.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 6)
        reg15_7.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 7, 7)
        reg15_8.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 8, 8)
        reg15_9.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 9)

        TextBoxReg0Fh.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 0))

    End Sub
    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click
        reg_15_read_and_update_form()
    End Sub

    ''' <summary>
    ''' For example, reg15_4_to_0 at index 17 with only reg15_9 checked gives 17 Or (1 &lt;&lt; 9) =
    ''' 529, which is &amp;H211.
    ''' </summary>
    Private Sub cmd_reg_15_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_write.Click
        Dim value As Integer = 0

        value = value Or (reg15_4_to_0.SelectedIndex << 0)
        If reg15_5.Checked Then value = value Or (1 << 5)
        If reg15_6.Checked Then value = value Or (1 << 6)
        If reg15_7.Checked Then value = value Or (1 << 7)
        If reg15_8.Checked Then value = value Or (1 << 8)
        If reg15_9.Checked Then value = value Or (1 << 9)

        BelnoDex.Generic_RW_Regs.WriteRegister(15, value, "")
    End Sub

    ''' <summary>
    ''' Refreshes registers 16, 17, 18 and 19 in one pass, calling ReadRegister four times with the
    ''' same two variables.
    ''' </summary>
    Private Sub reg_16_read_and_update_form()
        Dim value As Integer = 16
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        ' Bits 7..0 are shown as decimal text and bit 8 as a flag, so the hex box spans bits 8..0.
        reg16_7_to_0.Text = Str(Get_Bit_Slice(reg_value, 7, 0))
        reg16_8.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 8, 8)
        TextBoxReg10h.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 8, 0))

        ' Each read replaces reg_value, so a register's controls must be filled before the next
        ' register is read. Moving a read earlier would put the next register's bits into the
        ' wrong controls.
        value = 17
        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg17_18_to_0.Text = Str(Get_Bit_Slice(reg_value, 18, 0))
        reg17_19.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 19, 19)
        ' Here the hex box gets the whole register value, while reg_17_read_and_update_form puts
        ' only bits 18..0 into the same box.
        TextBoxReg11h.Text = Hex(reg_value)

        value = 18
        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        ' Only bits 0 and 1 of register 18 are decoded, but the hex box shows the whole value.
        TextBoxReg12h.Text = Hex(reg_value)

        reg18_0.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 0, 0)
        reg18_1.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 1, 1)


        ' Register 19 is decoded the same way as in reg_19_read_and_update_form: a 16-bit number
        ' in decimal, the flag at bit 16, and bits 16..0 in hex.
        value = 19
        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg19_15_to_0.Text = Str(Get_Bit_Slice(reg_value, 15, 0))
        reg19_16.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 16, 16)
        TextBoxReg13h.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 16, 0))
    End Sub

    Private Sub cmd_reg_16_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reg_16_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Reads register 17 by itself. Unlike the pass in reg_16_read_and_update_form, it leaves
    ''' reg17_19 unchanged.
    ''' </summary>
    Private Sub reg_17_read_and_update_form()
        Dim value As Integer = 17
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg17_18_to_0.Text = Str(Get_Bit_Slice(reg_value, 18, 0))

        TextBoxReg11h.Text = Hex(Get_Bit_Slice(reg_value, 18, 0))
    End Sub

    Private Sub cmd_reg_17_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reg_17_read_and_update_form()
    End Sub

    Private Sub reg_19_read_and_update_form()
        Dim value As Integer = 19
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg19_15_to_0.Text = Str(Get_Bit_Slice(reg_value, 15, 0))
        reg19_16.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 16, 16)

        TextBoxReg13h.Text = Hex(Get_Bit_Slice(reg_value, 16, 0))
    End Sub

    Private Sub cmd_reg_19_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reg_19_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 20 has seven flags in bits 6..0 and a 4-bit number in bits 10..7. The number is
    ''' shown in decimal, and the write handler parses it back with the range 1 to 15.
    ''' </summary>
    Private Sub reg_20_read_and_update_form()
        Dim value As Integer = 20
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg20_0.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 0, 0)
        reg20_1.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 1, 1)
        reg20_2.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 2, 2)
        reg20_3.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 3, 3)
        reg20_4.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 4, 4)
        reg20_5.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 5, 5)

        reg20_6.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 6)

        reg20_10_to_7.Text = Str(Get_Bit_Slice(reg_value, 10, 7))

        TextBoxReg14h.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 10, 0))
    End Sub


    Private Sub cmd_reg_20_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_20_read.Click
        reg_20_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Packs register 20 from the seven flags and the number typed in reg20_10_to_7, then copies
    ''' that text to Frm_BelnoDex_Interface.
    ''' </summary>
    Private Sub cmd_reg_20_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_20_write.Click
        Dim value As Integer

        value = 0

        If reg20_0.Checked Then value = value Or (1 << 0)
        If reg20_1.Checked Then value = value Or (1 << 1)
        If reg20_2.Checked Then value = value Or (1 << 2)
        If reg20_3.Checked Then value = value Or (1 << 3)
        If reg20_4.Checked Then value = value Or (1 << 4)
        If reg20_5.Checked Then value = value Or (1 << 5)
        If reg20_6.Checked Then value = value Or (1 << 6)


        Dim ref_scal As Long
        ' The range 1..15 fits the 4 bits 10..7. Zero also fits the field but is outside the range
        ' passed to the helper.
        GetLong_from_TxtBox(ref_scal, False, reg20_10_to_7, 1, 15, False)
        ' For example, ref_scal 4 with only reg20_0 checked gives 1 Or (4 << 7) = 513, which is
        ' &H201.
        value = value Or (ref_scal << 7)

        BelnoDex.Generic_RW_Regs.WriteRegister(20, value, "")

        ' This copies the box's text, not the parsed ref_scal, and runs only after WriteRegister
        ' returns.
        Frm_BelnoDex_Interface.TextBox_ref_prescaler.Text = reg20_10_to_7.Text
    End Sub

    Private Sub cmd_reg_21_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Register 22 has a 6-bit number in bits 5..0 shown in decimal, two 2-bit combo fields in bits
    ''' 7..6 and 9..8, and a flag at bit 10.
    ''' </summary>
    Private Sub reg_22_read_and_update_form()
        Dim value As Integer = 22
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")
        reg22_5_to_0.Text = Str(Get_Bit_Slice(reg_value, 5, 0))
        reg22_7_to_6.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 7, 6)
        reg22_9_to_8.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 8)

        reg22_10.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 10, 10)

        TextBoxReg16h.Text = Hex(Get_Bit_Slice(reg_value, 10, 0))
    End Sub

    Private Sub cmd_reg_22_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_22_read.Click
        reg_22_read_and_update_form()
    End Sub

    Private Sub cmd_reg_22_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_22_write.Click
        Dim value As Integer

        value = 0

        Dim lng As Long
        ' The range 0..63 keeps the value inside bits 5..0, so it is ORed in without a shift.
        GetLong_from_TxtBox(lng, False, reg22_5_to_0, 0, 63, False)
        value = value Or lng

        ' For example, lng 40 with reg22_7_to_6 at index 2 and reg22_9_to_8 at index 0 gives 40 Or
        ' (2 << 6) = 168, which is &HA8.
        value = value Or (reg22_7_to_6.SelectedIndex << 6)
        value = value Or (reg22_9_to_8.SelectedIndex << 8)

        If reg22_10.Checked Then value = value Or (1 << 10)

        BelnoDex.Generic_RW_Regs.WriteRegister(22, value, "")
    End Sub

    ''' <summary>
    ''' Register 23 is nineteen independent flags, one per bit from 0 to 18, and the hex box covers
    ''' the same bits.
    ''' </summary>
    Private Sub reg_23_read_and_update_form()
        Dim value As Integer = 23
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg23_0.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 0, 0)
        reg23_1.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 1, 1)
        reg23_2.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 2, 2)
        reg23_3.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 3, 3)
        reg23_4.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 4, 4)
        reg23_5.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 5, 5)
        reg23_6.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 6)
        reg23_7.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 7, 7)
        reg23_8.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 8, 8)
        reg23_9.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 9)
        reg23_10.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 10, 10)
        reg23_11.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 11, 11)
        reg23_12.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 12, 12)
        reg23_13.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 13, 13)
        reg23_14.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 14, 14)
        reg23_15.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 15, 15)
        reg23_16.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 16, 16)
        reg23_17.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 17, 17)
        reg23_18.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 18, 18)
        TextBoxReg17h.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 18, 0))
    End Sub

    Private Sub cmd_reg_23_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_23_read.Click
        reg_23_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Sets one bit per checked box. For example, reg23_0 and reg23_18 checked give 1 Or (1
    ''' &lt;&lt; 18) = 262145, which is &amp;H40001.
    ''' </summary>
    Private Sub cmd_reg_23_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_23_write.Click
        Dim value As Integer = 0

        If reg23_0.Checked Then value = value Or (1 << 0)
        If reg23_1.Checked Then value = value Or (1 << 1)
        If reg23_2.Checked Then value = value Or (1 << 2)
        If reg23_3.Checked Then value = value Or (1 << 3)
        If reg23_4.Checked Then value = value Or (1 << 4)
        If reg23_5.Checked Then value = value Or (1 << 5)
        If reg23_6.Checked Then value = value Or (1 << 6)
        If reg23_7.Checked Then value = value Or (1 << 7)
        If reg23_8.Checked Then value = value Or (1 << 8)
        If reg23_9.Checked Then value = value Or (1 << 9)
        If reg23_10.Checked Then value = value Or (1 << 10)
        If reg23_11.Checked Then value = value Or (1 << 11)
        If reg23_12.Checked Then value = value Or (1 << 12)
        If reg23_13.Checked Then value = value Or (1 << 13)
        If reg23_14.Checked Then value = value Or (1 << 14)
        If reg23_15.Checked Then value = value Or (1 << 15)
        If reg23_16.Checked Then value = value Or (1 << 16)
        If reg23_17.Checked Then value = value Or (1 << 17)
        If reg23_18.Checked Then value = value Or (1 << 18)

        BelnoDex.Generic_RW_Regs.WriteRegister(23, value, "")

    End Sub

    Private Sub cmd_reg_24_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Register 25 has flags in bits 0 to 7, three 2-bit combo fields in bits 9..8, 11..10 and
    ''' 13..12, and flags at bits 14 and 15. The hex box spans bits 15..0.
    ''' </summary>
    Private Sub reg_25_read_and_update_form()
        Dim value As Integer = 25
        Dim reg_value As UInt64

        BelnoDex.Generic_RW_Regs.ReadRegister(value, reg_value, "")

        reg25_0.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 0, 0)
        reg25_1.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 1, 1)
        reg25_2.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 2, 2)
        reg25_3.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 3, 3)
        reg25_4.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 4, 4)
        reg25_5.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 5, 5)
        reg25_6.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 6, 6)
        reg25_7.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 7, 7)

        reg25_9_to_8.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 9, 8)
        reg25_11_to_10.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 11, 10)
        reg25_13_to_12.SelectedIndex = Module_Bit_Utils.Get_Bit_Slice(reg_value, 13, 12)
        reg25_14.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 14, 14)
        reg25_15.Checked = Module_Bit_Utils.Get_Bit_Slice(reg_value, 15, 15)
        TextBoxReg19h.Text = Hex(Module_Bit_Utils.Get_Bit_Slice(reg_value, 15, 0))

    End Sub

    Private Sub cmd_reg_25_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_25_read.Click
        reg_25_read_and_update_form()
    End Sub

End Class
