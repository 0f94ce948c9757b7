' Mirrors registers 4 through 22 onto this form's controls and back. Each read routine fetches one
' register through Generic_RW_Regs.ReadRegister and cuts the value into bit fields with
' Get_Bit_Slice. A single bit sets a check box, a multi-bit code sets a combo box SelectedIndex,
' and a numeric field sets a text box; each Read button handler just calls the routine. Each Write
' handler starts from zero, ORs every control's value back in at the field's low bit position and
' passes the result to Generic_RW_Regs.WriteRegister, so the read and write code for one register
' must use the same bit positions. Register 4 also has two buttons that convert between its hex
' text and a fraction of 2^24, and the register 16 read routine refreshes registers 17, 18 and 19
' as well.
Partial Public Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows register 4 in two forms: as hex digits in reg04_23_to_0 and as that value divided by
    ''' 2^24 in reg04_23_to_0frac, so a 24-bit value reads as a fraction from 0 up to just under 1.
    ''' </summary>
    Private Sub reg_04_read_and_update_form()
        Dim reg4_content As Long

        Generic_RW_Regs.ReadRegister(4, reg4_content, "")

        ' Hex gives upper-case digits with no prefix and no leading zeros, e.g. 4194304 shows as
        ' 400000.
        Me.reg04_23_to_0.Text = Hex(reg4_content)
        Dim temp As Object
        ' 16777216 is 2^24; for example &H400000 (4194304) / 16777216 = 0.25 and &HC00000
        ' (12582912) gives 0.75. The division yields a Double, which the Object variable holds
        ' until CStr formats it.
        temp = reg4_content / 16777216.0#
        Me.reg04_23_to_0frac.Text = CStr(temp)

    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Only the hex box is read here. A value typed into the fraction box reaches the register only
    ''' after the fraction-to-hex button has copied it into the hex box.
    ''' </summary>
    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
        Dim reg4_content As Integer
        reg4_content = 0

        ' The upper limit evaluates to 2^24 - 1 = 16777215, the largest value a 24-bit field
        ' holds. Unlike the handlers for registers 6, 7 and 10, no On Error trap is set here, so a
        ' run-time error leaves this handler.
        GetLong_from_MaskedTxtBox(reg4_content, True, reg04_23_to_0, 0, 2 ^ (23 - 0 + 1) - 1, False)
        Generic_RW_Regs.WriteRegister(4, reg4_content, "")

    End Sub

    ''' <summary>
    ''' Converts the fraction text back to a register value. The number is multiplied by 2^24 and
    ''' rounded by CInt to the nearest integer, with a tie at .5 going to the even neighbour, and
    ''' the result is shown as hex. For example 0.5 becomes 8388608 and shows as 800000. CDbl parses
    ''' with the current culture's decimal separator.
    ''' </summary>
    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        ' Text that is not a number, or a product outside the Integer range, raises a run-time
        ' error that lands on the label below. The label calls OnErrorEvent and leaves the hex box
        ' unchanged.
        On Error GoTo err_ascii_hex_frac

        Dim result As Integer
        result = CInt(CDbl(reg04_23_to_0frac.Text) * 16777216.0#)
        reg04_23_to_0.Text = Hex(result)
        Exit Sub
err_ascii_hex_frac:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Works the other way from the fraction-to-hex button: the hex box text goes through
    ''' Convert_ASCII_To_Integer and is divided by 2^24, so a result of 12582912 from that call
    ''' shows as 0.75.
    ''' </summary>
    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        ' Any run-time error in the conversion or division goes to OnErrorEvent, and the fraction
        ' box keeps its old text.
        On Error GoTo err_ascii_hex_frac

        Dim result As Double
        result = Convert_ASCII_To_Integer(reg04_23_to_0.Text) / 16777216.0#
        reg04_23_to_0frac.Text = CStr(result)
        Exit Sub
err_ascii_hex_frac:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Register 6 maps bits 3:2, 17:16 and 20:19 to combo boxes and bits 5, 7 to 11, 18, 21 and 22
    ''' to check boxes; the other bits are read but not shown.
    ''' </summary>
    Private Sub reg_06_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 6
        regvalue = 0&
        Dim reg6_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        ' With Visual Basic's default overflow checking, converting the Long to UInt64 raises an
        ' OverflowException if ReadRegister leaves a negative value, and this routine sets no
        ' error trap. Each field is turned back into a Long for Get_Bit_Slice.
        reg6_content = CType(regvalue, UInt64)

        ' Str turns the slice into text with a leading space for non-negative numbers and CInt
        ' parses it back, so the index is just the field value: 0 to 3 for a two-bit field. The
        ' combo box needs at least four items, because setting SelectedIndex past its last item
        ' throws.
        Me.reg06_3_to_2.SelectedIndex = CInt(Str(Get_Bit_Slice(CLng(reg6_content), 3, 2)))
        ' A single-bit slice is compared with &O0, an octal literal for zero, so any non-zero
        ' slice checks the box.
        Me.reg06_5.Checked = (Get_Bit_Slice(CLng(reg6_content), 5, 5) <> &O0)
        Me.reg06_7.Checked = (Get_Bit_Slice(CLng(reg6_content), 7, 7) <> &O0)
        Me.reg06_8.Checked = (Get_Bit_Slice(CLng(reg6_content), 8, 8) <> &O0)
        Me.reg06_9.Checked = (Get_Bit_Slice(CLng(reg6_content), 9, 9) <> &O0)
        Me.reg06_10.Checked = (Get_Bit_Slice(CLng(reg6_content), 10, 10) <> &O0)
        Me.reg06_11.Checked = (Get_Bit_Slice(CLng(reg6_content), 11, 11) <> &O0)
        Me.reg06_17_to_16.SelectedIndex = CInt(Str(Get_Bit_Slice(CLng(reg6_content), 17, 16)))
        Me.reg06_18.Checked = (Get_Bit_Slice(CLng(reg6_content), 18, 18) <> &O0)
        Me.reg06_20_to_19.SelectedIndex = CInt(Str(Get_Bit_Slice(CLng(reg6_content), 20, 19)))
        Me.reg06_21.Checked = (Get_Bit_Slice(CLng(reg6_content), 21, 21) <> &O0)
        Me.reg06_22.Checked = (Get_Bit_Slice(CLng(reg6_content), 22, 22) <> &O0)

    End Sub

    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()

    End Sub
    ''' <summary>
    ''' Builds register 6 from zero, so bits with no control on the form (0, 1, 4, 6, 12 to 15 and
    ''' 23) are always written as 0 rather than kept from the register.
    ''' </summary>
    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        ' Any run-time error while collecting the fields or writing goes to OnErrorEvent; if the
        ' error comes before WriteRegister, nothing is written.
        On Error GoTo enderror
        Dim reg6_content As Long
        reg6_content = 0&

        ' Each combo box index is shifted to the field's low bit. This relies on an item being
        ' selected, since a SelectedIndex of -1 shifted left sets every bit from the field upward.
        ' For example index 2 here gives 2 << 2 = 8, and with only reg06_22 also checked the value
        ' is &H400008.
        reg6_content = reg6_content Or (reg06_3_to_2.SelectedIndex << 2)
        ' Bool_to_Int is used instead of CInt because CInt(True) is -1 in Visual Basic, which
        ' after shifting would set all higher bits.
        reg6_content = reg6_content Or (Bool_to_Int(reg06_5.Checked) << 5)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_7.Checked) << 7)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_8.Checked) << 8)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_9.Checked) << 9)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_10.Checked) << 10)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_11.Checked) << 11)
        reg6_content = reg6_content Or (reg06_17_to_16.SelectedIndex << 16)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_18.Checked) << 18)
        reg6_content = reg6_content Or (reg06_20_to_19.SelectedIndex << 19)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_21.Checked) << 21)
        reg6_content = reg6_content Or (Bool_to_Int(reg06_22.Checked) << 22)

        Generic_RW_Regs.WriteRegister(6, reg6_content, "")

        Exit Sub
enderror:
        OnErrorEvent()

    End Sub
    ''' <summary>
    ''' Returns 1 for True and 0 for False, so a checked box shifted by n sets exactly bit n.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        If bool = True Then
            Return 1
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Register 7 has three-bit fields at 2:0, 7:5 and 18:16 (index 0 to 7) and two-bit fields at
    ''' 9:8 and 13:12 (0 to 3) as combo boxes, and check boxes for bits 10, 11, 14, 15 and 19 to 21.
    ''' Bits 3, 4 and those above 21 are not shown.
    ''' </summary>
    Private Sub reg_07_read_and_update_form()
        ' sub to read register content and then update the form according to it

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 7
        regvalue = 0&
        Dim reg7_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg7_content = CType(regvalue, UInt64)

        ' The slice goes straight through CInt here instead of the Str round trip used for
        ' register 6; both give the same index. The three-bit fields need combo boxes with eight
        ' items.
        Me.reg07_2_to_0.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg7_content), 2, 0))
        Me.reg07_7_to_5.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg7_content), 7, 5))
        Me.reg07_9_to_8.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg7_content), 9, 8))
        Me.reg07_13_to_12.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg7_content), 13, 12))
        Me.reg07_18_to_16.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg7_content), 18, 16))
        Me.reg07_10.Checked = (Get_Bit_Slice(CLng(reg7_content), 10, 10) <> &O0)
        Me.reg07_11.Checked = (Get_Bit_Slice(CLng(reg7_content), 11, 11) <> &O0)
        Me.reg07_14.Checked = (Get_Bit_Slice(CLng(reg7_content), 14, 14) <> &O0)
        Me.reg07_15.Checked = (Get_Bit_Slice(CLng(reg7_content), 15, 15) <> &O0)
        Me.reg07_19.Checked = (Get_Bit_Slice(CLng(reg7_content), 19, 19) <> &O0)
        Me.reg07_20.Checked = (Get_Bit_Slice(CLng(reg7_content), 20, 20) <> &O0)
        Me.reg07_21.Checked = (Get_Bit_Slice(CLng(reg7_content), 21, 21) <> &O0)

    End Sub

    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Uses the same assembly from zero as register 6, but single bits are added with an If per
    ''' check box instead of Bool_to_Int; both set the bit only when the box is checked. For example
    ''' index 5 in reg07_18_to_16 contributes 5 &lt;&lt; 16 = &amp;H50000.
    ''' </summary>
    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
        On Error GoTo enderror
        Dim reg7_content As Integer
        reg7_content = 0

        reg7_content = reg7_content Or (reg07_2_to_0.SelectedIndex << 0)
        reg7_content = reg7_content Or (reg07_7_to_5.SelectedIndex << 5)
        reg7_content = reg7_content Or (reg07_9_to_8.SelectedIndex << 8)
        If reg07_10.Checked = True Then reg7_content = reg7_content Or (&H1 << 10)
        If reg07_11.Checked = True Then reg7_content = reg7_content Or (&H1 << 11)
        reg7_content = reg7_content Or (reg07_13_to_12.SelectedIndex << 12)
        If reg07_14.Checked = True Then reg7_content = reg7_content Or (&H1 << 14)
        If reg07_15.Checked = True Then reg7_content = reg7_content Or (&H1 << 15)
        reg7_content = reg7_content Or (reg07_18_to_16.SelectedIndex << 16)
        If reg07_19.Checked = True Then reg7_content = reg7_content Or (&H1 << 19)
        If reg07_20.Checked = True Then reg7_content = reg7_content Or (&H1 << 20)
        If reg07_21.Checked = True Then reg7_content = reg7_content Or (&H1 << 21)

        Generic_RW_Regs.WriteRegister(7, reg7_content, "")

        Exit Sub
enderror:
        OnErrorEvent()

    End Sub

    ''' <summary>
    ''' Register 8 covers all 24 low bits. Bits 0 to 11 and 18 to 23 are separate check boxes, and
    ''' bits 14:12 and 17:15 are three-bit combo fields with values 0 to 7.
    ''' </summary>
    Private Sub reg_08_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 8
        regvalue = 0&
        Dim reg8_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg8_content = CType(regvalue, UInt64)

        Me.reg08_0.Checked = (Get_Bit_Slice(CLng(reg8_content), 0, 0) <> &O0)
        Me.reg08_1.Checked = (Get_Bit_Slice(CLng(reg8_content), 1, 1) <> &O0)
        Me.reg08_2.Checked = (Get_Bit_Slice(CLng(reg8_content), 2, 2) <> &O0)
        Me.reg08_3.Checked = (Get_Bit_Slice(CLng(reg8_content), 3, 3) <> &O0)
        Me.reg08_4.Checked = (Get_Bit_Slice(CLng(reg8_content), 4, 4) <> &O0)
        Me.reg08_5.Checked = (Get_Bit_Slice(CLng(reg8_content), 5, 5) <> &O0)
        Me.reg08_6.Checked = (Get_Bit_Slice(CLng(reg8_content), 6, 6) <> &O0)
        Me.reg08_7.Checked = (Get_Bit_Slice(CLng(reg8_content), 7, 7) <> &O0)
        Me.reg08_8.Checked = (Get_Bit_Slice(CLng(reg8_content), 8, 8) <> &O0)
        Me.reg08_9.Checked = (Get_Bit_Slice(CLng(reg8_content), 9, 9) <> &O0)
        Me.reg08_10.Checked = (Get_Bit_Slice(CLng(reg8_content), 10, 10) <> &O0)
        Me.reg08_11.Checked = (Get_Bit_Slice(CLng(reg8_content), 11, 11) <> &O0)
        Me.reg08_14_to_12.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg8_content), 14, 12))
        Me.reg08_17_to_15.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg8_content), 17, 15))
        Me.reg08_18.Checked = (Get_Bit_Slice(CLng(reg8_content), 18, 18) <> &O0)
        Me.reg08_19.Checked = (Get_Bit_Slice(CLng(reg8_content), 19, 19) <> &O0)
        Me.reg08_20.Checked = (Get_Bit_Slice(CLng(reg8_content), 20, 20) <> &O0)
        Me.reg08_21.Checked = (Get_Bit_Slice(CLng(reg8_content), 21, 21) <> &O0)
        Me.reg08_22.Checked = (Get_Bit_Slice(CLng(reg8_content), 22, 22) <> &O0)
        Me.reg08_23.Checked = (Get_Bit_Slice(CLng(reg8_content), 23, 23) <> &O0)

    End Sub

    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Every bit from 0 to 23 has a control, so the written value is fully set by the form. No On
    ''' Error trap is set, so a run-time error propagates out of this handler.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click

        Dim reg8_content As Integer
        reg8_content = 0

        If reg08_0.Checked = True Then reg8_content = reg8_content Or &H1
        If reg08_1.Checked = True Then reg8_content = reg8_content Or (&H1 << 1)
        If reg08_2.Checked = True Then reg8_content = reg8_content Or (&H1 << 2)
        If reg08_3.Checked = True Then reg8_content = reg8_content Or (&H1 << 3)
        If reg08_4.Checked = True Then reg8_content = reg8_content Or (&H1 << 4)
        If reg08_5.Checked = True Then reg8_content = reg8_content Or (&H1 << 5)
        If reg08_6.Checked = True Then reg8_content = reg8_content Or (&H1 << 6)
        If reg08_7.Checked = True Then reg8_content = reg8_content Or (&H1 << 7)
        If reg08_8.Checked = True Then reg8_content = reg8_content Or (&H1 << 8)
        If reg08_9.Checked = True Then reg8_content = reg8_content Or (&H1 << 9)
        If reg08_10.Checked = True Then reg8_content = reg8_content Or (&H1 << 10)
        If reg08_11.Checked = True Then reg8_content = reg8_content Or (&H1 << 11)
        ' Field 14:12 starts at bit 12 and field 17:15 starts at bit 15; index 3 in the second
        ' gives 3 << 15 = &H18000.
        reg8_content = reg8_content Or (reg08_14_to_12.SelectedIndex << 12)
        reg8_content = reg8_content Or (reg08_17_to_15.SelectedIndex << 15)
        If reg08_18.Checked = True Then reg8_content = reg8_content Or (&H1 << 18)
        If reg08_19.Checked = True Then reg8_content = reg8_content Or (&H1 << 19)
        If reg08_20.Checked = True Then reg8_content = reg8_content Or (&H1 << 20)
        If reg08_21.Checked = True Then reg8_content = reg8_content Or (&H1 << 21)
        If reg08_22.Checked = True Then reg8_content = reg8_content Or (&H1 << 22)
        If reg08_23.Checked = True Then reg8_content = reg8_content Or (&H1 << 23)

        Generic_RW_Regs.WriteRegister(8, reg8_content, "")

    End Sub

    ''' <summary>
    ''' Register 9 holds three seven-bit fields (6:0, 13:7 and 20:14), each shown as a combo box
    ''' index from 0 to 127, so those boxes need 128 items each. Bits 21 to 23 are check boxes.
    ''' </summary>
    Private Sub reg_09_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 9
        regvalue = 0&
        Dim reg9_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg9_content = CType(regvalue, UInt64)

        Me.reg09_6_to_0.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg9_content), 6, 0))
        Me.reg09_13_to_7.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg9_content), 13, 7))
        Me.reg09_20_to_14.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg9_content), 20, 14))
        Me.reg09_21.Checked = (Get_Bit_Slice(CLng(reg9_content), 21, 21) <> &O0)
        Me.reg09_22.Checked = (Get_Bit_Slice(CLng(reg9_content), 22, 22) <> &O0)
        Me.reg09_23.Checked = (Get_Bit_Slice(CLng(reg9_content), 23, 23) <> &O0)

    End Sub

    Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Indexes 1, 2 and 3 in the three combo boxes give 1 Or (2 &lt;&lt; 7) Or (3 &lt;&lt; 14) = 1
    ''' + 256 + 49152 = 49409, which is &amp;HC101. No error trap is set here.
    ''' </summary>
    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click

        Dim reg9_content As Integer
        reg9_content = 0


        reg9_content = reg9_content Or (reg09_6_to_0.SelectedIndex << 0)
        reg9_content = reg9_content Or (reg09_13_to_7.SelectedIndex << 7)
        reg9_content = reg9_content Or (reg09_20_to_14.SelectedIndex << 14)
        If reg09_21.Checked = True Then reg9_content = reg9_content Or (&H1 << 21)
        If reg09_22.Checked = True Then reg9_content = reg9_content Or (&H1 << 22)
        If reg09_23.Checked = True Then reg9_content = reg9_content Or (&H1 << 23)

        Generic_RW_Regs.WriteRegister(9, reg9_content, "")


    End Sub
    ''' <summary>
    ''' Register 10 has fields at 2:0 and 5:3 (0 to 7) and at 7:6, 9:8 and 14:13 (0 to 3) as combo
    ''' boxes, and check boxes for bits 11, 12, 15, 16 and 17. Bit 10 is not shown.
    ''' </summary>
    Private Sub reg_10_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 10
        regvalue = 0&
        Dim reg10_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg10_content = CType(regvalue, UInt64)

        Me.reg10_2_to_0.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg10_content), 2, 0))
        Me.reg10_5_to_3.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg10_content), 5, 3))
        Me.reg10_7_to_6.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg10_content), 7, 6))
        Me.reg10_9_to_8.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg10_content), 9, 8))
        Me.reg10_11.Checked = (Get_Bit_Slice(CLng(reg10_content), 11, 11) <> &O0)
        Me.reg10_12.Checked = (Get_Bit_Slice(CLng(reg10_content), 12, 12) <> &O0)
        Me.reg10_14_to_13.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg10_content), 14, 13))
        Me.reg10_15.Checked = (Get_Bit_Slice(CLng(reg10_content), 15, 15) <> &O0)
        Me.reg10_16.Checked = (Get_Bit_Slice(CLng(reg10_content), 16, 16) <> &O0)
        Me.reg10_17.Checked = (Get_Bit_Slice(CLng(reg10_content), 17, 17) <> &O0)

    End Sub

    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click
        reg_10_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Starts from zero, so bit 10 and every bit above 17 are written as 0. The error trap sends
    ''' any run-time error to OnErrorEvent.
    ''' </summary>
    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click
        On Error GoTo enderror
        Dim reg10_content As Integer
        reg10_content = 0


        reg10_content = reg10_content Or (reg10_2_to_0.SelectedIndex << 0)
        reg10_content = reg10_content Or (reg10_5_to_3.SelectedIndex << 3)
        reg10_content = reg10_content Or (reg10_7_to_6.SelectedIndex << 6)
        reg10_content = reg10_content Or (reg10_9_to_8.SelectedIndex << 8)
        If reg10_11.Checked = True Then reg10_content = reg10_content Or (&H1 << 11)
        If reg10_12.Checked = True Then reg10_content = reg10_content Or (&H1 << 12)
        ' Field 14:13 sits between the bit-12 and bit-15 check boxes; index 2 gives 2 << 13 =
        ' &H4000.
        reg10_content = reg10_content Or (reg10_14_to_13.SelectedIndex << 13)
        If reg10_15.Checked = True Then reg10_content = reg10_content Or (&H1 << 15)
        If reg10_16.Checked = True Then reg10_content = reg10_content Or (&H1 << 16)
        If reg10_17.Checked = True Then reg10_content = reg10_content Or (&H1 << 17)

        Generic_RW_Regs.WriteRegister(10, reg10_content, "")

        Exit Sub
