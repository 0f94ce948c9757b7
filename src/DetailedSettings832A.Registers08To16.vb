Partial Public Class DetailedSettings832A
    Inherits System.Windows.Forms.Form

    'REG 8

    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click

        Dim reg_address As Integer = 8
        ' reg_data starts at 0 and is built only from the controls, with no read of the chip
        ' first, so bits 22 and above are always written as 0 and any field without a control is
        ' cleared.
        Dim reg_data As Integer = 0

        ' Bits 0 to 11 and 18 to 21 are check boxes; bits 12 to 14 and 15 to 17 are list indexes.
        If reg08_0.Checked Then reg_data = reg_data Or (1 << 0)
        If reg08_1.Checked Then reg_data = reg_data Or (1 << 1)
        If reg08_2.Checked Then reg_data = reg_data Or (1 << 2)
        If reg08_3.Checked Then reg_data = reg_data Or (1 << 3)
        If reg08_4.Checked Then reg_data = reg_data Or (1 << 4)
        If reg08_5.Checked Then reg_data = reg_data Or (1 << 5)
        If reg08_6.Checked Then reg_data = reg_data Or (1 << 6)
        If reg08_7.Checked Then reg_data = reg_data Or (1 << 7)
        If reg08_8.Checked Then reg_data = reg_data Or (1 << 8)
        If reg08_9.Checked Then reg_data = reg_data Or (1 << 9)
        If reg08_10.Checked Then reg_data = reg_data Or (1 << 10)
        If reg08_11.Checked Then reg_data = reg_data Or (1 << 11)
        ' Each list index is written unmasked as the field value, so a list with more than eight
        ' items would spill into the next field. For example, index 5 in the 14-to-12 list adds 5
        ' << 12 = 20480.
        reg_data = reg_data Or (reg08_14_to_12.SelectedIndex << 12)
        reg_data = reg_data Or (reg08_17_to_15.SelectedIndex << 15)
        If reg08_18.Checked Then reg_data = reg_data Or (1 << 18)
        If reg08_19.Checked Then reg_data = reg_data Or (1 << 19)
        If reg08_20.Checked Then reg_data = reg_data Or (1 << 20)
        If reg08_21.Checked Then reg_data = reg_data Or (1 << 21)

        ' The form is not re-read after the write, so the controls keep showing what was sent
        ' rather than what the chip now holds.
        WriteRegister(reg_address, reg_data, "")

    End Sub

    'REG 10

    Private Sub reg_10_read_and_update_form()

        Dim reg_address As Integer = 10
        Dim reg_data As ULong

        ' ReadRegister fills reg_data, and each control is then set from a slice whose layout
        ' mirrors the register 10 write handler: lists at bits 0, 3, 6, 8 and 13, and check boxes
        ' at 10, 11, 12, 15 and 16.
        ReadRegister(reg_address, reg_data, "")

        ' The slice value is used directly as SelectedIndex, so each list needs an item for every
        ' code its field can hold: 8 for a 3-bit field and 4 for a 2-bit field. For example, a
        ' register value of &H2C gives 4 in bits 2 to 0 and 5 in bits 5 to 3.
        reg10_2_to_0.SelectedIndex = Get_Bit_Slice(reg_data, 2, 0)
        reg10_5_to_3.SelectedIndex = Get_Bit_Slice(reg_data, 5, 3)
        reg10_7_to_6.SelectedIndex = Get_Bit_Slice(reg_data, 7, 6)
        reg10_9_to_8.SelectedIndex = Get_Bit_Slice(reg_data, 9, 8)
        ' A one-bit slice is either 0 or 1, and assigning it to Checked converts it to False or
        ' True.
        reg10_10.Checked = Get_Bit_Slice(reg_data, 10, 10)
        reg10_11.Checked = Get_Bit_Slice(reg_data, 11, 11)
        reg10_12.Checked = Get_Bit_Slice(reg_data, 12, 12)
        reg10_14_to_13.SelectedIndex = Get_Bit_Slice(reg_data, 14, 13)
        reg10_15.Checked = Get_Bit_Slice(reg_data, 15, 15)
        reg10_16.Checked = Get_Bit_Slice(reg_data, 16, 16)

    End Sub

    ''' <summary>
    ''' The button only delegates, so Read_All_Regs_and_Update_Form can refresh register 10 through
    ''' the same routine.
    ''' </summary>
    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click

        reg_10_read_and_update_form()

    End Sub

    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click
        ' Among this file's write handlers, only this one traps errors, so a failure while packing
        ' or writing register 10 goes to the error handler instead of escaping the click event.
        On Error GoTo errhandler

        Dim reg_address As Integer = 10
        Dim reg_data As Integer = 0

        reg_data = reg_data Or (reg10_2_to_0.SelectedIndex << 0)
        reg_data = reg_data Or (reg10_5_to_3.SelectedIndex << 3)
        reg_data = reg_data Or (reg10_7_to_6.SelectedIndex << 6)
        reg_data = reg_data Or (reg10_9_to_8.SelectedIndex << 8)
        If reg10_10.Checked Then reg_data = reg_data Or (1 << 10)
        If reg10_11.Checked Then reg_data = reg_data Or (1 << 11)
        If reg10_12.Checked Then reg_data = reg_data Or (1 << 12)
        ' The two-bit field at 14 to 13 sits between the single bits 12 and 15, so its shift must
        ' stay 13 to keep both neighbours intact.
        reg_data = reg_data Or (reg10_14_to_13.SelectedIndex << 13)
        If reg10_15.Checked Then reg_data = reg_data Or (1 << 15)
        If reg10_16.Checked Then reg_data = reg_data Or (1 << 16)

        WriteRegister(reg_address, reg_data, "")

        ' Exit Sub keeps the success path from falling through into the handler label.
        Exit Sub
