' Lets the user read and write four device registers from this form. The read handlers call
' ReadRegister, split the result into bit slices with Get_Bit_Slice, and show them as checkboxes
' or as decimal text. The write handlers rebuild a value from the same controls and pass it to
' WriteRegister. Register 0 has only a write path.
Partial Public Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub cmd_reg_00_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_00_write.Click
        Dim i As Long

        i = 0
        ' Bit 5 is the only bit this control sets, so every other bit of register 0 is written as
        ' 0; when checked, the value written is 32.
        If (reg00_5.Checked = True) Then i = i Or &H20

        WriteRegister(0, i, "")

    End Sub

    Private Sub reg_01_read_and_update_form()
        Dim reg_num As Integer
        Dim uvalue As ULong

        reg_num = 1

        ReadRegister(reg_num, uvalue, "")

        ' Passing the same index as both slice bounds isolates one bit, so checkbox reg01_k
        ' mirrors bit k.
        reg01_0.Checked = CBool(Get_Bit_Slice(uvalue, 0, 0))
        reg01_1.Checked = CBool(Get_Bit_Slice(uvalue, 1, 1))
        reg01_2.Checked = CBool(Get_Bit_Slice(uvalue, 2, 2))
        reg01_3.Checked = CBool(Get_Bit_Slice(uvalue, 3, 3))
        reg01_4.Checked = CBool(Get_Bit_Slice(uvalue, 4, 4))
        reg01_5.Checked = CBool(Get_Bit_Slice(uvalue, 5, 5))
        reg01_6.Checked = CBool(Get_Bit_Slice(uvalue, 6, 6))
        reg01_7.Checked = CBool(Get_Bit_Slice(uvalue, 7, 7))
        reg01_8.Checked = CBool(Get_Bit_Slice(uvalue, 8, 8))

    End Sub

    Private Sub cmd_reg_01_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_read.Click
        reg_01_read_and_update_form()
    End Sub

    Private Sub cmd_reg_01_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_01_write.Click
        Dim i As Integer

        i = 0
        ' Each checkbox reg01_k adds 2^k; for example, checking bits 0 and 8 gives 1 Or &H100 =
        ' 257.
        If (reg01_0.Checked = True) Then i = i Or 1
        If (reg01_1.Checked = True) Then i = i Or 2
        If (reg01_2.Checked = True) Then i = i Or 4
        If (reg01_3.Checked = True) Then i = i Or 8
        If (reg01_4.Checked = True) Then i = i Or &H10
        If (reg01_5.Checked = True) Then i = i Or &H20
        If (reg01_6.Checked = True) Then i = i Or &H40
        If (reg01_7.Checked = True) Then i = i Or &H80
        If (reg01_8.Checked = True) Then i = i Or &H100
        WriteRegister(1, i, "")

    End Sub


    Private Sub reg_02_read_and_update_form()
        Dim value As Long

        ReadRegister(2, value, "")

        ' Bits 13..0 form a 14-bit field (0 to 16383); Str puts a leading space before
        ' non-negative numbers.
        reg02_13_to_0.Text = Str(Get_Bit_Slice(value, 13, 0))

    End Sub


    Private Sub cmd_reg_02_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_read.Click

        reg_02_read_and_update_form()

    End Sub

    Private Sub cmd_reg_02_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_02_write.Click
        Dim i As Integer

        ' The limits 1 and &H3FFF match the 14-bit field read back in reg_02_read_and_update_form,
        ' with 0 excluded, unlike register 3.
        GetLong_from_MaskedTxtBox(i, False, reg02_13_to_0, 1, &H3FFF, False)
        WriteRegister(2, i, "")


    End Sub

    Private Sub cmd_reg_03_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_write.Click
        Dim i As Integer

        ' &H7FFFF = 524287 is the largest 19-bit value, matching bits 18..0 shown on read; the
        ' lower limit here is 0.
        GetLong_from_MaskedTxtBox(i, False, reg03_18_to_0, 0, &H7FFFF, False)
        WriteRegister(3, i, "")

    End Sub

    Private Sub reg_03_read_and_update_form()
        Dim value As Long

        ReadRegister(3, value, "")

        reg03_18_to_0.Text = Str(Get_Bit_Slice(value, 18, 0))

    End Sub

    Private Sub cmd_reg_03_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_03_read.Click

        reg_03_read_and_update_form()

    End Sub

End Class
