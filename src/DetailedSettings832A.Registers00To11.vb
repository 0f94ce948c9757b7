' Mirrors a device's numbered registers onto form controls and back, one read and one write path
' per register. Each read routine fetches a register's value through ReadRegister and then spreads
' its bit fields over checkboxes, combo box indices and text boxes. Each write handler rebuilds
' the value from the same controls at the same bit positions and passes it to WriteRegister, so a
' read followed by a write returns the same field values. Register 4 also converts between a
' 24-bit hex value and a fraction. Writing register 3 also rewrites register 4, and writing
' register 9 then runs the leak settings.
Partial Public Class DetailedSettings832A
    Inherits System.Windows.Forms.Form


    'REG 1

    Private Sub reg_01_read_and_update_form()

        Dim reg_address As Integer = 1
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")
        ' Each single-bit slice is assigned straight to Checked, so a result of 1 checks the box
        ' and 0 clears it.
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

    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click

        reg_01_read_and_update_form()

    End Sub

    'REG 9

    Private Sub reg_09_read_and_update_form()

        Dim reg_address As Integer = 9
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")

        ' SelectedIndex takes the raw field value, so each combo box needs at least as many items
        ' as the field has values: 128 items for this 7-bit field, because field value 127 selects
        ' index 127.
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

    'REG 11
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        ' Needed because CInt(True) is -1 in Visual Basic, and shifting -1 left would set every
        ' higher bit instead of just one.
        Bool_to_Int = 0
        If bool Then Bool_to_Int = 1
    End Function

    Private Function Word_to_Subword(ByVal word As Long, ByVal highbit As Integer, ByVal lowbit As Integer) As Long
        ' The mask has one bit for each position from lowbit to highbit. For example, word &HAB
        ' (171) with highbit 7 and lowbit 4 gives mask (1 << 4) - 1 = 15, and 171 >> 4 = 10, so
        ' the result is 10 And 15 = 10.
        Dim bitmask As Integer
        bitmask = ((1 << (highbit - lowbit + 1)) - 1)
        Word_to_Subword = ((word >> lowbit) And bitmask)
    End Function


    Private Sub reg_11_read_and_update_form()

        Dim reg_address As Integer = 11
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")

        ' Register 11 mixes multi-bit selectors with single flags; bit 19 has no control here.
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
        Reg11_22.Checked = Get_Bit_Slice(reg_data, 22, 22)

    End Sub

    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click

        reg_11_read_and_update_form()

    End Sub


    'REG 6

    Private Sub reg_06_read_and_update_form()

        Dim reg_address As Integer = 6
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")

        ' Each 2-bit field fills a combo box with four entries, and each 3-bit field fills one
        ' with eight.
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

    'REG 4

    Private Sub reg_04_read_and_update_form()

        Dim addr As Integer = 4
        Dim data As Long

        ReadRegister(addr, data, "")

        ' The raw register value is shown in hex, and the line below derives the matching fraction
        ' from it.
        reg04_23_to_0.Text = Hex$(data)

        ' The value is read as a 24-bit fraction of one: dividing by &H1000000 (16777216) turns
        ' &H800000 into 0.5 and &HFFFFFF into just under 1.
        reg04_23_to_0frac.Text = data / &H1000000

    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click

        reg_04_read_and_update_form()

    End Sub

    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        On Error GoTo errhandler

        Dim tmp As Double
        ' Converts the hex text box back into a fraction using the same 2^24 scale as the read
        ' routine, so the two boxes agree without reading the device again.
        tmp = Convert_ASCII_To_Integer(reg04_23_to_0.Text) / &H1000000
        reg04_23_to_0frac.Text = tmp

        Exit Sub
errhandler:
        ErrorMessages.OnErrorEvent()

    End Sub

    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        On Error GoTo errhandler

        Dim tmp As Integer
        ' The inverse of the hex-to-fraction button: 0.25 * 16777216 = 4194304 = &H400000. CInt
        ' rounds to the nearest whole number, so fractions finer than 1/2^24 are lost. Text that
        ' isn't numeric raises an error, which goes to errhandler.
        tmp = CInt(reg04_23_to_0frac.Text * &H1000000)
        reg04_23_to_0.Text = Hex$(tmp)

        Exit Sub