enderror:
        OnErrorEvent()


    End Sub
    ''' <summary>
    ''' Register 11 has fields at 2:0 and 14:12 (0 to 7) and at 16:15, 18:17 and 21:20 (0 to 3) as
    ''' combo boxes, and check boxes for bits 3 to 6 and 9 to 11. Bits 7, 8 and 19 are not shown.
    ''' </summary>
    Private Sub reg_11_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 11
        regvalue = 0&
        Dim reg11_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg11_content = CType(regvalue, UInt64)

        Me.reg11_2_to_0.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg11_content), 2, 0))
        Me.reg11_3.Checked = (Get_Bit_Slice(CLng(reg11_content), 3, 3) <> &O0)
        Me.reg11_4.Checked = (Get_Bit_Slice(CLng(reg11_content), 4, 4) <> &O0)
        Me.reg11_5.Checked = (Get_Bit_Slice(CLng(reg11_content), 5, 5) <> &O0)
        Me.reg11_6.Checked = (Get_Bit_Slice(CLng(reg11_content), 6, 6) <> &O0)
        Me.reg11_9.Checked = (Get_Bit_Slice(CLng(reg11_content), 9, 9) <> &O0)
        Me.reg11_10.Checked = (Get_Bit_Slice(CLng(reg11_content), 10, 10) <> &O0)
        Me.reg11_11.Checked = (Get_Bit_Slice(CLng(reg11_content), 11, 11) <> &O0)
        Me.reg11_14_to_12.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg11_content), 14, 12))
        Me.reg11_16_to_15.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg11_content), 16, 15))
        Me.reg11_18_to_17.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg11_content), 18, 17))
        Me.reg11_21_to_20.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg11_content), 21, 20))

    End Sub

    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()

    End Sub



    ''' <summary>
    ''' Register 12 carries one 14-bit number in bits 13:0, shown in decimal; Str puts a leading
    ''' space before non-negative values, e.g. " 1000".
    ''' </summary>
    Private Sub reg_12_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 12
        regvalue = 0&
        Dim reg12_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg12_content = CType(regvalue, UInt64)

        Me.reg12_13_to_0.Text = Str(Get_Bit_Slice(CLng(reg12_content), 13, 0))

    End Sub

    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click
        reg_12_read_and_update_form()
    End Sub
    ''' <summary>
    ''' The accepted range is 0 to 2^14 - 1 = 16383, matching the 14-bit field. The value goes to
    ''' WriteRegister unshifted because the field starts at bit 0.
    ''' </summary>
    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click

        Dim reg12_content As Long
        reg12_content = 0&
        GetLong_from_MaskedTxtBox(reg12_content, False, reg12_13_to_0, 0, 2 ^ (13 - 0 + 1) - 1, False)
        Generic_RW_Regs.WriteRegister(12, reg12_content, "")

    End Sub

    ''' <summary>
    ''' Register 15 shows bits 4:0 as a combo box index from 0 to 31, so the box needs 32 items, and
    ''' bits 5 to 9 as check boxes.
    ''' </summary>
    Private Sub reg_15_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 15
        regvalue = 0&
        Dim reg15_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg15_content = CType(regvalue, UInt64)

        Me.reg15_4_to_0.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg15_content), 4, 0))
        Me.reg15_5.Checked = (Get_Bit_Slice(CLng(reg15_content), 5, 5) <> &O0)
        Me.reg15_6.Checked = (Get_Bit_Slice(CLng(reg15_content), 6, 6) <> &O0)
        Me.reg15_7.Checked = (Get_Bit_Slice(CLng(reg15_content), 7, 7) <> &O0)
        Me.reg15_8.Checked = (Get_Bit_Slice(CLng(reg15_content), 8, 8) <> &O0)
        Me.reg15_9.Checked = (Get_Bit_Slice(CLng(reg15_content), 9, 9) <> &O0)

    End Sub

    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click
        reg_15_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Only bits 0 to 9 can be set, and everything above is written as 0. For example index 12 with
    ''' reg15_9 checked gives 12 Or 512 = 524, which is &amp;H20C.
    ''' </summary>
    Private Sub cmd_reg_15_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_write.Click

        Dim reg15_content As Integer
        reg15_content = 0


        reg15_content = reg15_content Or (reg15_4_to_0.SelectedIndex << 0)
        If reg15_5.Checked = True Then reg15_content = reg15_content Or (&H1 << 5)
        If reg15_6.Checked = True Then reg15_content = reg15_content Or (&H1 << 6)
        If reg15_7.Checked = True Then reg15_content = reg15_content Or (&H1 << 7)
        If reg15_8.Checked = True Then reg15_content = reg15_content Or (&H1 << 8)
        If reg15_9.Checked = True Then reg15_content = reg15_content Or (&H1 << 9)

        Generic_RW_Regs.WriteRegister(15, reg15_content, "")

    End Sub

    ''' <summary>
    ''' Reads four registers in turn (16, 17, 18 and 19) into the same regvalue variable and updates
    ''' each one's controls before the next read, so this one routine refreshes the whole group. The
    ''' register 17 and 19 routines repeat parts of it.
    ''' </summary>
    Private Sub reg_16_read_and_update_form()

        Dim regvalue As Long
        Dim reg16_content As UInt64
        Dim reg17_content As UInt64
        Dim reg18_content As UInt64
        Dim reg19_content As UInt64

        Dim regnumber As Integer
        regnumber = 16
        regvalue = 0&
        ' Register 16 shows bits 7:0 as decimal text and bit 8 as a check box.
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg16_content = CType(regvalue, UInt64)
        Me.reg16_7_to_0.Text = Str(Get_Bit_Slice(CLng(reg16_content), 7, 0))
        Me.reg16_8.Checked = (Get_Bit_Slice(CLng(reg16_content), 8, 8) <> &O0)

        ' Register 17 shows a 19-bit number in bits 18:0 (0 to 524287) as decimal text and bit 19
        ' as a check box.
        regnumber = 17
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg17_content = CType(regvalue, UInt64)
        Me.reg17_18_to_0.Text = Str(Get_Bit_Slice(CLng(reg17_content), 18, 0))
        Me.reg17_19.Checked = (Get_Bit_Slice(CLng(reg17_content), 19, 19) <> &O0)

        ' Register 18 contributes only bits 0 and 1 to the form.
        regnumber = 18
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg18_content = CType(regvalue, UInt64)
        Me.reg18_0.Checked = (Get_Bit_Slice(CLng(reg18_content), 0, 0) <> &O0)
        Me.reg18_1.Checked = (Get_Bit_Slice(CLng(reg18_content), 1, 1) <> &O0)

        ' Register 19 shows a 16-bit number in bits 15:0 (0 to 65535) as text and bit 16 as a
        ' check box.
        regnumber = 19
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg19_content = CType(regvalue, UInt64)
        Me.reg19_15_to_0.Text = Str(Get_Bit_Slice(CLng(reg19_content), 15, 0))
        Me.reg19_16.Checked = (Get_Bit_Slice(CLng(reg19_content), 16, 16) <> &O0)

    End Sub
    ''' <summary>
    ''' Without a Handles clause this runs only if it is attached with AddHandler or called
    ''' directly.
    ''' </summary>
    Private Sub cmd_reg_16_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reg_16_read_and_update_form()

    End Sub


    ''' <summary>
    ''' Refreshes only the 19-bit number of register 17; unlike the register 16 routine, it leaves
    ''' the reg17_19 check box as it was.
    ''' </summary>
    Private Sub reg_17_read_and_update_form()

        Dim regvalue As Long
        Dim reg17_content As UInt64

        Dim regnumber As Integer
        regnumber = 17
        regvalue = 0&
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg17_content = CType(regvalue, UInt64)
        Me.reg17_18_to_0.Text = Str(Get_Bit_Slice(CLng(reg17_content), 18, 0))

    End Sub

    ''' <summary>
    ''' Like the register 16 read handler, this has no Handles clause, so it needs AddHandler or a
    ''' direct call to run.
    ''' </summary>
    Private Sub cmd_reg_17_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reg_17_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Reads register 19 alone and updates both of its controls exactly as the register 16 routine
    ''' does for that register.
    ''' </summary>
    Private Sub reg_19_read_and_update_form()

        Dim regvalue As Long
        Dim reg19_content As UInt64

        Dim regnumber As Integer
        regnumber = 19
        regvalue = 0&

        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg19_content = CType(regvalue, UInt64)
        Me.reg19_15_to_0.Text = Str(Get_Bit_Slice(CLng(reg19_content), 15, 0))
        Me.reg19_16.Checked = (Get_Bit_Slice(CLng(reg19_content), 16, 16) <> &O0)

    End Sub
    ''' <summary>
    ''' Has no Handles clause either.
    ''' </summary>
    Private Sub cmd_reg_19_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reg_19_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Register 20 has check boxes for bits 0, 4, 5, 6 and 9, a three-bit number in bits 3:1 as
    ''' decimal text, and two-bit combo fields at 8:7, 11:10 and 13:12.
    ''' </summary>
    Private Sub reg_20_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 20
        regvalue = 0&
        Dim reg20_content As UInt64

        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg20_content = CType(regvalue, UInt64)

        Me.reg20_0.Checked = (Get_Bit_Slice(CLng(reg20_content), 0, 0) <> &O0)
        Me.reg20_3_to_1.Text = Str(Get_Bit_Slice(CLng(reg20_content), 3, 1))
        Me.reg20_4.Checked = (Get_Bit_Slice(CLng(reg20_content), 4, 4) <> &O0)
        Me.reg20_5.Checked = (Get_Bit_Slice(CLng(reg20_content), 5, 5) <> &O0)
        Me.reg20_6.Checked = (Get_Bit_Slice(CLng(reg20_content), 6, 6) <> &O0)
        Me.reg20_8_to_7.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg20_content), 8, 7))
        Me.reg20_9.Checked = (Get_Bit_Slice(CLng(reg20_content), 9, 9) <> &O0)
        Me.reg20_11_to_10.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg20_content), 11, 10))
        Me.reg20_13_to_12.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg20_content), 13, 12))

    End Sub

    Private Sub cmd_reg_20_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_20_read.Click
        reg_20_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Starts from zero, so bits above 13 are written as 0.
    ''' </summary>
    Private Sub cmd_reg_20_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_20_write.Click

        Dim reg20_content As Integer
        reg20_content = 0


        If reg20_0.Checked = True Then reg20_content = reg20_content Or &H1
        ' field_value starts at 0, as every Long does. GetLong_from_TxtBox is given the range 0 to
        ' 7, the span of the three-bit field 3:1.
        Dim field_value As Long
        GetLong_from_TxtBox(field_value, False, reg20_3_to_1, 0, 7, False)
        ' The field is shifted by one because it starts at bit 1. Shifting a Long gives a Long,
        ' and assigning the result back to the Integer narrows it implicitly. For example text 5
        ' with reg20_0 checked gives 1 Or 10 = 11, which is &HB.
        reg20_content = reg20_content Or (field_value << 1)
        If reg20_4.Checked = True Then reg20_content = reg20_content Or (&H1 << 4)
        If reg20_5.Checked = True Then reg20_content = reg20_content Or (&H1 << 5)
        If reg20_6.Checked = True Then reg20_content = reg20_content Or (&H1 << 6)
        reg20_content = reg20_content Or (reg20_8_to_7.SelectedIndex << 7)
        If reg20_9.Checked = True Then reg20_content = reg20_content Or (&H1 << 9)
        reg20_content = reg20_content Or (reg20_11_to_10.SelectedIndex << 10)
        reg20_content = reg20_content Or (reg20_13_to_12.SelectedIndex << 12)

        Generic_RW_Regs.WriteRegister(20, reg20_content, "")

    End Sub
    ''' <summary>
    ''' Register 21 has check boxes for bits 0, 9 and 16 and a five-bit number in bits 5:1 as text.
    ''' Its combo fields sit at 8:6 and 19:17 (0 to 7) and at 11:10, 13:12 and 15:14 (0 to 3).
    ''' </summary>
    Private Sub reg_21_read_and_update_form()

        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 21
        regvalue = 0&
        Dim reg21_content As UInt64

        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg21_content = CType(regvalue, UInt64)

        Me.reg21_0.Checked = (Get_Bit_Slice(CLng(reg21_content), 0, 0) <> &O0)
        Me.reg21_5_to_1.Text = Str(Get_Bit_Slice(CLng(reg21_content), 5, 1))
        Me.reg21_8_to_6.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg21_content), 8, 6))
        Me.reg21_9.Checked = (Get_Bit_Slice(CLng(reg21_content), 9, 9) <> &O0)
        Me.reg21_11_to_10.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg21_content), 11, 10))
        Me.reg21_13_to_12.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg21_content), 13, 12))
        Me.reg21_15_to_14.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg21_content), 15, 14))
        Me.reg21_16.Checked = (Get_Bit_Slice(CLng(reg21_content), 16, 16) <> &O0)
        Me.reg21_19_to_17.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg21_content), 19, 17))

    End Sub

    Private Sub cmd_reg_21_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_21_read.Click
        reg_21_read_and_update_form()
    End Sub

    Private Sub cmd_reg_21_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_21_write.Click

        Dim reg21_content As Integer
        reg21_content = 0


        If reg21_0.Checked = True Then reg21_content = reg21_content Or &H1
        Dim field_value As Long
        ' The range 0 to 31 is the span of the five-bit field 5:1.
        GetLong_from_TxtBox(field_value, False, reg21_5_to_1, 0, 31, False)
        ' Shifted by one to start at bit 1, so a value of 17 becomes 34, which is &H22.
        reg21_content = reg21_content Or (field_value << 1)
        reg21_content = reg21_content Or (reg21_8_to_6.SelectedIndex << 6)
        If reg21_9.Checked = True Then reg21_content = reg21_content Or (&H1 << 9)
        reg21_content = reg21_content Or (reg21_11_to_10.SelectedIndex << 10)
        reg21_content = reg21_content Or (reg21_13_to_12.SelectedIndex << 12)
        reg21_content = reg21_content Or (reg21_15_to_14.SelectedIndex << 14)
        If reg21_16.Checked = True Then reg21_content = reg21_content Or (&H1 << 16)
        ' Field 19:17 is the highest, so bits above 19 are written as 0.
        reg21_content = reg21_content Or (reg21_19_to_17.SelectedIndex << 17)

        Generic_RW_Regs.WriteRegister(21, reg21_content, "")

    End Sub
    ''' <summary>
    ''' Register 22 shows a six-bit number in bits 5:0 as decimal text and two-bit combo fields at
    ''' 7:6 and 9:8. Bit 10 is also a combo box, whose index 0 or 1 is the bit value.
    ''' </summary>
    Private Sub reg_22_read_and_update_form()
        Dim regvalue As Long
        Dim regnumber As Integer
        regnumber = 22
        regvalue = 0&
        Dim reg22_content As UInt64
        Generic_RW_Regs.ReadRegister(CByte(regnumber), regvalue, "")
        reg22_content = CType(regvalue, UInt64)

        Me.reg22_5_to_0.Text = Str(Get_Bit_Slice(CLng(reg22_content), 5, 0))
        Me.reg22_7_to_6.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg22_content), 7, 6))
        Me.reg22_9_to_8.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg22_content), 9, 8))
        ' Holding a single bit, this combo box needs at least two items for a read value of 1 to
        ' be selectable.
        Me.reg22_10.SelectedIndex = CInt(Get_Bit_Slice(CLng(reg22_content), 10, 10))
    End Sub

    Private Sub cmd_reg_22_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_22_read.Click
        reg_22_read_and_update_form()

    End Sub

    Private Sub cmd_reg_22_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_22_write.Click

        Dim reg22_content As Integer
        reg22_content = 0


        ' field_value is seeded with reg22_content, which is still 0, so it starts at 0.
        Dim field_value As Long = reg22_content
        ' The accepted range is 0 to 63, the full span that six bits can hold.
        GetLong_from_TxtBox(field_value, False, reg22_5_to_0, 0, 63, False)

        ' The six-bit field starts at bit 0, so the number itself becomes the base value with no
        ' shift.
        reg22_content = CInt(field_value)

        reg22_content = reg22_content Or (reg22_7_to_6.SelectedIndex << 6)
        reg22_content = reg22_content Or (reg22_9_to_8.SelectedIndex << 8)

        ' Bit 10 comes from the combo box index, so index 1 sets it, and an index of 2 or more
        ' would spill into bit 11 and above. For example text 40, indexes 1 and 2 for the two-bit
        ' fields and 1 here give 40 Or 64 Or 512 Or 1024 = 1640, which is &H668.
        reg22_content = reg22_content Or (reg22_10.SelectedIndex << 10)


        Generic_RW_Regs.WriteRegister(22, reg22_content, "")


    End Sub

End Class
