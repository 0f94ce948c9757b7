' Button handlers read device registers 1, 11 and 13 through ReadRegister and show their bit
' fields on the form. Each handler decodes the value left in its local regval after the call.
' Single bits set a control's Checked property. Multi-bit fields set a list's SelectedIndex or a
' text box. Fields are cut out by Get_Bit_Slice with high and low bit positions, or by the local
' Word_to_Subword. The handlers share no state, so they can run in any order.
Imports BelnoDex.Module_Bit_Utils 'for get_bitslice class
Imports BelnoDex.Generic_RW_Regs
Imports System.Math
Imports System.Drawing.Color

Partial Public Class DetailedSettingsFL75002
    Inherits System.Windows.Forms.Form

    Private Sub cmd_reg_01_read_Click(sender As System.Object, e As System.EventArgs) Handles cmd_reg_01_read.Click
        Dim reg As Integer
        Dim regval As ULong

        reg = 1
        Call ReadRegister(reg, regval, "")

        ' Bit n of register 1 sets control reg01_n, covering bits 0 to 23 one by one.
        reg01_0.Checked = Get_Bit_Slice(regval, 0, 0)
        reg01_1.Checked = Get_Bit_Slice(regval, 1, 1)
        reg01_2.Checked = Get_Bit_Slice(regval, 2, 2)
        reg01_3.Checked = Get_Bit_Slice(regval, 3, 3)
        reg01_4.Checked = Get_Bit_Slice(regval, 4, 4)
        reg01_5.Checked = Get_Bit_Slice(regval, 5, 5)
        reg01_6.Checked = Get_Bit_Slice(regval, 6, 6)
        reg01_7.Checked = Get_Bit_Slice(regval, 7, 7)
        reg01_8.Checked = Get_Bit_Slice(regval, 8, 8)
        reg01_9.Checked = Get_Bit_Slice(regval, 9, 9)
        reg01_10.Checked = Get_Bit_Slice(regval, 10, 10)
        reg01_11.Checked = Get_Bit_Slice(regval, 11, 11)
        reg01_12.Checked = Get_Bit_Slice(regval, 12, 12)
        reg01_13.Checked = Get_Bit_Slice(regval, 13, 13)
        reg01_14.Checked = Get_Bit_Slice(regval, 14, 14)
        reg01_15.Checked = Get_Bit_Slice(regval, 15, 15)
        reg01_16.Checked = Get_Bit_Slice(regval, 16, 16)
        reg01_17.Checked = Get_Bit_Slice(regval, 17, 17)
        reg01_18.Checked = Get_Bit_Slice(regval, 18, 18)
        reg01_19.Checked = Get_Bit_Slice(regval, 19, 19)
        reg01_20.Checked = Get_Bit_Slice(regval, 20, 20)
        reg01_21.Checked = Get_Bit_Slice(regval, 21, 21)
        reg01_22.Checked = Get_Bit_Slice(regval, 22, 22)
        reg01_23.Checked = Get_Bit_Slice(regval, 23, 23)

    End Sub

    Private Sub cmd_reg_0Bx_read_Click(sender As System.Object, e As System.EventArgs) Handles cmd_reg_0Bx_read.Click
        Dim reg As Integer
        Dim regval As ULong

        reg = 11
        Call ReadRegister(reg, regval, "")

        ' Each field value is used directly as the list index, so a list's items must be ordered
        ' so that item n means field value n. Bits 0, 1 and 6 are not shown here.
        reg0Bx_4_to_2.SelectedIndex = Get_Bit_Slice(regval, 4, 2)
        reg0Bx_9_to_7.SelectedIndex = Get_Bit_Slice(regval, 9, 7)
        reg0Bx_13_to_10.SelectedIndex = Get_Bit_Slice(regval, 13, 10)
        reg0Bx_17_to_14.SelectedIndex = Get_Bit_Slice(regval, 17, 14)
        reg0Bx_20_to_18.SelectedIndex = Get_Bit_Slice(regval, 20, 18)
        reg0Bx_23_to_21.SelectedIndex = Get_Bit_Slice(regval, 23, 21)

    End Sub

    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer

        If bool = True Then
            Bool_to_Int = 1
        Else
            Bool_to_Int = 0
        End If

    End Function

    ''' <summary>
    ''' Returns bits highbit down to lowbit of word, moved down to bit 0.
    ''' </summary>
    Private Function Word_to_Subword(ByVal word As Integer, ByVal highbit As Integer, ByVal lowbit As Integer) As Integer
        Dim i As Integer
        Dim mask As Integer

        ' Shifts bind looser than arithmetic in VB, so this is 1 << (highbit - lowbit + 1). For
        ' highbit 2 and lowbit 0 that is 8 - 1 = 7, giving a three-bit mask.
        i = (1 << highbit - lowbit + 1) - 1

        mask = i ' e.g. mask = 31 for highbit - lowbit = 4
        ' With the 2..0 mask of 7, a word of 182 (binary 10110110) gives 182 And 7 = 6.
        Word_to_Subword = (word >> lowbit) And mask

    End Function

    Private Sub cmd_reg_0Dx_read_Click(sender As System.Object, e As System.EventArgs) Handles cmd_reg_0Dx_read.Click
        Dim reg As Integer
        Dim regval As ULong

        reg = 13
        Call ReadRegister(reg, regval, "")

        ' The integer result is turned into text, so a field value of 5 shows as "5".
        reg0Dx_2_to_0.Text = Word_to_Subword(regval, 2, 0)

        reg0Dx_3.Checked = Get_Bit_Slice(regval, 3, 3)
        reg0Dx_4.Checked = Get_Bit_Slice(regval, 4, 4)
        reg0Dx_5.Checked = Get_Bit_Slice(regval, 5, 5)
        reg0Dx_6.Checked = Get_Bit_Slice(regval, 6, 6)
        reg0Dx_7.Checked = Get_Bit_Slice(regval, 7, 7)
        reg0Dx_8.Checked = Get_Bit_Slice(regval, 8, 8)
        reg0Dx_9.Checked = Get_Bit_Slice(regval, 9, 9)
        reg0Dx_10.Checked = Get_Bit_Slice(regval, 10, 10)
        reg0Dx_11.Checked = Get_Bit_Slice(regval, 11, 11)

    End Sub

End Class