errhandler:
        ErrorMessages.OnErrorEvent()


    End Sub

    'REG 3

    Private Sub reg_03_read_and_update_form()

        Dim addr As Integer = 3
        Dim data As Long

        ReadRegister(addr, data, "")


        ' Register 3 is shown as a decimal count taken from its low 19 bits (0 to 524287); any
        ' higher bits are dropped.
        reg03_18_to_0.Text = Str(Get_Bit_Slice(data, 18, 0))

    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click

        reg_03_read_and_update_form()

    End Sub


    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click

        Dim reg_address As Integer = 1
        Dim reg_data As Integer = 0

        ' Shift binds tighter than Or in Visual Basic, so each line ORs in one bit, as in reg_data
        ' Or (1 << n). Bits 10 and above stay zero.
        If reg01_0.Checked Then reg_data = reg_data Or 1 << 0
        If reg01_1.Checked Then reg_data = reg_data Or 1 << 1
        If reg01_2.Checked Then reg_data = reg_data Or 1 << 2
        If reg01_3.Checked Then reg_data = reg_data Or 1 << 3
        If reg01_4.Checked Then reg_data = reg_data Or 1 << 4
        If reg01_5.Checked Then reg_data = reg_data Or 1 << 5
        If reg01_6.Checked Then reg_data = reg_data Or 1 << 6
        If reg01_7.Checked Then reg_data = reg_data Or 1 << 7
        If reg01_8.Checked Then reg_data = reg_data Or 1 << 8
        If reg01_9.Checked Then reg_data = reg_data Or 1 << 9

        WriteRegister(reg_address, reg_data, "")

    End Sub

    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
        Dim reg_address As Integer = 9
        Dim reg_data As Integer = 0

        ' The combo box indices are packed back into the same fields the read routine used. For
        ' example, indices 3, 5 and 1 give 3 Or 640 Or 16384 = 17027.
        reg_data = reg_data Or (reg09_6_to_0.SelectedIndex << 0)
        reg_data = reg_data Or (reg09_13_to_7.SelectedIndex << 7)
        reg_data = reg_data Or (reg09_20_to_14.SelectedIndex << 14)

        If reg09_21.Checked Then reg_data = reg_data Or (1 << 21)
        If reg09_22.Checked Then reg_data = reg_data Or (1 << 22)
        If reg09_23.Checked Then reg_data = reg_data Or (1 << 23)

        ' The register is written before the leak settings run, so those calls act after the new
        ' register value is in place.
        WriteRegister(reg_address, reg_data, "")

        ' Blank or non-numeric text falls back to "0.0", so the CDbl calls below always get a
        ' number. Or evaluates both sides, and IsNumeric already rejects an empty string.
        If Not IsNumeric(txtVCOcycles.Text) Or txtVCOcycles.Text = "" Then
            txtVCOcycles.Text = "0.0"
        End If


        ' In auto mode the handler turns automatic leak adjustment on with the cycle count, calls
        ' set_leak(0), and then re-reads register 9 so the form shows the register as it stands
        ' after those calls.
        If chkAutoLeakAdj.Checked Then
            Mod_REGSET_BELNODEX.set_leak_auto(True, CDbl(txtVCOcycles.Text))
            Mod_REGSET_BELNODEX.set_leak(0)
            reg_09_read_and_update_form()
        Else

            ' In manual mode automatic adjustment is turned off. The cycle count is still passed,
            ' and register 9 is not read again.
            Mod_REGSET_BELNODEX.set_leak_auto(False, CDbl(txtVCOcycles.Text))


        End If

    End Sub

    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        On Error GoTo errhandler

        Dim reg_address As Integer = 6
        ' A Long accumulator with Bool_to_Int keeps each flag to exactly one bit. This differs
        ' from the If ... Checked style used for the other registers, but it builds the same kind
        ' of value.
        Dim reg_data As Long = 0

        reg_data = reg_data Or (reg06_1_to_0.SelectedIndex << 0)
        reg_data = reg_data Or (reg06_3_to_2.SelectedIndex << 2)
        reg_data = reg_data Or (reg06_6_to_4.SelectedIndex << 4)
        reg_data = reg_data Or (Bool_to_Int(reg06_7.Checked) << 7)
        reg_data = reg_data Or (Bool_to_Int(reg06_8.Checked) << 8)
        reg_data = reg_data Or (Bool_to_Int(reg06_9.Checked) << 9)
        reg_data = reg_data Or (Bool_to_Int(reg06_10.Checked) << 10)
        reg_data = reg_data Or (Bool_to_Int(reg06_11.Checked) << 11)
        reg_data = reg_data Or (Bool_to_Int(reg06_12.Checked) << 12)
        reg_data = reg_data Or (Bool_to_Int(reg06_13.Checked) << 13)
        reg_data = reg_data Or (reg06_15_to_14.SelectedIndex << 14)
        reg_data = reg_data Or (reg06_17_to_16.SelectedIndex << 16)
        reg_data = reg_data Or (Bool_to_Int(reg06_18.Checked) << 18)
        reg_data = reg_data Or (reg06_20_to_19.SelectedIndex << 19)
        reg_data = reg_data Or (Bool_to_Int(reg06_21.Checked) << 21)
        reg_data = reg_data Or (Bool_to_Int(reg06_22.Checked) << 22)

        WriteRegister(reg_address, reg_data, "")

        Exit Sub
