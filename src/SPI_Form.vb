''' <summary>
''' Lets the user write and read device registers, with the address and data typed as hex into text
''' boxes and passed to WriteRegister and ReadRegister. When CheckBox1 is checked, a write is
''' followed by a read of the same address through the read handler, and the read box is shaded to
''' show whether the values match. Any run-time error in either handler goes to OnErrorEvent and the
''' handler then exits.
''' </summary>
Public Class SPI_Form

    Sub SPI_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Sub Txt_Addr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Addr_Write.TextChanged

    End Sub

    Sub Btn_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Write.Click
        Dim addr As Byte, Data As UInteger
        On Error GoTo SPI_Form_Error

        ' "&H" makes Val parse the text as hex, so "1F" becomes 31. A result above 255 overflows
        ' the Byte and jumps to the error handler.
        addr = Val("&H" & Txt_Addr_Write.Text)
        Data = Val("&H" & Txt_Data_Write.Text)
        Txt_Addr_Write.BackColor = Color.White
        Txt_Data_Write.BackColor = Color.White

        WriteRegister(addr, Data, "Write through Direct SPI Form")
        If CheckBox1.CheckState = CheckState.Checked Then
            Txt_Addr_Read.Text = Txt_Addr_Write.Text
            Btn_Read_Click(sender, e)
            ' Comparing parsed numbers rather than text means "0A" and "A" count as equal.
            If Val("&H" & Txt_Data_Write.Text) <> Val("&H" & Txt_Data_Read.Text) Then
                ' This shading must come after Btn_Read_Click, which resets this box to white.
                Txt_Data_Read.BackColor = Color.PowderBlue
            Else
                Txt_Data_Read.BackColor = Color.LightGray
            End If
        End If
        SPI_Form_Exit:
        On Error GoTo 0
        Exit Sub

        SPI_Form_Error:
        OnErrorEvent()
        Resume SPI_Form_Exit
    End Sub

    Sub Txt_Data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Data_Write.TextChanged

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub Txt_Addr_Read_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Addr_Read.TextChanged

    End Sub

    Private Sub Btn_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Read.Click
        Dim addr As Byte, Data As UInteger
        On Error GoTo SPI_Form_Error

        addr = Val("&H" & Txt_Addr_Read.Text)
        Txt_Addr_Read.BackColor = Color.White
        Txt_Data_Read.BackColor = Color.White

        ReadRegister(addr, Data, "Read through Direct SPI Form")
        ' Hex adds no padding, so 10 is shown as "A".
        Txt_Data_Read.Text = Hex(Data)

        SPI_Form_Exit:
        On Error GoTo 0
        Exit Sub

        SPI_Form_Error:
        OnErrorEvent()
        Resume SPI_Form_Exit
    End Sub

    Private Sub Txt_Data_Read_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Data_Read.TextChanged

    End Sub
End Class
