' These form handlers move values between the device's registers 00h to 06h and the controls that
' edit them. A read button calls a read-and-update routine, which fetches the word with
' ReadRegister and splits it with Get_Bit_Slice (high bit, then low bit) into checkboxes, combo
' boxes and numeric boxes, and shows the same bits as hex in a TextBoxRegN. A write button
' rebuilds the word from the controls by OR-ing shifted bits and passes it to WriteRegister.
' Register 04h also has a fractional view, where the 24-bit value is read as a fraction of 2^24.
Partial Public Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

#Region "Register 00h"
    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        ' Only bit 5 is taken from the form, so every other bit of register 00h is written as
        ' zero. Checked gives &H20.
        Dim reg_00_hex As Long = &H0
        If Me.reg00_5.Checked Then reg_00_hex = reg_00_hex Or (1 << 5)
        WriteRegister(0, reg_00_hex, "")
    End Sub

#End Region

#Region "Register 01h"
    Private Sub reg_01_read_and_update_form()
        Dim reg1 As ULong
        ReadRegister(1, reg1, "")

        Me.reg01_0.Checked = Get_Bit_Slice(reg1, 0, 0)
        Me.reg01_1.Checked = Get_Bit_Slice(reg1, 1, 1)
        Me.reg01_2.Checked = Get_Bit_Slice(reg1, 2, 2)
        Me.reg01_3.Checked = Get_Bit_Slice(reg1, 3, 3)
        Me.reg01_4.Checked = Get_Bit_Slice(reg1, 4, 4)
        Me.reg01_5.Checked = Get_Bit_Slice(reg1, 5, 5)
        Me.reg01_6.Checked = Get_Bit_Slice(reg1, 6, 6)
        Me.reg01_7.Checked = Get_Bit_Slice(reg1, 7, 7)
        Me.reg01_8.Checked = Get_Bit_Slice(reg1, 8, 8)

        ' Bits 8 to 0 as hex. For example, if bits 0 and 8 are set, the box shows 101.
        Me.TextBoxReg1.Text = Hex(Get_Bit_Slice(reg1, 8, 0))
    End Sub

    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub

    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        ' Each checked box adds its own bit. With reg01_0 and reg01_8 checked, the word is 1 Or
        ' 256 = 257 (&H101), so the write mirrors the read above bit for bit.
        Dim reg1_write As Integer = 0

        If Me.reg01_0.Checked Then reg1_write = reg1_write Or (1 << 0)
        If Me.reg01_1.Checked Then reg1_write = reg1_write Or (1 << 1)
        If Me.reg01_2.Checked Then reg1_write = reg1_write Or (1 << 2)
        If Me.reg01_3.Checked Then reg1_write = reg1_write Or (1 << 3)
        If Me.reg01_4.Checked Then reg1_write = reg1_write Or (1 << 4)
        If Me.reg01_5.Checked Then reg1_write = reg1_write Or (1 << 5)
        If Me.reg01_6.Checked Then reg1_write = reg1_write Or (1 << 6)
        If Me.reg01_7.Checked Then reg1_write = reg1_write Or (1 << 7)
        If Me.reg01_8.Checked Then reg1_write = reg1_write Or (1 << 8)

        WriteRegister(1, reg1_write, "")
    End Sub
#End Region

#Region "Register 02h"
    Private Sub reg_02_read_and_update_form()
        Dim reg2 As Long
        ReadRegister(2, reg2, "")

        ' Decimal copy of bits 13 to 0. This box is also the source that cmd_reg_02_write_Click
        ' parses, so a read followed by a write sends back the same value.
        Me.reg02_13_to_0.Text = Str(Get_Bit_Slice(reg2, 13, 0))

        Me.TextBoxReg2.Text = Hex(Get_Bit_Slice(reg2, 13, 0))
    End Sub

    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click
        reg_02_read_and_update_form()
    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        Dim reg2 As Integer

        GetLong_from_MaskedTxtBox(reg2, False, Me.reg02_13_to_0, 1, 2 ^ 14 - 1, False)           ' Integer part, 1 to 16383

        WriteRegister(2, reg2, "")
    End Sub
#End Region

#Region "Register 03h"
    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click

        Dim reg3 As Integer

        ' The bounds 0 and 2^19 - 1 match the 19 bits (18 to 0) that the read routine shows.
        GetLong_from_MaskedTxtBox(reg3, False, Me.reg03_18_to_0, 0, 2 ^ 19 - 1, False)

        WriteRegister(3, reg3, "")
    End Sub

    Private Sub reg_03_read_and_update_form()
        Dim reg3 As Long
        ReadRegister(3, reg3, "")

        Me.reg03_18_to_0.Text = Str(Get_Bit_Slice(reg3, 18, 0))

        Me.TextBoxReg3.Text = Hex(Get_Bit_Slice(reg3, 18, 0))
    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click
        reg_03_read_and_update_form()
    End Sub

#End Region