errhandler:
        ErrorMessages.OnErrorEvent()

    End Sub


    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click

        Dim reg_address As Integer = 4
        Dim reg_data As Integer = 0

        ' Register 4 takes the full 24-bit range, 0 to &HFFFFFF, from the hex text box the read
        ' routine fills. The value is written whether or not it was edited through the fraction
        ' buttons.
        GetLong_from_MaskedTxtBox(reg_data, True, reg04_23_to_0, 0, &HFFFFFF, False)

        WriteRegister(reg_address, reg_data, "")

    End Sub
    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click

        Dim reg_address As Integer = 3
        Dim reg_data As Integer

        ' Accepts a 19-bit value (0 to &H7FFFF), matching the slice that the register 3 read
        ' routine displays.
        GetLong_from_MaskedTxtBox(reg_data, False, reg03_18_to_0, 0, &H7FFFF, False)

        WriteRegister(reg_address, reg_data, "")

        ' After register 3, register 4 is written again from its own text box, using the same call
        ' and range as the register 4 write button. Pressing this button therefore commits both
        ' registers in that order.
        GetLong_from_MaskedTxtBox(reg_data, True, reg04_23_to_0, 0, &HFFFFFF, False)

        WriteRegister(4, reg_data, "")

    End Sub

    Public Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click

        ' Public so code outside this form can refresh every register display at once.
        Read_All_Regs_and_Update_Form()

    End Sub


    Private Function ReadRegister_tmp(ByVal address As Byte, ByRef data As String) As Object
        ' Works against an in-memory table indexed by address instead of a device. It returns the
        ' stored value as hex text and always returns 1.
        data = Hex$(dummy_reg_table_for_testing_without_device(address))
        ReadRegister_tmp = 1
    End Function

    Private Function WriteRegister_tmp(ByVal address As Byte, ByVal data As Integer) As Object
        ' Stores the value in the same in-memory table that ReadRegister_tmp reads, so a write
        ' then a read at one address gives back the written value.
        dummy_reg_table_for_testing_without_device(address) = data
        WriteRegister_tmp = 1
    End Function

    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        ' Shows the default instance of the main interface form; this form stays open.
        Frm_BelnoDex_Interface.Show()
    End Sub

    'reg 2
    Private Sub reg_02_read_and_update_form()

        Dim addr As Integer = 2
        Dim data As Long

        ReadRegister(addr, data, "")


        ' Register 2 is shown as a decimal count from its low 14 bits (0 to 16383).
        reg02_13_to_0.Text = Str(Get_Bit_Slice(data, 13, 0))

    End Sub

    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click

        reg_02_read_and_update_form()

    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click

        Dim reg_address As Integer = 2
        Dim reg_data As Integer

        ' Unlike most registers, the lower bound here is 1, so the accepted range is 1 to &H3FFF
        ' (16383).
        GetLong_from_MaskedTxtBox(reg_data, False, reg02_13_to_0, 1, &H3FFF, False)


        WriteRegister(reg_address, reg_data, "")

    End Sub

    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click

        Dim reg_address As Integer = 11
        Dim reg_data As Integer = 0

        reg_data = reg_data Or (reg11_2_to_0.SelectedIndex << 0)
        If reg11_3.Checked Then reg_data = reg_data Or (1 << 3)
        If reg11_4.Checked Then reg_data = reg_data Or (1 << 4)
        If reg11_5.Checked Then reg_data = reg_data Or (1 << 5)
        If reg11_6.Checked Then reg_data = reg_data Or (1 << 6)
        reg_data = reg_data Or (reg11_8_to_7.SelectedIndex << 7)
        If reg11_9.Checked Then reg_data = reg_data Or (1 << 9)
        If reg11_10.Checked Then reg_data = reg_data Or (1 << 10)
        If reg11_11.Checked Then reg_data = reg_data Or (1 << 11)
        reg_data = reg_data Or (reg11_14_to_12.SelectedIndex << 12)
        reg_data = reg_data Or (reg11_16_to_15.SelectedIndex << 15)
        reg_data = reg_data Or (reg11_18_to_17.SelectedIndex << 17)
        reg_data = reg_data Or (reg11_21_to_20.SelectedIndex << 20)
        If Reg11_22.Checked Then reg_data = reg_data Or (1 << 22)

        WriteRegister(reg_address, reg_data, "")

    End Sub

    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click

        Dim reg_address As Integer = 0
        Dim reg_data As Integer = 0

        ' The only control for register 0 sets bit 5, and every other bit is written as zero.
        ' Activate_87797 is called after the write in either case.
        If reg00_0.Checked Then reg_data = reg_data Or 1 << 5

        WriteRegister(reg_address, reg_data, "")

        Activate_87797()

    End Sub


    'REG 5

    Private Sub reg_05_read_and_update_form()

        Dim addr As Integer = 5
        Dim data As Long

        ReadRegister(addr, data, "")


        ' Three packed numeric fields are shown as decimal text: bits 2..0 (0 to 7), bits 6..3 (0
        ' to 15) and bits 15..7 (0 to 511).
        reg05_2_to_0.Text = Str(Get_Bit_Slice(data, 2, 0))
        reg05_6_to_3.Text = Str(Get_Bit_Slice(data, 6, 3))
        reg05_15_to_7.Text = Str(Get_Bit_Slice(data, 15, 7))

    End Sub

    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click

        reg_05_read_and_update_form()

    End Sub


    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click


        Dim reg_address As Integer = 5
        Dim reg_data As Integer = 0
        Dim part2, part3, part4 As Long


        ' Each part's range matches its field width, so no field spills into the next one when
        ' shifted below.
        GetLong_from_MaskedTxtBox(part2, False, reg05_2_to_0, 0, 7, False)
        GetLong_from_MaskedTxtBox(part3, False, reg05_6_to_3, 0, 15, False)
        GetLong_from_MaskedTxtBox(part4, False, reg05_15_to_7, 0, 511, False)

        ' Example: parts 5, 2 and 1 give 5 Or (2 << 3) Or (1 << 7) = 5 + 16 + 128 = 149.
        reg_data = reg_data Or (part2 << 0)
        reg_data = reg_data Or (part3 << 3)
        reg_data = reg_data Or (part4 << 7)


        WriteRegister(reg_address, reg_data, "")

    End Sub

    'REG 7

    Private Sub reg_07_read_and_update_form()

        Dim reg_address As Integer = 7
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")
        ' Register 7 has a 3-bit selector at bits 2..0, flags at bits 3 to 6, a 3-bit selector at
        ' bits 9..7, a 2-bit selector at bits 11..10, and flags at bits 12 and 13.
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
        ' Any runtime error in this handler, such as a control value that can't be converted,
        ' jumps to errhandler and is reported through ErrorMessages. Exit Sub keeps the normal
        ' path from running into that handler.
        On Error GoTo errhandler


        Dim reg_address As Integer = 7
        Dim reg_data As Integer = 0


        ' The selector fields are packed first and the flags after; because every field has its
        ' own bits, the order of the Or steps doesn't change the result.
        reg_data = reg_data Or (reg07_2_to_0.SelectedIndex << 0)
        reg_data = reg_data Or (reg07_9_to_7.SelectedIndex << 7)
        reg_data = reg_data Or (reg07_11_to_10.SelectedIndex << 10)

        If reg07_3.Checked Then reg_data = reg_data Or (1 << 3)
        If reg07_4.Checked Then reg_data = reg_data Or (1 << 4)
        If reg07_5.Checked Then reg_data = reg_data Or (1 << 5)
        If reg07_6.Checked Then reg_data = reg_data Or (1 << 6)

        If reg07_12.Checked Then reg_data = reg_data Or (1 << 12)
        If reg07_13.Checked Then reg_data = reg_data Or (1 << 13)

        WriteRegister(reg_address, reg_data, "")

        Exit Sub
errhandler:
        ErrorMessages.OnErrorEvent()


    End Sub

    'REG 8

    Private Sub reg_08_read_and_update_form()

        Dim reg_address As Integer = 8
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")
        ' Bits 0 through 11 are single flags, bits 14..12 and 17..15 are 3-bit selectors needing
        ' eight combo entries each, and bits 18 through 21 are flags again.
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
