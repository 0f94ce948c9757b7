' Reads hardware registers 1, 9 and 11 when their read buttons are clicked and shows each
' register's bit fields on the form. Each Click handler calls a matching routine, which passes its
' register number to Generic_RW_Regs.ReadRegister and splits the result with Get_Bit_Slice, high
' bit first, then low bit. One-bit fields set check boxes. Wider fields set a combo box's
' SelectedIndex, so each combo's items must be listed in field-value order.
Partial Public Class DetailedSettings78707
    Inherits System.Windows.Forms.Form

    Private Sub reg_01_read_and_update_form()

        Dim reg As Integer = 1
        Dim data As ULong
        Generic_RW_Regs.ReadRegister(reg, data, "")

        '# --- REGISTER 01 --- #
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

    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub

    Private Sub reg_09_read_and_update_form()

        Dim reg As Integer = 9
        Dim data As ULong
        Generic_RW_Regs.ReadRegister(reg, data, "")

        '# --- REGISTER 09 --- #
        reg09_2_to_0.SelectedIndex = Get_Bit_Slice(data, 2, 0)
        reg09_7_to_5.SelectedIndex = Get_Bit_Slice(data, 7, 5)
        reg09_13_to_10.SelectedIndex = Get_Bit_Slice(data, 13, 10)
        reg09_17_to_14.SelectedIndex = Get_Bit_Slice(data, 17, 14)
        reg09_20_to_18.SelectedIndex = Get_Bit_Slice(data, 20, 18)
        reg09_23_to_21.SelectedIndex = Get_Bit_Slice(data, 23, 21)

    End Sub

    Private Sub cmd_reg_09_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_09_read.Click
        reg_09_read_and_update_form()
    End Sub

    '############### SUPPORT FUNCTIONS ####################

    Private Function Bool_to_Int(ByVal bool As Boolean) As Integer
        If bool = True Then Return 1 Else Return 0
    End Function

    Private Function Word_to_Subword(ByVal word As Long, ByVal highbit As Integer, ByVal lowbit As Integer) As Long
        Dim bitmask As Integer
        Dim subword As Long
        ' The mask has highbit-lowbit+1 ones; for word &HB4, highbit 5 and lowbit 2, the mask is
        ' 15, the shifted word is &H2D, and the result is 13.
        bitmask = (1 << (highbit - lowbit + 1)) - 1
        subword = (word >> lowbit) And bitmask
        Return subword
    End Function

    Private Sub reg_11_read_and_update_form()

        Dim reg As Integer = 11
        Dim data As ULong
        Generic_RW_Regs.ReadRegister(reg, data, "")

        '# --- REGISTER 11 --- #
        reg11_2_to_0.SelectedIndex = Get_Bit_Slice(data, 2, 0)
        reg11_3.Checked = Get_Bit_Slice(data, 3, 3)
        reg11_4.Checked = Get_Bit_Slice(data, 4, 4)
        reg11_5.Checked = Get_Bit_Slice(data, 5, 5)
        reg11_6.Checked = Get_Bit_Slice(data, 6, 6)
        reg11_7.Checked = Get_Bit_Slice(data, 7, 7)
        reg11_8.Checked = Get_Bit_Slice(data, 8, 8)
        reg11_9.Checked = Get_Bit_Slice(data, 9, 9)
        reg11_10.Checked = Get_Bit_Slice(data, 10, 10)

    End Sub

    Private Sub cmd_reg_11_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_read.Click
        reg_11_read_and_update_form()
    End Sub

End Class
