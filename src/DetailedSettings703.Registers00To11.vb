' Moves register values between ReadRegister/WriteRegister and the controls of this settings form.
' Each register has a read routine that calls ReadRegister with the register number and spreads
' the value over check boxes, combo box indexes or text boxes by bit field, plus a Read button
' handler that only calls that routine. Write handlers go the other way: they pack the control
' states into a Long that starts from zero and pass it to WriteRegister with the same number.
' Control names give the bit positions they map to, so read and write code for one register must
' keep the same positions. Registers 4 and 5 are also shown as fractions of 2^24, and handlers
' that parse typed text send run-time errors to OnErrorEvent.
Partial Public Class DetailedSettings703
    Inherits System.Windows.Forms.Form

    '************************User Code for Detailed Settings TALDAVEX703************************
    'Register 1
    Private Sub reg_01_read_and_update_form()
        ' The Long is filled by ReadRegister, and each later line takes one field out of it by
        ' giving Get_Bit_Slice the high bit first and then the low bit.
        Dim reg1_internal As Long
        ReadRegister(1, reg1_internal, "")
        ' Each of bits 0 to 23 goes to its own check box, and the returned slice is converted to
        ' the Checked Boolean, so 0 clears the box and 1 sets it.
        reg01_0.Checked = Get_Bit_Slice(reg1_internal, 0, 0)
        reg01_1.Checked = Get_Bit_Slice(reg1_internal, 1, 1)
        reg01_2.Checked = Get_Bit_Slice(reg1_internal, 2, 2)
        reg01_3.Checked = Get_Bit_Slice(reg1_internal, 3, 3)
        reg01_4.Checked = Get_Bit_Slice(reg1_internal, 4, 4)
        reg01_5.Checked = Get_Bit_Slice(reg1_internal, 5, 5)
        reg01_6.Checked = Get_Bit_Slice(reg1_internal, 6, 6)
        reg01_7.Checked = Get_Bit_Slice(reg1_internal, 7, 7)
        reg01_8.Checked = Get_Bit_Slice(reg1_internal, 8, 8)
        reg01_9.Checked = Get_Bit_Slice(reg1_internal, 9, 9)
        reg01_10.Checked = Get_Bit_Slice(reg1_internal, 10, 10)
        reg01_11.Checked = Get_Bit_Slice(reg1_internal, 11, 11)
        reg01_12.Checked = Get_Bit_Slice(reg1_internal, 12, 12)
        reg01_13.Checked = Get_Bit_Slice(reg1_internal, 13, 13)
        reg01_14.Checked = Get_Bit_Slice(reg1_internal, 14, 14)
        reg01_15.Checked = Get_Bit_Slice(reg1_internal, 15, 15)
        reg01_16.Checked = Get_Bit_Slice(reg1_internal, 16, 16)
        reg01_17.Checked = Get_Bit_Slice(reg1_internal, 17, 17)
        reg01_18.Checked = Get_Bit_Slice(reg1_internal, 18, 18)
        reg01_19.Checked = Get_Bit_Slice(reg1_internal, 19, 19)
        reg01_20.Checked = Get_Bit_Slice(reg1_internal, 20, 20)
        reg01_21.Checked = Get_Bit_Slice(reg1_internal, 21, 21)
        reg01_22.Checked = Get_Bit_Slice(reg1_internal, 22, 22)
        reg01_23.Checked = Get_Bit_Slice(reg1_internal, 23, 23)
    End Sub
    ''' <summary>
    ''' Refreshes only register 1's controls; the other registers keep what they last showed.
    ''' </summary>
    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub
    'End Register 1
    'Register 9
    Private Sub reg_09_read_and_update_form()
        Dim reg9_internal As Long
        ReadRegister(9, reg9_internal, "")
        ' Each seven-bit field becomes a combo box index, so the list must hold one entry per
        ' possible value, in value order, for SelectedIndex to accept it.
        reg09_6_to_0.SelectedIndex = Get_Bit_Slice(reg9_internal, 6, 0)
        reg09_13_to_7.SelectedIndex = Get_Bit_Slice(reg9_internal, 13, 7)
        reg09_20_to_14.SelectedIndex = Get_Bit_Slice(reg9_internal, 20, 14)
        ' The top three bits sit above the three seven-bit fields and map to single check boxes.
        reg09_21.Checked = Get_Bit_Slice(reg9_internal, 21, 21)
        reg09_22.Checked = Get_Bit_Slice(reg9_internal, 22, 22)
        reg09_23.Checked = Get_Bit_Slice(reg9_internal, 23, 23)
    End Sub
    Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub
    'End Register 9
#Region "Register Tab 4 : Register 11"
    Private Sub reg_11_read_and_update_form()
        Dim reg_11_internal As Long
        ReadRegister(11, reg_11_internal, "")
        ' Bits 2 to 0 go into this control's Text, while the write handler packs its
        ' SelectedIndex.
        reg11_2_to_0.Text = Get_Bit_Slice(reg_11_internal, 2, 0)
        reg11_3.Checked = Get_Bit_Slice(reg_11_internal, 3, 3)
        reg11_4.Checked = Get_Bit_Slice(reg_11_internal, 4, 4)
        reg11_5.Checked = Get_Bit_Slice(reg_11_internal, 5, 5)
        reg11_6.Checked = Get_Bit_Slice(reg_11_internal, 6, 6)
        reg11_7.Checked = Get_Bit_Slice(reg_11_internal, 7, 7)
        reg11_8.Checked = Get_Bit_Slice(reg_11_internal, 8, 8)
        reg11_9.Checked = Get_Bit_Slice(reg_11_internal, 9, 9)
        ' Str turns the slice into text, and the SelectedIndex assignment converts that text back
        ' to a number, so a field value of 3 selects the fourth entry.
        reg11_12_to_10.SelectedIndex = Str(Get_Bit_Slice(reg_11_internal, 12, 10))
        reg11_14_to_13.SelectedIndex = Str(Get_Bit_Slice(reg_11_internal, 14, 13))
        reg11_16_to_15.SelectedIndex = Str(Get_Bit_Slice(reg_11_internal, 16, 15))
        reg11_17.Checked = Get_Bit_Slice(reg_11_internal, 17, 17)
        reg11_18.Checked = Get_Bit_Slice(reg_11_internal, 18, 18)
    End Sub
    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()
    End Sub
#End Region
    'Register 6
    Private Sub reg_06_read_and_update_form()
        Dim reg6_internal As Long
        ReadRegister(6, reg6_internal, "")
        reg06_0.Checked = Get_Bit_Slice(reg6_internal, 0, 0)
        reg06_1.Checked = Get_Bit_Slice(reg6_internal, 1, 1)
        ' The three-bit fields can take 0 to 7, so each of these combo boxes needs eight entries
        ' in value order.
        reg06_4_to_2.SelectedIndex = Str(Get_Bit_Slice(reg6_internal, 4, 2))
        reg06_7_to_5.SelectedIndex = Str(Get_Bit_Slice(reg6_internal, 7, 5))
        reg06_08.Checked = Get_Bit_Slice(reg6_internal, 8, 8)
        reg06_09.Checked = Get_Bit_Slice(reg6_internal, 9, 9)
        reg06_10.Checked = Get_Bit_Slice(reg6_internal, 10, 10)
        reg06_12_to_11.SelectedIndex = Str(Get_Bit_Slice(reg6_internal, 12, 11))
        reg06_13.Checked = Get_Bit_Slice(reg6_internal, 13, 13)
        reg06_14.Checked = Get_Bit_Slice(reg6_internal, 14, 14)
        reg06_16_to_15.SelectedIndex = Str(Get_Bit_Slice(reg6_internal, 16, 15))
        reg06_18_to_17.SelectedIndex = Str(Get_Bit_Slice(reg6_internal, 18, 17))
        reg06_19.Checked = Get_Bit_Slice(reg6_internal, 19, 19)
        reg06_20.Checked = Get_Bit_Slice(reg6_internal, 20, 20)
        reg06_21.Checked = Get_Bit_Slice(reg6_internal, 21, 21)
        reg06_22.Checked = Get_Bit_Slice(reg6_internal, 22, 22)
        reg06_23.Checked = Get_Bit_Slice(reg6_internal, 23, 23)
    End Sub
    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()
    End Sub
    Private Sub reg_04_read_and_update_form()
        Dim reg4_internal As Long
        ReadRegister(4, reg4_internal, "")
        ' Hex$ shows the raw register value in hexadecimal digits with no prefix; the write
        ' handler parses this same box.
        reg04_23_to_0.Text = Hex$(reg4_internal)
        ' Dividing by 2^24 shows the value as a fraction of the full 24-bit range, e.g. &H800000 =
        ' 8388608 gives 0.5.
        reg04_23_to_0frac.Text = reg4_internal / 2 ^ 24
    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        ' A conversion error on the typed text jumps to L0, so the form shows the error through
        ' OnErrorEvent instead of stopping.
        On Error GoTo L0
        Dim float_val As Double
        ' Converts only what is in the box, without touching the device, e.g. a box value of
        ' 4194304 gives 4194304 / 16777216 = 0.25.
        float_val = CType(Convert_ASCII_To_Integer(reg04_23_to_0.Text), Double) / 2 ^ 24
        reg04_23_to_0frac.Text = float_val
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub
    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        On Error GoTo L0
        Dim float_val As Long
        ' The typed fraction is scaled back by 2^24 and rounded by CInt, e.g. 0.25 gives 4194304;
        ' text that is not a number raises an error handled at L0.
        float_val = CInt(reg04_23_to_0frac.Text * 2 ^ 24)
        ' The result lands in the hex box, so pressing Write afterwards sends this converted
        ' value.
        reg04_23_to_0.Text = Hex$(float_val)
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub
    Private Sub reg_03_read_and_update_form()
        Dim reg3_internal As Long
        ReadRegister(3, reg3_internal, "")
        ' Bits 15 to 0 are shown as decimal text; Str puts a leading space before a non-negative
        ' number.
        reg03_15_to_0.Text = Str(Get_Bit_Slice(reg3_internal, 15, 0))
    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click
        reg_03_read_and_update_form()
    End Sub

    'Register 1
    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        ' The value starts at zero, so every unchecked box writes a 0 bit; nothing is merged with
        ' the register's current contents.
        Dim reg1_internal As Long
        reg1_internal = 0
        ' Box n adds 2^n, so with boxes 0 and 4 checked the value becomes &H1 Or &H10 = &H11 = 17.
        If reg01_0.Checked Then reg1_internal = reg1_internal Or &H1
        If reg01_1.Checked Then reg1_internal = reg1_internal Or &H2
        If reg01_2.Checked Then reg1_internal = reg1_internal Or &H4
        If reg01_3.Checked Then reg1_internal = reg1_internal Or &H8
        If reg01_4.Checked Then reg1_internal = reg1_internal Or &H10
        If reg01_5.Checked Then reg1_internal = reg1_internal Or &H20
        If reg01_6.Checked Then reg1_internal = reg1_internal Or &H40
        If reg01_7.Checked Then reg1_internal = reg1_internal Or &H80
        If reg01_8.Checked Then reg1_internal = reg1_internal Or &H100
        If reg01_9.Checked Then reg1_internal = reg1_internal Or &H200
        If reg01_10.Checked Then reg1_internal = reg1_internal Or &H400
        If reg01_11.Checked Then reg1_internal = reg1_internal Or &H800
        If reg01_12.Checked Then reg1_internal = reg1_internal Or &H1000
        If reg01_13.Checked Then reg1_internal = reg1_internal Or &H2000
        If reg01_14.Checked Then reg1_internal = reg1_internal Or &H4000
        If reg01_15.Checked Then reg1_internal = reg1_internal Or &H8000
        If reg01_16.Checked Then reg1_internal = reg1_internal Or &H10000
        If reg01_17.Checked Then reg1_internal = reg1_internal Or &H20000
        If reg01_18.Checked Then reg1_internal = reg1_internal Or &H40000
        If reg01_19.Checked Then reg1_internal = reg1_internal Or &H80000
        If reg01_20.Checked Then reg1_internal = reg1_internal Or &H100000
        If reg01_21.Checked Then reg1_internal = reg1_internal Or &H200000
        If reg01_22.Checked Then reg1_internal = reg1_internal Or &H400000
        If reg01_23.Checked Then reg1_internal = reg1_internal Or &H800000
        ' All 24 bits are written at once, so every box must show the wanted state before Write is
        ' pressed.
        Call WriteRegister(1, reg1_internal, "")
    End Sub
    'End Register 1
    'Register 9
    Private Sub cmd_reg_09_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_write.Click
        Dim reg9_internal As Long
        reg9_internal = 0
        ' Each combo index is widened to Long before shifting, and the shift puts it back at the
        ' field's low bit, e.g. index 3 in the middle field gives 3 << 7 = 384.
        reg9_internal = reg9_internal Or CType(reg09_6_to_0.SelectedIndex, Long) << 0
        reg9_internal = reg9_internal Or CType(reg09_13_to_7.SelectedIndex, Long) << 7
        reg9_internal = reg9_internal Or CType(reg09_20_to_14.SelectedIndex, Long) << 14
        ' The flag bits are shifted from Bool_to_Int's result into bits 21 to 23, above the three
        ' seven-bit fields.
        reg9_internal = reg9_internal Or Bool_to_Int(reg09_21.Checked) << 21
        reg9_internal = reg9_internal Or Bool_to_Int(reg09_22.Checked) << 22
        reg9_internal = reg9_internal Or Bool_to_Int(reg09_23.Checked) << 23
        Call WriteRegister(9, reg9_internal, "")
    End Sub
    'End Register 9
    'Register 6
    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        ' Any run-time error while reading the controls or writing jumps to L0, and WriteRegister
        ' is then skipped.
        On Error GoTo L0
        Dim reg6_internal As Long
        reg6_internal = 0
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_0.Checked) << 0
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_1.Checked) << 1
        ' A three-bit field shifted to its low bit, e.g. index 5 gives 5 << 2 = 20 (&H14), which
        ' fills bits 4 and 2.
        reg6_internal = reg6_internal Or CType(reg06_4_to_2.SelectedIndex, Long) << 2
        reg6_internal = reg6_internal Or CType(reg06_7_to_5.SelectedIndex, Long) << 5
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_08.Checked) << 8
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_09.Checked) << 9
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_10.Checked) << 10
        ' Two-bit fields such as this one take indexes 0 to 3; a larger index would spill into the
        ' next field's bits.
        reg6_internal = reg6_internal Or CType(reg06_12_to_11.SelectedIndex, Long) << 11
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_13.Checked) << 13
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_14.Checked) << 14
        reg6_internal = reg6_internal Or CType(reg06_16_to_15.SelectedIndex, Long) << 15
        reg6_internal = reg6_internal Or CType(reg06_18_to_17.SelectedIndex, Long) << 17
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_19.Checked) << 19
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_20.Checked) << 20
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_21.Checked) << 21
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_22.Checked) << 22
        reg6_internal = reg6_internal Or Bool_to_Int(reg06_23.Checked) << 23
        ' Fields are ORed in ascending bit order, and none of them share bits, so the order of the
        ' lines does not change the result.
        Call WriteRegister(6, reg6_internal, "")
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub
    'End Register 6
    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click
        On Error GoTo L0
        Dim reg4_internal As Long
        reg4_internal = 0
        ' Convert_ASCII_To_Integer turns the box text into the value that is written; a failure
        ' there goes to L0 before any write happens.
        reg4_internal = Convert_ASCII_To_Integer(reg04_23_to_0.Text)
        Call WriteRegister(4, reg4_internal, "")
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub

    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
        On Error GoTo L0
        Dim reg3_internal As Long
        reg3_internal = 0
        ' The box is read as decimal, which matches the decimal text the read places there, and
        ' only a value that bits 15 to 0 can hold is written.
        If GetLong_from_MaskedTxtBox(reg3_internal, False, reg03_15_to_0, 0, 65535, False) Then Call WriteRegister(3, reg3_internal, "")
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub

    Public Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        ' Read_All_Regs_and_Update_Form is called directly, so this button does the same work as
        ' that routine.
        Read_All_Regs_and_Update_Form()
    End Sub

    Private Sub cmd_form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the default instance of Frm_BelnoDex_Interface through My.Forms; this form stays
        ' open.
        My.Forms.Frm_BelnoDex_Interface.Show()
    End Sub

    Private Sub reg_02_read_and_update_form()
        Dim reg2_internal As Long
        ReadRegister(2, reg2_internal, "")
        ' Only bits 13 to 0 are shown, as decimal text, which matches the decimal range the write
        ' handler checks.
        reg02_13_to_0.Text = Str(Get_Bit_Slice(reg2_internal, 13, 0))
    End Sub
    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click
        reg_02_read_and_update_form()
    End Sub
    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        Dim reg2_internal As Long
        On Error GoTo L0
        Dim result_ok As Boolean
        ' The typed value is checked against 1 to 16383, the range that bits 13 to 0 can hold
        ' apart from zero.
        GetLong_from_MaskedTxtBox(reg2_internal, result_ok, reg02_13_to_0, 1, 16383, False)
        Call WriteRegister(2, reg2_internal, "")
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub
#Region "Register Tab 4 : Register 11"

    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        Dim reg_11_internal As Long
        reg_11_internal = 0
        ' Bits 2 to 0 come from the combo index, and the single flags follow as fixed masks from
        ' &H8 (bit 3) to &H200 (bit 9).
        reg_11_internal = reg_11_internal Or reg11_2_to_0.SelectedIndex << 0
        If reg11_3.Checked Then reg_11_internal = reg_11_internal Or &H8
        If reg11_4.Checked Then reg_11_internal = reg_11_internal Or &H10
        If reg11_5.Checked Then reg_11_internal = reg_11_internal Or &H20
        If reg11_6.Checked Then reg_11_internal = reg_11_internal Or &H40
        If reg11_7.Checked Then reg_11_internal = reg_11_internal Or &H80
        If reg11_8.Checked Then reg_11_internal = reg_11_internal Or &H100
        If reg11_9.Checked Then reg_11_internal = reg_11_internal Or &H200
        ' The index is shifted to bit 10, e.g. index 3 gives 3 << 10 = 3072 (&HC00), which fills
        ' bits 10 and 11.
        reg_11_internal = reg_11_internal Or reg11_12_to_10.SelectedIndex << 10
        reg_11_internal = reg_11_internal Or reg11_14_to_13.SelectedIndex << 13
        reg_11_internal = reg_11_internal Or reg11_16_to_15.SelectedIndex << 15
        ' Bits 17 and 18 are the last fields written; bits above 18 are always sent as zero.
        If reg11_17.Checked Then reg_11_internal = reg_11_internal Or &H20000
        If reg11_18.Checked Then reg_11_internal = reg_11_internal Or &H40000
        Call WriteRegister(11, reg_11_internal, "")
    End Sub
#End Region

    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Dim reg_00_internal As Long
        reg_00_internal = 0
        ' Only bit 5 (&H20) can be set here, so each write sends either 0 or 32 and clears every
        ' other bit of register 0.
        If reg00_5.Checked Then reg_00_internal = reg_00_internal Or &H20
        Call WriteRegister(0, reg_00_internal, "")
    End Sub

    Private Sub reg_05_read_and_update_form()
        Dim reg5_internal As Long
        ReadRegister(5, reg5_internal, "")
        reg05_23_to_0.Text = Hex$(reg5_internal)
        Dim float_val As Double
        ' Same 2^24 scaling as register 4, e.g. &H400000 shows as 0.25 in the fraction box.
        float_val = reg5_internal / 2 ^ 24
        reg05_23_to_0frac.Text = float_val
    End Sub
    Private Sub cmd_reg_05_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_read.Click
        reg_05_read_and_update_form()
    End Sub
    Private Sub cmd_reg_05_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_write.Click
        On Error GoTo L0
        Dim reg5_internal As Long
        ' Only the hex box is written; the fraction box is not read, so a changed fraction has no
        ' effect until the hex box matches it.
        reg5_internal = Convert_ASCII_To_Integer(reg05_23_to_0.Text)
        Call WriteRegister(5, reg5_internal, "")
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub
    Private Sub reg_07_read_and_update_form()
        Dim reg7_internal As Long
        ReadRegister(7, reg7_internal, "")
        ' The fields here are not all the same width, so each combo box needs as many entries as
        ' its field has values: eight for three bits, four for two.
        reg07_02_to_00.SelectedIndex = Get_Bit_Slice(reg7_internal, 2, 0)
        reg07_03.Checked = Get_Bit_Slice(reg7_internal, 3, 3)
        reg07_04.Checked = Get_Bit_Slice(reg7_internal, 4, 4)
        reg07_07_to_05.SelectedIndex = Get_Bit_Slice(reg7_internal, 7, 5)
        reg07_09_to_08.SelectedIndex = Get_Bit_Slice(reg7_internal, 9, 8)
        reg07_10.Checked = Get_Bit_Slice(reg7_internal, 10, 10)
        reg07_11.Checked = Get_Bit_Slice(reg7_internal, 11, 11)
        reg07_13_to_12.SelectedIndex = Get_Bit_Slice(reg7_internal, 13, 12)
        reg07_14.Checked = Get_Bit_Slice(reg7_internal, 14, 14)
        reg07_15.Checked = Get_Bit_Slice(reg7_internal, 15, 15)
        reg07_18_to_16.SelectedIndex = Get_Bit_Slice(reg7_internal, 18, 16)
        reg07_19.Checked = Get_Bit_Slice(reg7_internal, 19, 19)
        reg07_20.Checked = Get_Bit_Slice(reg7_internal, 20, 20)
        reg07_21.Checked = Get_Bit_Slice(reg7_internal, 21, 21)
    End Sub
    Private Sub cmd_reg_07_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_read.Click
        reg_07_read_and_update_form()
    End Sub
    'End Register 7
    'Register 7
    Private Sub cmd_reg_07_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_07_write.Click
        On Error GoTo L0
        Dim reg7_internal As Long
        reg7_internal = 0
        'No Constant Phase Mode on TALDAVEX703
        reg7_internal = reg7_internal Or reg07_02_to_00.SelectedIndex << 0
        If reg07_03.Checked Then reg7_internal = reg7_internal Or &H8
        If reg07_04.Checked Then reg7_internal = reg7_internal Or &H10
        ' Index 2 gives 2 << 5 = 64 (&H40), which sets only bit 6 of this three-bit field.
        reg7_internal = reg7_internal Or reg07_07_to_05.SelectedIndex << 5
        reg7_internal = reg7_internal Or reg07_09_to_08.SelectedIndex << 8
        If reg07_10.Checked Then reg7_internal = reg7_internal Or &H400
        If reg07_11.Checked Then reg7_internal = reg7_internal Or &H800
        reg7_internal = reg7_internal Or reg07_13_to_12.SelectedIndex << 12
        If reg07_14.Checked Then reg7_internal = reg7_internal Or &H4000
        If reg07_15.Checked Then reg7_internal = reg7_internal Or &H8000
        reg7_internal = reg7_internal Or reg07_18_to_16.SelectedIndex << 16
        If reg07_19.Checked Then reg7_internal = reg7_internal Or &H80000
        If reg07_20.Checked Then reg7_internal = reg7_internal Or &H100000
        If reg07_21.Checked Then reg7_internal = reg7_internal Or &H200000
        ' Bits 22 and 23 are not packed, so this write always sends them as zero.
        Call WriteRegister(7, reg7_internal, "")
        Exit Sub
L0:     Call OnErrorEvent()
    End Sub
    'End Register 7
#Region "Register Tab 4 : Register 8"
    Private Sub reg_08_read_and_update_form()
        Dim reg8_internal As Long
        ReadRegister(8, reg8_internal, "")
        ' Bits 0 to 9 are single flags, two three-bit combo fields follow, and bits 16 to 19 are
        ' flags again.
        reg08_0.Checked = Get_Bit_Slice(reg8_internal, 0, 0)
        reg08_1.Checked = Get_Bit_Slice(reg8_internal, 1, 1)
        reg08_2.Checked = Get_Bit_Slice(reg8_internal, 2, 2)
        reg08_3.Checked = Get_Bit_Slice(reg8_internal, 3, 3)
        reg08_4.Checked = Get_Bit_Slice(reg8_internal, 4, 4)
        reg08_5.Checked = Get_Bit_Slice(reg8_internal, 5, 5)
        reg08_6.Checked = Get_Bit_Slice(reg8_internal, 6, 6)
        reg08_7.Checked = Get_Bit_Slice(reg8_internal, 7, 7)
        reg08_8.Checked = Get_Bit_Slice(reg8_internal, 8, 8)
        reg08_9.Checked = Get_Bit_Slice(reg8_internal, 9, 9)
        ' Three-bit fields set indexes 0 to 7, so these combo boxes need eight entries each.
        reg08_12_to_10.SelectedIndex = Get_Bit_Slice(reg8_internal, 12, 10)
        reg08_15_to_13.SelectedIndex = Get_Bit_Slice(reg8_internal, 15, 13)
        reg08_16.Checked = Get_Bit_Slice(reg8_internal, 16, 16)
        reg08_17.Checked = Get_Bit_Slice(reg8_internal, 17, 17)
        reg08_18.Checked = Get_Bit_Slice(reg8_internal, 18, 18)
        reg08_19.Checked = Get_Bit_Slice(reg8_internal, 19, 19)
    End Sub
    Private Sub cmd_reg_08_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_read.Click
        reg_08_read_and_update_form()
    End Sub
#End Region
End Class
