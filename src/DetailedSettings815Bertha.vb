''' <summary>
''' Register window of the 701/702 parts (REGSET 3): one list line per register of the product,
''' "NN: value", with the register number in decimal and its value in hex. Selecting a line puts
''' the register and its value in the two boxes; Write sends the boxes to the chip.
''' </summary>
Public Class DetailedSettings815Bertha

    ''' <summary>
    ''' Reads registers 0 to REGS_NUMBER - 1 and lists them, between BEGIN and END lines in the
    ''' history.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()
        Dim regVal As Long

        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")
        lst_regs.Items.Clear()
        For regAddress As Integer = 0 To CURRENT_CHIP_INFO.REGS_NUMBER - 1
            ReadRegister(regAddress, regVal, "")
            lst_regs.Items.Add(Format(regAddress, "00") & ": " & Hex(regVal))
        Next regAddress
        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - END --------")
    End Sub

    Private Sub lst_regs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_regs.SelectedIndexChanged
        If lst_regs.SelectedIndex < 0 Then Exit Sub
        txt_reg_address.Text = lst_regs.SelectedIndex
        txt_reg_value.Text = Split(lst_regs.SelectedItem, ": ")(1)
    End Sub

    Private Sub cmd_reg_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_write.Click
        Dim regAddress As Long
        Dim regVal As Long

        ' The register is one of the product's, in decimal; the value is hex, 24 bits. Nothing is
        ' written when either box is refused.
        If GetLong_from_TxtBox(regAddress, False, txt_reg_address, 0, CURRENT_CHIP_INFO.REGS_NUMBER - 1, False) AndAlso _
           GetLong_from_TxtBox(regVal, True, txt_reg_value, 0, &HFFFFFF, False) Then
            WriteRegister(regAddress, regVal, "")
        End If
    End Sub

    Private Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        Read_All_Regs_and_Update_Form()
    End Sub

    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        ' Clears the stored history and the history window's text together.
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

End Class