errhandler:
        ' If the error comes before WriteRegister, nothing is written to register 10.
        ErrorMessages.OnErrorEvent()

    End Sub

    'REG 12

    Private Sub reg_12_read_and_update_form()

        Dim addr As Integer = 12
        Dim data As Long

        ReadRegister(addr, data, "")

        ' Str puts a leading space before non-negative numbers, and the 14-bit field shows 0 to
        ' 16383.
        reg12_13_to_0.Text = Str(Get_Bit_Slice(data, 13, 0))

    End Sub

    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click

        reg_12_read_and_update_form()

    End Sub

    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click

        Dim reg_address As Integer = 12
        Dim reg_data As Integer

        ' &H3FFF is the largest 14-bit value, matching bits 13 to 0.
        GetLong_from_MaskedTxtBox(reg_data, False, reg12_13_to_0, 0, &H3FFF, False)

        WriteRegister(reg_address, reg_data, "")

    End Sub

    'REG 15

    Private Sub reg_15_read_and_update_form()

        Dim reg_address As Integer = 15
        Dim reg_data As ULong

        ReadRegister(reg_address, reg_data, "")

        ' Bits 4 to 0 form a 5-bit field, so the list needs 32 entries.
        reg15_4_to_0.SelectedIndex = Get_Bit_Slice(reg_data, 4, 0)
        ' The check boxes take bits 5 to 9, matching the shifts used by the register 15 write
        ' handler.
        reg15_5.Checked = Get_Bit_Slice(reg_data, 5, 5)
        reg15_6.Checked = Get_Bit_Slice(reg_data, 6, 6)
        reg15_7.Checked = Get_Bit_Slice(reg_data, 7, 7)
        reg15_8.Checked = Get_Bit_Slice(reg_data, 8, 8)
        reg15_9.Checked = Get_Bit_Slice(reg_data, 9, 9)

    End Sub

    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click

        reg_15_read_and_update_form()

    End Sub

    Private Sub cmd_reg_15_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_write.Click

        Dim reg_address As Integer = 15
        Dim reg_data As Integer = 0

        ' Only bits 0 to 9 have controls; every higher bit is written as 0.
        reg_data = reg_data Or (reg15_4_to_0.SelectedIndex << 0)
        If reg15_5.Checked Then reg_data = reg_data Or (1 << 5)
        If reg15_6.Checked Then reg_data = reg_data Or (1 << 6)
        If reg15_7.Checked Then reg_data = reg_data Or (1 << 7)
        If reg15_8.Checked Then reg_data = reg_data Or (1 << 8)
        If reg15_9.Checked Then reg_data = reg_data Or (1 << 9)

        WriteRegister(reg_address, reg_data, "")

    End Sub

    'REG 16 to 19

    ''' <summary>
    ''' Registers 17 to 19 are read here as well, so the register 16 button and the full refresh
    ''' both update all four read-only registers.
    ''' </summary>
    Private Sub reg_16_read_and_update_form()

        ' One variable serves all four reads, and each ReadRegister call refills it before its
        ' slices are taken, so each read must stay paired with its own slices.
        Dim reg_data As ULong

        ReadRegister(16, reg_data, "")
        reg16_7_to_0.Text = Str(Get_Bit_Slice(reg_data, 7, 0))
        reg16_8.Checked = Get_Bit_Slice(reg_data, 8, 8)

        ReadRegister(17, reg_data, "")
        ' Register 17 holds a 19-bit value in bits 18 to 0, shown in decimal, with a flag in bit
        ' 19.
        reg17_18_to_0.Text = Str(Get_Bit_Slice(reg_data, 18, 0))
        reg17_19.Checked = Get_Bit_Slice(reg_data, 19, 19)

        ReadRegister(18, reg_data, "")
        reg18_0.Checked = Get_Bit_Slice(reg_data, 0, 0)
        reg18_1.Checked = Get_Bit_Slice(reg_data, 1, 1)

        ReadRegister(19, reg_data, "")
        reg19_15_to_0.Text = Str(Get_Bit_Slice(reg_data, 15, 0))
        reg19_16.Checked = Get_Bit_Slice(reg_data, 16, 16)

    End Sub

    Private Sub cmd_reg_16_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_16_read.Click

        reg_16_read_and_update_form()

    End Sub

    ''' <summary>
    ''' The BEGIN and END comments bracket the reads in the register history.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()

        ' Me.Text puts the form's title in the marker, so the history shows which form made the
        ' reads.
        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")

        ' Registers are read in ascending order, 13 and 14 are not read, and the register 16 call
        ' also covers 17 to 19.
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
        reg_15_read_and_update_form()
        reg_16_read_and_update_form()

        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - END --------")

    End Sub

    Private Sub Activate_87797()
        ' The caller's history setting is kept and restored afterwards, so history that was
        ' already disabled stays disabled.
        Dim Disable_Hist_State As Boolean = DISABLE_RW_REGS_HISTORY

        ' History is suppressed only when the interface form's Disable_Hist_When_Switch_Windows
        ' flag is set; otherwise the current setting stays in force.
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows Then DISABLE_RW_REGS_HISTORY = True

        ReadWriteRegister_Comment(Me.Text & " Activated - BEGIN ------")

        ' When history is on, the BEGIN and END markers of Read_All_Regs_and_Update_Form appear
        ' inside these Activated markers.
        Read_All_Regs_and_Update_Form()

        ReadWriteRegister_Comment(Me.Text & " Activated - END --------")

        ' Restoring here keeps a temporary suppression from outliving the refresh.
        DISABLE_RW_REGS_HISTORY = Disable_Hist_State

    End Sub

    Private Sub cmdVcoSpiGui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVcoSpiGui.Click

        ' Calling Show and then BringToFront brings the window forward even when it is already
        ' open behind others, before its register text is preset to "5".
        McmVcoSpiGui.Show()
        McmVcoSpiGui.BringToFront()
        McmVcoSpiGui.txtSynthReg.Text = "5"

    End Sub

    ''' <summary>
    ''' The handler runs on both checking and unchecking, and it passes the new state to
    ''' set_leak_auto.
    ''' </summary>
    Private Sub chkAutoLeakAdj_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoLeakAdj.CheckedChanged

        ' Empty or non-numeric text is replaced with "0.0" so the CDbl call below cannot fail.
        If Not IsNumeric(txtVCOcycles.Text) Or txtVCOcycles.Text = "" Then txtVCOcycles.Text = "0.0"

        ' Register 9 is read back either way, so the controls show what set_leak_auto left in it.
        Mod_REGSET_BELNODEX.set_leak_auto(chkAutoLeakAdj.Checked, CDbl(txtVCOcycles.Text))
        reg_09_read_and_update_form()

    End Sub

    ''' <summary>
    ''' Clears both the stored history and the text shown in the history window.
    ''' </summary>
    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click

        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""

    End Sub

End Class