#Region "Register 04h"

    Private Sub reg_04_read_and_update_form()
        Dim reg4 As Long
        ReadRegister(4, reg4, "")

        ' Unlike the other registers, the whole word is shown without a bit slice, and this box
        ' holds hex text rather than decimal.
        Me.reg04_23_to_0.Text = Hex(reg4)

        ' The fraction is the 24-bit value over 2^24. For example, &H400000 = 4194304 gives 0.25.
        Dim reg4dec = reg4 / (2 ^ 24)

        Me.reg04_23_to_0frac.Text = reg4dec

        Me.TextBoxReg4.Text = Hex(reg4)
    End Sub

    Private Sub cmd_reg_04_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_read.Click
        reg_04_read_and_update_form()
    End Sub

    Private Sub cmd_reg_04_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_write.Click

        Dim reg4 As Integer

        ' The read and conversion routines fill this box with hex text, and this call passes True
        ' as its second argument where registers 2 and 3 pass False.
        GetLong_from_MaskedTxtBox(reg4, True, Me.reg04_23_to_0, 0, 2 ^ 24 - 1, False)       ' THIS FIELD IS A BIT DIFFERENT!!!

        WriteRegister(4, reg4, "")
    End Sub

    Private Sub cmd_reg_04_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_fractohex.Click
        On Error GoTo ErrHandler
        ' Assigning the product to an Integer rounds it. For example, 0.5 * 16777216 = 8388608
        ' gives 800000. If the text is not numeric, CDbl raises an error, control jumps to
        ' ErrHandler, and the hex box is left unchanged.
        Dim reg4dec As Integer = CDbl(Me.reg04_23_to_0frac.Text) * 2 ^ 24
        Me.reg04_23_to_0.Text = Hex(reg4dec)
        Exit Sub
ErrHandler:
        OnErrorEvent()
    End Sub

    Private Sub cmd_reg_04_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_04_hextofrac.Click
        On Error GoTo ErrHandler
        ' This is the reverse of cmd_reg_04_fractohex_Click: the hex box's integer is divided by
        ' 2^24.
        Dim reg4 As Double = Convert_ASCII_To_Integer(Me.reg04_23_to_0.Text) / (2 ^ 24)
        Me.reg04_23_to_0frac.Text = reg4
        Exit Sub
ErrHandler:
        OnErrorEvent()
    End Sub
#End Region

#Region "Register 06h"
    Private Sub reg_06_read_and_update_form()
        Dim reg6 As ULong
        ReadRegister(6, reg6, "")

        ' The two-bit field value is used directly as the combo box index, so each multi-bit combo
        ' list must keep its entries in field-code order, 0 to 3.
        Me.reg06_3_to_2.SelectedIndex = Str(Get_Bit_Slice(reg6, 3, 2))
        Me.reg06_7.Checked = Get_Bit_Slice(reg6, 7, 7)
        Me.reg06_8.Checked = Get_Bit_Slice(reg6, 8, 8)
        Me.reg06_9.Checked = Get_Bit_Slice(reg6, 9, 9)
        Me.reg06_10.Checked = Get_Bit_Slice(reg6, 10, 10)
        Me.reg06_11.Checked = Get_Bit_Slice(reg6, 11, 11)
        Me.reg06_17_to_16.SelectedIndex = Str(Get_Bit_Slice(reg6, 17, 16))
        Me.reg06_18.Checked = Get_Bit_Slice(reg6, 18, 18)
        Me.reg06_20_to_19.SelectedIndex = Str(Get_Bit_Slice(reg6, 20, 19))
        Me.reg06_21.Checked = Get_Bit_Slice(reg6, 21, 21)
        Me.reg06_22.Checked = Get_Bit_Slice(reg6, 22, 22)

        ' One slice of bits 22 to 0 covers every field shown, including bits 1 to 0, 6 to 4 and 15
        ' to 12, which have no control.
        Me.TextBoxReg6.Text = Hex(Get_Bit_Slice(reg6, 22, 0))
    End Sub

    Private Sub cmd_reg_06_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_read.Click
        reg_06_read_and_update_form()
    End Sub

    Private Sub cmd_reg_06_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_06_write.Click
        On Error GoTo ErrHandler
        ' Bits with no control (1 to 0, 6 to 4 and 15 to 12) stay zero. For example, index 3 at
        ' bits 20 to 19 contributes 3 << 19 = &H180000.
        Dim reg6 As Long = 0

        reg6 = reg6 Or (Me.reg06_3_to_2.SelectedIndex << 2)         ' Phase polarity
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_7.Checked) << 7)
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_8.Checked) << 8)
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_9.Checked) << 9)
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_10.Checked) << 10)
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_11.Checked) << 11)
        reg6 = reg6 Or (Me.reg06_17_to_16.SelectedIndex << 16)      ' Kvco trim
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_18.Checked) << 18)     ' Extend Kvco range
        reg6 = reg6 Or (Me.reg06_20_to_19.SelectedIndex << 19)      ' Icp
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_21.Checked) << 21)     ' Icp polarity
        reg6 = reg6 Or (Bool_to_Int(Me.reg06_22.Checked) << 22)     ' 3-state Icp

        WriteRegister(6, reg6, "")
        Exit Sub
ErrHandler:
        OnErrorEvent()
    End Sub

    ''' <summary>
    ''' Visual Basic converts True to -1, and shifting -1 would set every higher bit. Converting to
    ''' exactly 1 or 0 keeps each flag to its single bit.
    ''' </summary>
    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        If bool Then
            Return 1
        Else
            Return 0
        End If
    End Function
#End Region

End Class
