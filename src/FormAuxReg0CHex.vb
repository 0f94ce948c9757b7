''' <summary>
''' Reads and writes register 12 (0Ch), whose width depends on the chip family: 24 bits on the
''' TALDAVEX6855 register set and 14 bits on the others.
''' </summary>
Public Class FormAuxReg0CHex
    'this class is used to set the REGS
    'Register 0C is Used to select analog LD pins for different chip 
    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click
        Dim Value As Long = 0

        If (CURRENT_CHIP_INFO.REGSET = REGSET_E9301) Then

            ' &HFFFFFF = 16777215, the largest 24-bit value.
            GetLong_from_TxtBox(Value, False, TextBox_reg12, 0, &HFFFFFF, False)

            If (Value < 0 Or Value > 16777215.0) Then
                MsgBox("Out of range")
            End If
        Else
            ' &H3FFF = 16383, the largest 14-bit value.
            GetLong_from_TxtBox(Value, False, TextBox_reg12, 0, &H3FFF, False)

            If (Value < 0 Or Value > 16383.0) Then
                MsgBox("Out of range")
            End If
        End If

        WriteRegister(12, Value, "")

        ' Focus goes back to the main window's VCO frequency box after the write.
        Frm_BelnoDex_Interface.txt_VCO_Frequency.Focus()
    End Sub


    Private Sub Button_Read_Reg0ch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read_Reg0ch.Click
        Dim BFValue_12 As Long = 0

        ReadRegister(12, BFValue_12, "")

        ' The slice widths match the write limits: bits 23..0 on the 6855 set, bits 13..0
        ' otherwise.
        If (CURRENT_CHIP_INFO.REGSET = REGSET_E9301) Then
            TextBox_reg12.Text = Str(Get_Bit_Slice(BFValue_12, 23, 0))
        Else
            TextBox_reg12.Text = Str(Get_Bit_Slice(BFValue_12, 13, 0))
        End If
    End Sub
End Class
