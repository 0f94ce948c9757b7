' Ties the register controls on a detailed-settings form to a hardware register interface through
' Generic_RW_Regs. Write handlers pack check boxes and combo box indexes into one integer and send
' it with WriteRegister, while read helpers fetch a register and push its bit fields back into the
' controls. Read_All_Regs_and_Update_Form runs every per-register read helper between BEGIN and
' END markers in the register history. Activation can relabel controls by chip product ID and
' refresh everything. Other handlers switch the register text boxes between hex and decimal and
' let the user drag the form by its body.
Partial Public Class DetailedSettingsE9301
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the 16-bit value for register 25. Bits 0–7, 14 and 15 come from check boxes, and bits
    ''' 8–13 come from three 2-bit fields. For those fields the combo box index is multiplied by the
    ''' field's lowest bit weight, so index 3 in reg25_9_to_8 gives 3 × 256 = 768, which sets bits 8
    ''' and 9.
    ''' </summary>
    Private Sub cmd_reg_25_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_25_write.Click
        Dim reg_value As Int32

        reg_value = 0

        If reg25_0.Checked = True Then
            reg_value = reg_value Or 2 ^ 0
        End If
        If reg25_1.Checked = True Then
            reg_value = reg_value Or 2 ^ 1
        End If
        If reg25_2.Checked = True Then
            reg_value = reg_value Or 2 ^ 2
        End If
        If reg25_3.Checked = True Then
            reg_value = reg_value Or 2 ^ 3
        End If
        If reg25_4.Checked = True Then
            reg_value = reg_value Or 2 ^ 4
        End If
        If reg25_5.Checked = True Then
            reg_value = reg_value Or 2 ^ 5
        End If
        If reg25_6.Checked = True Then
            reg_value = reg_value Or 2 ^ 6
        End If
        If reg25_7.Checked = True Then
            reg_value = reg_value Or 2 ^ 7
        End If

        ' Each 2-bit field is shifted by multiplication rather than by a shift operator. The index
        ' therefore has to fit in two bits or it would spill into the next field.
        reg_value = reg_value Or (2 ^ 8) * reg25_9_to_8.SelectedIndex
        reg_value = reg_value Or (2 ^ 10) * reg25_11_to_10.SelectedIndex
        reg_value = reg_value Or (2 ^ 12) * reg25_13_to_12.SelectedIndex

        If reg25_14.Checked = True Then
            reg_value = reg_value Or 2 ^ 14
        End If
        If reg25_15.Checked = True Then
            reg_value = reg_value Or 2 ^ 15
        End If

        ' The value is sent only once, after all sixteen bits are assembled.
        Generic_RW_Regs.WriteRegister(25, reg_value, "")
    End Sub

    ''' <summary>
    ''' Register 26 carries a single 24-bit field. Get_Bit_Slice keeps bits 23..0 of the value, and
    ''' the result is shown in hex in both the field box and the general register box, so the two
    ''' stay in step.
    ''' </summary>
    Private Sub reg_26_read_and_update_form()
        Dim lo_long As Int64
        Dim hi_long As UInt64

        Call Generic_RW_Regs.ReadRegister(26, lo_long, "")

        ' Get_Bit_Slice is given the unsigned copy, not the signed value that ReadRegister
        ' returned.
        hi_long = CULng(lo_long)

        reg26_23_to_0.Text = Hex$(Get_Bit_Slice(hi_long, 23, 0))
        TextBoxReg1Ah.Text = Hex$(Get_Bit_Slice(hi_long, 23, 0))

    End Sub

    Private Sub cmd_reg_26_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_26_read.Click
        reg_26_read_and_update_form()
    End Sub

    Private Sub cmd_reg_26_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_26_write.Click
        Dim reg_value As Long
        reg_value = 0

        ' Limits the text box entry to 0 through 2^24 − 1 (16777215), matching the 24-bit field
        ' shown by the read helper.
        Call GetLong_from_TxtBox(reg_value, True, reg26_23_to_0, 0, (2 ^ 24) - 1, False)

        Call Generic_RW_Regs.WriteRegister(26, reg_value, "")
    End Sub

    ''' <summary>
    ''' Reads the registers one after another in the listed ascending order. Each helper refreshes
    ''' its own controls. The BEGIN and END comment lines are prefixed with the form's title so the
    ''' block can be picked out in the shared history log.
    ''' </summary>
    Public Sub Read_All_Regs_and_Update_Form()
        Call Generic_RW_Regs.ReadWriteRegister_Comment(MyBase.Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")

        reg_01_read_and_update_form()
        reg_02_read_and_update_form()
        reg_03_read_and_update_form()
        reg_04_read_and_update_form()
        reg_06_read_and_update_form()
        reg_07_read_and_update_form()
        reg_08_read_and_update_form()
        reg_09_read_and_update_form()
        reg_10_read_and_update_form()
        reg_11_read_and_update_form()
        reg_12_read_and_update_form()
        reg_15_read_and_update_form()
        reg_16_read_and_update_form()
        reg_20_read_and_update_form()
        reg_22_read_and_update_form()
        reg_23_read_and_update_form()
        reg_25_read_and_update_form()
        reg_26_read_and_update_form()

        Call Generic_RW_Regs.ReadWriteRegister_Comment(MyBase.Text & " - Read_All_Regs_and_Update_Form - END --------")
    End Sub

    Private Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click

        ' With no hardware interface selected, the button does nothing.
        If (INTERFACE_NONE = True) Then
            Exit Sub
        End If

        Call Read_All_Regs_and_Update_Form()

    End Sub

    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        ' Resets the history state first, then empties the text box on the history form that
        ' displays it.
        Call History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

    Private Sub cmd_reg_16_read_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_16_read.Click
        Call reg_16_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Packs register 11 (address &amp;HB). A 3-bit field from a combo box index sits at bit 0, and
    ''' 2-bit fields start at bits 15, 17 and 20. Single check boxes set bits 3–6 and 9–11. For
    ''' example, index 2 in reg11_18_to_17 adds 2 × 2^17 = 262144, which sets bit 18.
    ''' </summary>
    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        Dim reg_value As Long

        reg_value = 0

        reg_value = reg_value Or (2 ^ 0) * reg11_2_to_0.SelectedIndex
        reg_value = reg_value Or (2 ^ 15) * reg11_16_to_15.SelectedIndex
        reg_value = reg_value Or (2 ^ 17) * reg11_18_to_17.SelectedIndex
        reg_value = reg_value Or (2 ^ 20) * reg11_21_to_20.SelectedIndex

        If reg11_3.Checked = True Then : reg_value = reg_value Or 2 ^ 3 : End If
        If reg11_4.Checked = True Then : reg_value = reg_value Or 2 ^ 4 : End If
        If reg11_5.Checked = True Then : reg_value = reg_value Or 2 ^ 5 : End If
        If reg11_6.Checked = True Then : reg_value = reg_value Or 2 ^ 6 : End If
        If reg11_9.Checked = True Then : reg_value = reg_value Or 2 ^ 9 : End If
        If reg11_10.Checked = True Then : reg_value = reg_value Or 2 ^ 10 : End If
        If reg11_11.Checked = True Then : reg_value = reg_value Or 2 ^ 11 : End If

        Generic_RW_Regs.WriteRegister(&HB, reg_value, "")
    End Sub


    Private Sub DetailedSettingsE9301_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The relabeling for this product ID runs before the interface check. Labels therefore
        ' change even when no hardware is connected, and they are not reset when a different chip
        ' is selected.
        If (CURRENT_CHIP_INFO.PROD_ID = "TALDAVEX6183LP5HE") Then
            Label46.Text = "[7:6] LO1 Power ctrl"
            Label47.Text = "[9:9] LO2 Power ctrl"

            reg23_0.Text = "00: LO1 Out SE Mode"
            reg23_1.Text = "01: LO2 Out SE Mode"
            reg23_3.Text = "03: Kill LO1 Buffer"
            reg23_4.Text = "04: Kill LO2 Buffer"
            reg23_6.Text = "06: LO2 Buff En (from SPI)"
        End If

        If (INTERFACE_NONE = True) Then
            Exit Sub
        End If

        ' A full read on every activation happens only when auto-update is ticked on the main
        ' interface form.
        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked = True Then
            Call Read_All_Regs_and_Update_Form()
        End If
    End Sub


    ''' <summary>
    ''' Converts the decimal text in one register text box to hex. The box is picked by register
    ''' number, and 10–26 map to names with a two-digit hex suffix. Numbers with no matching case,
    ''' such as 13 and 14, leave every box unchanged.
    ''' </summary>
    Private Sub popluateTextBoxRegFormat(ByVal regnumber As Long)

        Select Case regnumber
            Case 1
                TextBoxReg1.Text = Hex(TextBoxReg1.Text)
            Case 2
                TextBoxReg2.Text = Hex(TextBoxReg2.Text)
            Case 3
                TextBoxReg3.Text = Hex(TextBoxReg3.Text)
            Case 4
                TextBoxReg4.Text = Hex(TextBoxReg4.Text)
            Case 5
                TextBoxReg5.Text = Hex(TextBoxReg5.Text)
            Case 6
                TextBoxReg6.Text = Hex(TextBoxReg6.Text)
            Case 7
                TextBoxReg7.Text = Hex(TextBoxReg7.Text)
            Case 8
                TextBoxReg8.Text = Hex(TextBoxReg8.Text)
            Case 9
                TextBoxReg9.Text = Hex(TextBoxReg9.Text)
            Case 10
                TextBoxReg0Ah.Text = Hex(TextBoxReg0Ah.Text)
            Case 11
                TextBoxReg0Bh.Text = Hex(TextBoxReg0Bh.Text)
            Case 12
                TextBoxReg0Ch.Text = Hex(TextBoxReg0Ch.Text)
            Case 15
                TextBoxReg0Fh.Text = Hex(TextBoxReg0Fh.Text)
            Case 16
                TextBoxReg10h.Text = Hex(TextBoxReg10h.Text)
            Case 17
                TextBoxReg11h.Text = Hex(TextBoxReg11h.Text)
            Case 18
                TextBoxReg12h.Text = Hex(TextBoxReg12h.Text)
            Case 19
                TextBoxReg13h.Text = Hex(TextBoxReg13h.Text)
            Case 20
                TextBoxReg14h.Text = Hex(TextBoxReg14h.Text)
            Case 21
                TextBoxReg15h.Text = Hex(TextBoxReg15h.Text)
            Case 22
                TextBoxReg16h.Text = Hex(TextBoxReg16h.Text)
            Case 23
                TextBoxReg17h.Text = Hex(TextBoxReg17h.Text)
            Case 24
                TextBoxReg18h.Text = Hex(TextBoxReg18h.Text)
            Case 25
                TextBoxReg19h.Text = Hex(TextBoxReg19h.Text)
            Case 26
                TextBoxReg1Ah.Text = Hex(TextBoxReg1Ah.Text)
        End Select

    End Sub

    ''' <summary>
    ''' Any nonzero argument turns all register boxes 1–26 from hex to decimal. Zero turns them from
    ''' decimal to hex.
    ''' </summary>
    Private Sub Convert_Text_Box_Hex_Deciamal(ByVal converttodecimal As Integer)

        Dim i As Integer = 0

        For i = 1 To 26 '26 is the last register
            If converttodecimal <> 0 Then
                Call convertTextBoxRegToDecimal(i)
            Else
                Call popluateTextBoxRegFormat(i)
            End If
        Next i

    End Sub

    Private Sub convertTextBoxRegToDecimal(ByVal regnumber As Integer)
        ' Builds the control name from the register number. Registers below 10 use a bare digit
        ' ("TextBoxReg5"). Others use a zero-padded two-digit hex suffix plus "h", so 26 gives
        ' "TextBoxReg1Ah". The search includes child containers.
        Dim found() As Control = Me.Controls.Find(If(regnumber < 10, "TextBoxReg" & regnumber, "TextBoxReg" & Hex(regnumber).PadLeft(2, "0"c) & "h"), True)
        If found.Length > 0 Then
            ' Parses the box text as base 16 and writes the result back in decimal. If no control
            ' matched the name, nothing is changed.
            found(0).Text = CStr(Convert.ToInt64(found(0).Text, 16))
        End If
    End Sub

#Region "Form Code used to move the form around without a windows ribbon"
    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner. If Left is 100 and the cursor X
    ''' is 150, mousex becomes 50.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor. With mousex 50,
            ' a cursor X of 300 puts Left at 250.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Ends dragging, so later mouse moves no longer reposition the form.
        drag = False
    End Sub
#End Region

End Class
