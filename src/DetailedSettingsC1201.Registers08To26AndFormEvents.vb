' Reads and writes device registers 8 to 26 through the controls of a settings window. Each
' register has a read routine that calls ReadRegister, cuts the value into bit fields with
' Get_Bit_Slice, and sets check boxes, list indexes and text boxes, plus a box that shows the
' value in hex; a read button calls that routine. Each write handler goes the other way: it starts
' from 0, ORs in every control's value shifted to its bit position, and passes the result to
' WriteRegister, so bits that have no control are written as 0. Read_All_Regs_and_Update_Form runs
' the read routines in address order, starting with the ones for registers 1 to 7. The routines
' share no state apart from the form's controls.
Partial Public Class DetailedSettingsC1201
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Register 8 uses twenty check boxes, one per bit from 0 to 11 and from 18 to 23, and two
    ''' lists for the three-bit fields 14..12 and 17..15. Each list field is set by index, so each
    ''' list needs eight entries for any three-bit value to fit. An index larger than the list holds
    ''' makes the SelectedIndex assignment throw.
    ''' </summary>
    Private Sub reg_08_read_and_update_form()
        Dim regAddress As Byte = 8
        Dim regVal As ULong

        ' regVal is declared without a value, so it is 0 until ReadRegister sets it, and every
        ' control below is decoded from it.
        ReadRegister(regAddress, regVal, "")

        ' Each one-bit slice is converted to a Boolean for Checked: 0 clears the box and any other
        ' value ticks it.
        reg08_0.Checked = Get_Bit_Slice(regVal, 0, 0)
        reg08_1.Checked = Get_Bit_Slice(regVal, 1, 1)
        reg08_2.Checked = Get_Bit_Slice(regVal, 2, 2)
        reg08_3.Checked = Get_Bit_Slice(regVal, 3, 3)
        reg08_4.Checked = Get_Bit_Slice(regVal, 4, 4)
        reg08_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg08_6.Checked = Get_Bit_Slice(regVal, 6, 6)
        reg08_7.Checked = Get_Bit_Slice(regVal, 7, 7)
        reg08_8.Checked = Get_Bit_Slice(regVal, 8, 8)
        reg08_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        reg08_10.Checked = Get_Bit_Slice(regVal, 10, 10)
        reg08_11.Checked = Get_Bit_Slice(regVal, 11, 11)
        ' Bits 14..12 become a list index: a register value of &H5000 gives slice 5, which selects
        ' the sixth entry.
        reg08_14_to_12.SelectedIndex = Get_Bit_Slice(regVal, 14, 12)
        reg08_17_to_15.SelectedIndex = Get_Bit_Slice(regVal, 17, 15)
        reg08_18.Checked = Get_Bit_Slice(regVal, 18, 18)
        reg08_19.Checked = Get_Bit_Slice(regVal, 19, 19)
        reg08_20.Checked = Get_Bit_Slice(regVal, 20, 20)
        reg08_21.Checked = Get_Bit_Slice(regVal, 21, 21)
        reg08_22.Checked = Get_Bit_Slice(regVal, 22, 22)
        reg08_23.Checked = Get_Bit_Slice(regVal, 23, 23)

        ' Hex gives upper-case digits with no leading zeros, so a register holding &H000123 shows
        ' as 123.
        TextBoxReg8.Text = Hex(Get_Bit_Slice(regVal, 23, 0))
    End Sub

    ''' <summary>
    ''' Nothing is cached between clicks, so each click calls ReadRegister again and overwrites
    ''' whatever the controls held.
    ''' </summary>
    Private Sub cmd_reg_08_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 8 is built from the controls alone, and the value read earlier plays no part. For
    ''' example, bit 0 ticked and the 14..12 list at index 5 give 1 Or (5 &lt;&lt; 12) = &amp;H5001.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_08_write.Click
        Dim regVal As Integer = 0

        If reg08_0.Checked Then regVal = regVal Or 1 << 0
        If reg08_1.Checked Then regVal = regVal Or 1 << 1
        If reg08_2.Checked Then regVal = regVal Or 1 << 2
        If reg08_3.Checked Then regVal = regVal Or 1 << 3
        If reg08_4.Checked Then regVal = regVal Or 1 << 4
        If reg08_5.Checked Then regVal = regVal Or 1 << 5
        If reg08_6.Checked Then regVal = regVal Or 1 << 6
        If reg08_7.Checked Then regVal = regVal Or 1 << 7
        If reg08_8.Checked Then regVal = regVal Or 1 << 8
        If reg08_9.Checked Then regVal = regVal Or 1 << 9
        If reg08_10.Checked Then regVal = regVal Or 1 << 10
        If reg08_11.Checked Then regVal = regVal Or 1 << 11
        ' If no entry is selected, SelectedIndex is -1, and -1 << 12 sets every bit from 12
        ' upward, so the list fields rely on an entry being selected.
        regVal = regVal Or (reg08_14_to_12.SelectedIndex << 12)
        regVal = regVal Or (reg08_17_to_15.SelectedIndex << 15)
        If reg08_18.Checked Then regVal = regVal Or 1 << 18
        If reg08_19.Checked Then regVal = regVal Or 1 << 19
        If reg08_20.Checked Then regVal = regVal Or 1 << 20
        If reg08_21.Checked Then regVal = regVal Or 1 << 21
        If reg08_22.Checked Then regVal = regVal Or 1 << 22
        If reg08_23.Checked Then regVal = regVal Or 1 << 23

        WriteRegister(8, regVal, "")

    End Sub

    ''' <summary>
    ''' Register 9 is three seven-bit fields, each shown as a list index, and three flags at bits 21
    ''' to 23. A seven-bit field runs from 0 to 127, so each list must have 128 entries for any
    ''' value read to fit.
    ''' </summary>
    Private Sub reg_09_read_and_update_form()
        Dim regAddress As Byte = 9
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg09_6_to_0.SelectedIndex = Get_Bit_Slice(regVal, 6, 0)
        reg09_13_to_7.SelectedIndex = Get_Bit_Slice(regVal, 13, 7)
        reg09_20_to_14.SelectedIndex = Get_Bit_Slice(regVal, 20, 14)

        reg09_21.Checked = Get_Bit_Slice(regVal, 21, 21)
        reg09_22.Checked = Get_Bit_Slice(regVal, 22, 22)
        reg09_23.Checked = Get_Bit_Slice(regVal, 23, 23)
        TextBoxReg9.Text = Hex(Get_Bit_Slice(regVal, 23, 0))
    End Sub

    Private Sub cmd_reg_09_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub

    Private Sub cmd_reg_09_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_09_write.Click
        Dim regVal As Integer = 0

        ' For example, indexes 3, 2 and 1 give 3 Or (2 << 7) Or (1 << 14) = 3 + 256 + 16384 =
        ' &H4103.
        regVal = regVal Or (reg09_6_to_0.SelectedIndex << 0)
        regVal = regVal Or (reg09_13_to_7.SelectedIndex << 7)
        regVal = regVal Or (reg09_20_to_14.SelectedIndex << 14)

        If reg09_21.Checked Then regVal = regVal Or 1 << 21
        If reg09_22.Checked Then regVal = regVal Or 1 << 22
        If reg09_23.Checked Then regVal = regVal Or 1 << 23

        WriteRegister(9, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 10 has lists for bits 2..0, 5..3, 7..6, 9..8 and 14..13, and flags at 11, 12, 15,
    ''' 16 and 17. Bit 10 has no control, so it appears only in the hex box, which covers bits
    ''' 17..0.
    ''' </summary>
    Private Sub reg_10_read_and_update_form()
        Dim regAddress As Byte = 10
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg10_2_to_0.SelectedIndex = Get_Bit_Slice(regVal, 2, 0)
        reg10_5_to_3.SelectedIndex = Get_Bit_Slice(regVal, 5, 3)
        reg10_7_to_6.SelectedIndex = Get_Bit_Slice(regVal, 7, 6)
        reg10_9_to_8.SelectedIndex = Get_Bit_Slice(regVal, 9, 8)
        reg10_11.Checked = Get_Bit_Slice(regVal, 11, 11)
        reg10_12.Checked = Get_Bit_Slice(regVal, 12, 12)
        reg10_14_to_13.SelectedIndex = Get_Bit_Slice(regVal, 14, 13)
        reg10_15.Checked = Get_Bit_Slice(regVal, 15, 15)
        reg10_16.Checked = Get_Bit_Slice(regVal, 16, 16)
        reg10_17.Checked = Get_Bit_Slice(regVal, 17, 17)
        TextBoxReg0Ah.Text = Hex(Get_Bit_Slice(regVal, 17, 0))
    End Sub

    Private Sub cmd_reg_10_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_10_read.Click
        reg_10_read_and_update_form()
    End Sub

    Private Sub cmd_reg_10_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_10_write.Click
        ' Any runtime error while the value is built or written jumps to ErrHandler, which calls
        ' OnErrorEvent instead of finishing the write. No other write handler in this class traps
        ' errors this way.
        On Error GoTo ErrHandler
        Dim reg_int As Integer = 0
        reg_int = reg_int Or (reg10_2_to_0.SelectedIndex << 0)
        reg_int = reg_int Or (reg10_5_to_3.SelectedIndex << 3)
        reg_int = reg_int Or (reg10_7_to_6.SelectedIndex << 6)
        reg_int = reg_int Or (reg10_9_to_8.SelectedIndex << 8)

        ' 2 ^ 11 is a Double power equal to 2048, the same bit that 1 << 11 sets; the result is
        ' converted back when it is stored in the Integer.
        If reg10_11.Checked Then reg_int = reg_int Or 2 ^ 11
        If reg10_12.Checked Then reg_int = reg_int Or 2 ^ 12
        reg_int = reg_int Or (reg10_14_to_13.SelectedIndex << 13)

        If reg10_15.Checked Then reg_int = reg_int Or 2 ^ 15
        If reg10_16.Checked Then reg_int = reg_int Or 2 ^ 16
        If reg10_17.Checked Then reg_int = reg_int Or 2 ^ 17

        ' For example, the 2..0 list at index 4, the 14..13 list at index 2 and bit 17 ticked give
        ' 4 Or (2 << 13) Or 131072 = 4 + 16384 + 131072 = &H24004.
        WriteRegister(10, reg_int, "")

        Exit Sub

ErrHandler:
        OnErrorEvent()
    End Sub

    ''' <summary>
    ''' Register 11 mixes lists and flags. Bits 7, 8 and 19 have no controls, but the hex box covers
    ''' bits 21..0, so it still shows them.
    ''' </summary>
    Private Sub reg_11_read_and_update_form()
        Dim regAddress As Byte = 11
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg11_2_to_0.SelectedIndex = Get_Bit_Slice(regVal, 2, 0)
        reg11_3.Checked = Get_Bit_Slice(regVal, 3, 3)
        reg11_4.Checked = Get_Bit_Slice(regVal, 4, 4)
        reg11_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg11_6.Checked = Get_Bit_Slice(regVal, 6, 6)

        reg11_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        reg11_10.Checked = Get_Bit_Slice(regVal, 10, 10)
        reg11_11.Checked = Get_Bit_Slice(regVal, 11, 11)

        reg11_14_to_12.SelectedIndex = Get_Bit_Slice(regVal, 14, 12)

        reg11_16_to_15.SelectedIndex = Get_Bit_Slice(regVal, 16, 15)

        reg11_18_to_17.SelectedIndex = Get_Bit_Slice(regVal, 18, 17)

        reg11_21_to_20.SelectedIndex = Get_Bit_Slice(regVal, 21, 20)
        TextBoxReg0Bh.Text = Hex(Get_Bit_Slice(regVal, 21, 0))
    End Sub

    Private Sub cmd_reg_11_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()
    End Sub

    Private Sub cmd_reg_11_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_11_write.Click
        Dim regVal As Integer = 0

        ' Bits 7, 8 and 19 have no controls and are written as 0.
        regVal = regVal Or (reg11_2_to_0.SelectedIndex << 0)
        If reg11_3.Checked Then regVal = regVal Or 1 << 3
        If reg11_4.Checked Then regVal = regVal Or 1 << 4
        If reg11_5.Checked Then regVal = regVal Or 1 << 5
        If reg11_6.Checked Then regVal = regVal Or 1 << 6
        If reg11_9.Checked Then regVal = regVal Or 1 << 9
        If reg11_10.Checked Then regVal = regVal Or 1 << 10
        If reg11_11.Checked Then regVal = regVal Or 1 << 11
        regVal = regVal Or (reg11_14_to_12.SelectedIndex << 12)
        regVal = regVal Or (reg11_16_to_15.SelectedIndex << 15)
        regVal = regVal Or (reg11_18_to_17.SelectedIndex << 17)
        ' The two-bit field at 21..20 sits above the unused bit 19, so its shift is 20, not 19.
        regVal = regVal Or (reg11_21_to_20.SelectedIndex << 20)

        WriteRegister(11, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 12 is one 24-bit number, shown in decimal in the edit box and in hex in the other
    ''' box. Str puts a leading space before a non-negative number, so 1000 shows as " 1000".
    ''' </summary>
    Private Sub reg_12_read_and_update_form()
        Dim regAddress As Byte = 12
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")
        reg12_13_to_0.Text = Str(Get_Bit_Slice(regVal, 23, 0))
        TextBoxReg0Ch.Text = Hex(Get_Bit_Slice(regVal, 23, 0))
    End Sub

    Private Sub cmd_reg_12_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_12_read.Click
        reg_12_read_and_update_form()
    End Sub

    Private Sub cmd_reg_12_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_12_write.Click
        Dim reg As Long = 0

        ' The bounds passed are &H0 and &HFFFFFF (0 to 16777215), the full 24-bit width the read
        ' shows. reg starts at 0 and is written with whatever value the call leaves in it.
        GetLong_from_MaskedTxtBox(reg, False, reg12_13_to_0, &H0, &HFFFFFF, False)

        WriteRegister(12, reg, "")
    End Sub


    ''' <summary>
    ''' Register 15 has a five-bit list field at 4..0, which needs 32 entries to take any value, and
    ''' flags at bits 5 to 9. Its hex box covers only bits 9..0.
    ''' </summary>
    Private Sub reg_15_read_and_update_form()
        Dim regAddress As Byte = 15
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg15_4_to_0.SelectedIndex = Get_Bit_Slice(regVal, 4, 0)
        reg15_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg15_6.Checked = Get_Bit_Slice(regVal, 6, 6)
        reg15_7.Checked = Get_Bit_Slice(regVal, 7, 7)
        reg15_8.Checked = Get_Bit_Slice(regVal, 8, 8)
        reg15_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        TextBoxReg0Fh.Text = Hex(Get_Bit_Slice(regVal, 9, 0))
    End Sub

    Private Sub cmd_reg_15_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_15_read.Click
        reg_15_read_and_update_form()
    End Sub

    Private Sub cmd_reg_15_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_15_write.Click
        Dim regVal As Integer = 0

        ' For example, index 17 with bits 5 and 9 ticked gives 17 Or 32 Or 512 = 561 = &H231.
        regVal = regVal Or (reg15_4_to_0.SelectedIndex << 0)

        If reg15_5.Checked Then regVal = regVal Or 1 << 5
        If reg15_6.Checked Then regVal = regVal Or 1 << 6
        If reg15_7.Checked Then regVal = regVal Or 1 << 7
        If reg15_8.Checked Then regVal = regVal Or 1 << 8
        If reg15_9.Checked Then regVal = regVal Or 1 << 9

        WriteRegister(15, regVal, "")
    End Sub

    ''' <summary>
    ''' regAddress and regVal are reused for each of the four reads. Each register's controls must
    ''' therefore be filled before the next ReadRegister call overwrites regVal.
    ''' </summary>
    Private Sub reg_16_read_and_update_form()
        Dim regAddress As Byte = 16
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")
        ' The eight-bit field 7..0 goes to a text box in decimal through Str, not to a list.
        reg16_7_to_0.Text = Str(Get_Bit_Slice(regVal, 7, 0))

        reg16_8.Checked = Get_Bit_Slice(regVal, 8, 8)
        TextBoxReg10h.Text = Hex(Get_Bit_Slice(regVal, 8, 0))

        regAddress = 17
        ReadRegister(regAddress, regVal, "") 'update register reading
        reg17_18_to_0.Text = Str(Get_Bit_Slice(regVal, 18, 0))
        reg17_19.Checked = Get_Bit_Slice(regVal, 19, 19)
        ' For registers 17 and 18 the hex box shows all of regVal rather than a slice, so any bits
        ' above the fields also appear there.
        TextBoxReg11h.Text = Hex(regVal)

        regAddress = 18
        ReadRegister(regAddress, regVal, "") 'update register reading
        TextBoxReg12h.Text = Hex(regVal)
        ' Register 18 has only two flags in this window, at bits 0 and 1.
        reg18_0.Checked = Get_Bit_Slice(regVal, 0, 0)
        reg18_1.Checked = Get_Bit_Slice(regVal, 1, 1)

        regAddress = 19
        ReadRegister(regAddress, regVal, "") 'update register reading
        reg19_15_to_0.Text = Str(Get_Bit_Slice(regVal, 15, 0))
        reg19_16.Checked = Get_Bit_Slice(regVal, 16, 16)
        TextBoxReg13h.Text = Hex(Get_Bit_Slice(regVal, 16, 0))
    End Sub

    Private Sub cmd_reg_16_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_16_read.Click
        reg_16_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 17 alone is read here and shown in the same text boxes that the register 16 routine
    ''' fills. This hex box shows only bits 18..0, and the flag at bit 19 is left unchanged.
    ''' </summary>
    Private Sub reg_17_read_and_update_form()
        Dim regAddress As Byte = 17
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "") 'update register reading
        reg17_18_to_0.Text = Str(Get_Bit_Slice(regVal, 18, 0))
        TextBoxReg11h.Text = Hex(Get_Bit_Slice(regVal, 18, 0))
    End Sub

    ''' <summary>
    ''' The handler has no Handles clause, so its declaration binds it to no control event.
    ''' </summary>
    Private Sub cmd_reg_17_read_Click(sender As Object, e As System.EventArgs)
        reg_17_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 19 is read the same way as the last step of the register 16 routine: a 16-bit field
    ''' 15..0 in decimal text and a flag at bit 16.
    ''' </summary>
    Private Sub reg_19_read_and_update_form()
        Dim regAddress As Byte = 19
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "") 'update register reading
        reg19_15_to_0.Text = Str(Get_Bit_Slice(regVal, 15, 0))
        reg19_16.Checked = Get_Bit_Slice(regVal, 16, 16)
        TextBoxReg13h.Text = Hex(Get_Bit_Slice(regVal, 16, 0))
    End Sub

    ''' <summary>
    ''' Like the register 17 handler, this one is declared without a Handles clause.
    ''' </summary>
    Private Sub cmd_reg_19_read_Click(sender As Object, e As System.EventArgs)
        reg_19_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 20 has a flag at bit 0, a three-bit field 3..1 shown as decimal text, and flags at
    ''' bits 4 to 6.
    ''' </summary>
    Private Sub reg_20_read_and_update_form()
        Dim regAddress As Byte = 20
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "") 'update register reading
        reg20_0.Checked = Get_Bit_Slice(regVal, 0, 0)
        ' The slice 3..1 already has the field shifted down to bit 0: a register value of &HB
        ' gives 5 here.
        reg20_3_to_1.Text = Str(Get_Bit_Slice(regVal, 3, 1))
        reg20_4.Checked = Get_Bit_Slice(regVal, 4, 4)
        reg20_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg20_6.Checked = Get_Bit_Slice(regVal, 6, 6)
        TextBoxReg14h.Text = Hex(Get_Bit_Slice(regVal, 6, 0))
    End Sub

    Private Sub cmd_reg_20_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_20_read.Click
        reg_20_read_and_update_form()
    End Sub

    Private Sub cmd_reg_20_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_20_write.Click
        Dim regVal As Integer = 0

        If reg20_0.Checked Then regVal = regVal Or 1 << 0
        Dim tmp As Long
        ' The text is parsed into tmp with bounds 0 and 7, the range of a three-bit field. tmp is
        ' a Long declared without a value, so it stays 0 unless GetLong_from_TxtBox sets it.
        GetLong_from_TxtBox(tmp, False, reg20_3_to_1, &H0, &H7, False)
        ' Shifting by 1 puts the field back at bits 3..1: tmp 5 becomes 10, and with bit 0 ticked
        ' the total is 11, &HB, which matches the read example.
        regVal = regVal Or (tmp << 1)
        If reg20_4.Checked Then regVal = regVal Or 1 << 4
        If reg20_5.Checked Then regVal = regVal Or 1 << 5
        If reg20_6.Checked Then regVal = regVal Or 1 << 6

        WriteRegister(20, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 21 has a flag at bit 0, a five-bit field 5..1 as decimal text, a three-bit list
    ''' field 8..6 and a flag at bit 9.
    ''' </summary>
    Private Sub reg_21_read_and_update_form()
        Dim regAddress As Byte = 21
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "") 'update register reading
        reg21_0.Checked = Get_Bit_Slice(regVal, 0, 0)
        reg21_5_to_1.Text = Str(Get_Bit_Slice(regVal, 5, 1))
        reg21_8_to_6.SelectedIndex = Get_Bit_Slice(regVal, 8, 6)
        reg21_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        TextBoxReg15h.Text = Hex(Get_Bit_Slice(regVal, 9, 0))
    End Sub

    Private Sub cmd_reg_21_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_21_read.Click
        reg_21_read_and_update_form()
    End Sub

    Private Sub cmd_reg_21_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_21_write.Click
        Dim regVal As Integer = 0

        If reg21_0.Checked Then regVal = regVal Or 1 << 0
        Dim tmp As Long
        ' The bounds 0 to &H1F (31) match the five bits 5..1.
        GetLong_from_TxtBox(tmp, False, reg21_5_to_1, &H0, &H1F, False)
        ' For example, tmp 31 shifts to 62, setting bits 5..1. The 8..6 list at index 4 adds 256
        ' and bit 9 adds 512, for a total of 830, &H33E.
        regVal = regVal Or (tmp << 1)
        regVal = regVal Or (reg21_8_to_6.SelectedIndex << 6)
        If reg21_9.Checked Then regVal = regVal Or 1 << 9

        WriteRegister(21, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 22 has a six-bit field 5..0 as decimal text, two two-bit list fields, and bit 10.
    ''' Bit 10 is held by a list rather than a check box, so that list's index is the bit's value, 0
    ''' or 1.
    ''' </summary>
    Private Sub reg_22_read_and_update_form()
        Dim regAddress As Byte = 22
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")
        reg22_5_to_0.Text = Str(Get_Bit_Slice(regVal, 5, 0))
        reg22_7_to_6.SelectedIndex = Get_Bit_Slice(regVal, 7, 6)
        reg22_9_to_8.SelectedIndex = Get_Bit_Slice(regVal, 9, 8)
        reg22_10.SelectedIndex = Get_Bit_Slice(regVal, 10, 10)
        TextBoxReg16h.Text = Hex(Get_Bit_Slice(regVal, 10, 0))
    End Sub

    Private Sub cmd_reg_22_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_22_read.Click
        reg_22_read_and_update_form()
    End Sub

    Private Sub cmd_reg_22_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_22_write.Click
        Dim regVal As Integer = 0

        ' tmp takes regVal, which is 0 here, so if GetLong_from_TxtBox leaves tmp unchanged the
        ' field is written as 0.
        Dim tmp As Long = regVal
        ' The bounds passed are 0 and &H3F (63). The field sits at bit 0, so the value needs no
        ' shift.
        GetLong_from_TxtBox(tmp, False, reg22_5_to_0, &H0, &H3F, False)
        regVal = tmp
        regVal = regVal Or (reg22_7_to_6.SelectedIndex << 6)
        regVal = regVal Or (reg22_9_to_8.SelectedIndex << 8)
        ' Index 1 in the bit-10 list sets &H400; a larger index would spill into bit 11 and above.
        regVal = regVal Or (reg22_10.SelectedIndex << 10)

        WriteRegister(22, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 23 is nineteen separate flags, bits 0 to 18, one check box each; the hex box shows
    ''' all nineteen.
    ''' </summary>
    Private Sub reg_23_read_and_update_form()
        Dim regAddress As Byte = 23
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg23_0.Checked = Get_Bit_Slice(regVal, 0, 0)
        reg23_1.Checked = Get_Bit_Slice(regVal, 1, 1)
        reg23_2.Checked = Get_Bit_Slice(regVal, 2, 2)
        reg23_3.Checked = Get_Bit_Slice(regVal, 3, 3)
        reg23_4.Checked = Get_Bit_Slice(regVal, 4, 4)
        reg23_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg23_6.Checked = Get_Bit_Slice(regVal, 6, 6)
        reg23_7.Checked = Get_Bit_Slice(regVal, 7, 7)
        reg23_8.Checked = Get_Bit_Slice(regVal, 8, 8)
        reg23_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        reg23_10.Checked = Get_Bit_Slice(regVal, 10, 10)
        reg23_11.Checked = Get_Bit_Slice(regVal, 11, 11)
        reg23_12.Checked = Get_Bit_Slice(regVal, 12, 12)
        reg23_13.Checked = Get_Bit_Slice(regVal, 13, 13)
        reg23_14.Checked = Get_Bit_Slice(regVal, 14, 14)
        reg23_15.Checked = Get_Bit_Slice(regVal, 15, 15)
        reg23_16.Checked = Get_Bit_Slice(regVal, 16, 16)
        reg23_17.Checked = Get_Bit_Slice(regVal, 17, 17)
        reg23_18.Checked = Get_Bit_Slice(regVal, 18, 18)
        TextBoxReg17h.Text = Hex(Get_Bit_Slice(regVal, 18, 0))
    End Sub

    Private Sub cmd_reg_23_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_23_read.Click
        reg_23_read_and_update_form()
    End Sub

    Private Sub cmd_reg_23_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_23_write.Click
        Dim regVal As Integer = 0

        ' The flags have no gaps, and bits above 18 are written as 0. For example, bits 0, 4 and
        ' 18 ticked give 1 + 16 + 262144 = &H40011.
        If reg23_0.Checked Then regVal = regVal Or 1 << 0
        If reg23_1.Checked Then regVal = regVal Or 1 << 1
        If reg23_2.Checked Then regVal = regVal Or 1 << 2
        If reg23_3.Checked Then regVal = regVal Or 1 << 3
        If reg23_4.Checked Then regVal = regVal Or 1 << 4
        If reg23_5.Checked Then regVal = regVal Or 1 << 5
        If reg23_6.Checked Then regVal = regVal Or 1 << 6
        If reg23_7.Checked Then regVal = regVal Or 1 << 7
        If reg23_8.Checked Then regVal = regVal Or 1 << 8
        If reg23_9.Checked Then regVal = regVal Or 1 << 9
        If reg23_10.Checked Then regVal = regVal Or 1 << 10
        If reg23_11.Checked Then regVal = regVal Or 1 << 11
        If reg23_12.Checked Then regVal = regVal Or 1 << 12
        If reg23_13.Checked Then regVal = regVal Or 1 << 13
        If reg23_14.Checked Then regVal = regVal Or 1 << 14
        If reg23_15.Checked Then regVal = regVal Or 1 << 15
        If reg23_16.Checked Then regVal = regVal Or 1 << 16
        If reg23_17.Checked Then regVal = regVal Or 1 << 17
        If reg23_18.Checked Then regVal = regVal Or 1 << 18

        WriteRegister(23, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 24 has a three-bit list field at 2..0 and flags at bits 3 to 14.
    ''' </summary>
    Private Sub reg_24_read_and_update_form()
        Dim regAddress As Byte = 24
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg24_2_to_0.SelectedIndex = Get_Bit_Slice(regVal, 2, 0)
        reg24_3.Checked = Get_Bit_Slice(regVal, 3, 3)
        reg24_4.Checked = Get_Bit_Slice(regVal, 4, 4)
        reg24_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg24_6.Checked = Get_Bit_Slice(regVal, 6, 6)
        reg24_7.Checked = Get_Bit_Slice(regVal, 7, 7)
        reg24_8.Checked = Get_Bit_Slice(regVal, 8, 8)
        reg24_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        reg24_10.Checked = Get_Bit_Slice(regVal, 10, 10)
        reg24_11.Checked = Get_Bit_Slice(regVal, 11, 11)
        reg24_12.Checked = Get_Bit_Slice(regVal, 12, 12)
        reg24_13.Checked = Get_Bit_Slice(regVal, 13, 13)
        reg24_14.Checked = Get_Bit_Slice(regVal, 14, 14)
        TextBoxReg18h.Text = Hex(Get_Bit_Slice(regVal, 14, 0))
    End Sub

    Private Sub cmd_reg_24_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_24_read.Click
        reg_24_read_and_update_form()
    End Sub

    Private Sub cmd_reg_24_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_24_write.Click
        Dim regVal As Integer = 0

        ' For example, index 6 with bit 14 ticked gives 6 Or 16384 = &H4006.
        regVal = regVal Or (reg24_2_to_0.SelectedIndex << 0)
        If reg24_3.Checked Then regVal = regVal Or 1 << 3
        If reg24_4.Checked Then regVal = regVal Or 1 << 4
        If reg24_5.Checked Then regVal = regVal Or 1 << 5
        If reg24_6.Checked Then regVal = regVal Or 1 << 6
        If reg24_7.Checked Then regVal = regVal Or 1 << 7
        If reg24_8.Checked Then regVal = regVal Or 1 << 8
        If reg24_9.Checked Then regVal = regVal Or 1 << 9
        If reg24_10.Checked Then regVal = regVal Or 1 << 10
        If reg24_11.Checked Then regVal = regVal Or 1 << 11
        If reg24_12.Checked Then regVal = regVal Or 1 << 12
        If reg24_13.Checked Then regVal = regVal Or 1 << 13
        If reg24_14.Checked Then regVal = regVal Or 1 << 14

        WriteRegister(24, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 25 is sixteen flags, bits 15..0, each read into its own check box.
    ''' </summary>
    Private Sub reg_25_read_and_update_form()
        Dim regAddress As Byte = 25
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")

        reg25_0.Checked = Get_Bit_Slice(regVal, 0, 0)
        reg25_1.Checked = Get_Bit_Slice(regVal, 1, 1)
        reg25_2.Checked = Get_Bit_Slice(regVal, 2, 2)
        reg25_3.Checked = Get_Bit_Slice(regVal, 3, 3)
        reg25_4.Checked = Get_Bit_Slice(regVal, 4, 4)
        reg25_5.Checked = Get_Bit_Slice(regVal, 5, 5)
        reg25_6.Checked = Get_Bit_Slice(regVal, 6, 6)
        reg25_7.Checked = Get_Bit_Slice(regVal, 7, 7)
        reg25_8.Checked = Get_Bit_Slice(regVal, 8, 8)
        reg25_9.Checked = Get_Bit_Slice(regVal, 9, 9)
        reg25_10.Checked = Get_Bit_Slice(regVal, 10, 10)
        reg25_11.Checked = Get_Bit_Slice(regVal, 11, 11)
        reg25_12.Checked = Get_Bit_Slice(regVal, 12, 12)
        reg25_13.Checked = Get_Bit_Slice(regVal, 13, 13)
        reg25_14.Checked = Get_Bit_Slice(regVal, 14, 14)
        reg25_15.Checked = Get_Bit_Slice(regVal, 15, 15)
        TextBoxReg19h.Text = Hex(Get_Bit_Slice(regVal, 15, 0))
    End Sub

    Private Sub cmd_reg_25_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_25_read.Click
        reg_25_read_and_update_form()
    End Sub

    Private Sub cmd_reg_25_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_25_write.Click
        Dim regVal As Integer = 0

        ' One check box per bit, 15..0; higher bits are written as 0.
        If reg25_0.Checked Then regVal = regVal Or 1 << 0
        If reg25_1.Checked Then regVal = regVal Or 1 << 1
        If reg25_2.Checked Then regVal = regVal Or 1 << 2
        If reg25_3.Checked Then regVal = regVal Or 1 << 3
        If reg25_4.Checked Then regVal = regVal Or 1 << 4
        If reg25_5.Checked Then regVal = regVal Or 1 << 5
        If reg25_6.Checked Then regVal = regVal Or 1 << 6
        If reg25_7.Checked Then regVal = regVal Or 1 << 7
        If reg25_8.Checked Then regVal = regVal Or 1 << 8
        If reg25_9.Checked Then regVal = regVal Or 1 << 9
        If reg25_10.Checked Then regVal = regVal Or 1 << 10
        If reg25_11.Checked Then regVal = regVal Or 1 << 11
        If reg25_12.Checked Then regVal = regVal Or 1 << 12
        If reg25_13.Checked Then regVal = regVal Or 1 << 13
        If reg25_14.Checked Then regVal = regVal Or 1 << 14
        If reg25_15.Checked Then regVal = regVal Or 1 << 15

        WriteRegister(25, regVal, "")
    End Sub

    ''' <summary>
    ''' Register 26 is one 24-bit number, shown in hex in both the edit box and the display box.
    ''' </summary>
    Private Sub reg_26_read_and_update_form()
        Dim regAddress As Byte = 26
        Dim regVal As ULong

        ReadRegister(regAddress, regVal, "")
        ' All 24 bits, in hex.
        reg26_23_to_0.Text = Hex(Get_Bit_Slice(regVal, 23, 0))
        TextBoxReg1Ah.Text = Hex(Get_Bit_Slice(regVal, 23, 0))
    End Sub

    Private Sub cmd_reg_26_read_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_26_read.Click
        reg_26_read_and_update_form()
    End Sub

    Private Sub cmd_reg_26_write_Click(sender As Object, e As System.EventArgs) Handles cmd_reg_26_write.Click
        ' regVal is a Long, so &HFFFFFF, the top of the allowed range, fits without becoming
        ' negative.
        Dim regVal As Long = 0

        ' The box holds hex digits, as the read shows them; the bounds are the 24 bits.
        GetLong_from_TxtBox(regVal, True, reg26_23_to_0, &H0, &HFFFFFF, False)

        WriteRegister(26, regVal, "")
    End Sub

    ''' <summary>
    ''' Reads every register that has controls on this window, in address order, between BEGIN and
    ''' END lines in the history. Register 16's routine also reads 17, 18 and 19.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()
        ' Me.Text, the window title, starts both history lines, so the BEGIN and END markers show
        ' which window made the reads.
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
        ' The sequence steps from 12 to 15 and from 16 to 20.
        reg_15_read_and_update_form()
        reg_16_read_and_update_form()
        reg_20_read_and_update_form()
        reg_21_read_and_update_form()
        reg_22_read_and_update_form()
        reg_23_read_and_update_form()
        reg_24_read_and_update_form()
        reg_25_read_and_update_form()
        reg_26_read_and_update_form()
        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - END --------")
    End Sub

    ''' <summary>
    ''' The button delegates to the public routine, so a click logs the same BEGIN and END lines.
    ''' </summary>
    Private Sub cmd_read_all_Click(sender As Object, e As System.EventArgs) Handles cmd_read_all.Click
        Read_All_Regs_and_Update_Form()
    End Sub

    Private Sub Button_Clear_Reg_History_Click(sender As Object, e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        ' Clears the stored history and the history window's text together.
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    ''' <summary>
    ''' The main interface form is shown through its default instance and then brought in front of
    ''' the other windows.
    ''' </summary>
    Private Sub cmd_open_Main_Click(sender As Object, e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

End Class
