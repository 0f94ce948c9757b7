' Moves values between this form's controls and device registers 23 to 26, and also writes
' register 11, reads all registers, clears the register history, opens the main window and drags
' the form. Each register has a reader that fetches the value with ReadRegister, widens it to
' UInt64 and splits it into bit slices for checkboxes, a combo box or a text box, and a Read
' button that calls that reader. Each write handler builds the whole value from zero out of the
' controls and sends it with WriteRegister, so bits that have no control are written as 0.
' Dragging uses the fields drag, mousex and mousey: mouse-down sets them, mouse-move reads them
' and mouse-up clears drag.
Partial Public Class DetailedSettingsC7701eng
    Inherits System.Windows.Forms.Form

#Region " Register  23 - functions "
    ''' <summary>
    ''' Reads register 23 once and shows bits 0 to 11 in twelve checkboxes, each checked when its
    ''' one-bit slice is non-zero; higher bits are not shown. For example, a value of &amp;H805
    ''' checks reg23_0, reg23_2 and reg23_11.
    ''' </summary>
    Private Sub reg_23_read_and_update_form()
        'Register 23:
        'REGISTER 23 (0x17)
        Dim curr_val_long As Long
        Dim curr_val As UInt64
        Dim Reg_num As Integer

        Reg_num = &H17 '23

        Call ReadRegister(Reg_num, curr_val_long, "")
        ' Long to UInt64 is a checked conversion, so a negative value read here would raise an
        ' OverflowException before any checkbox is updated.
        curr_val = curr_val_long

        reg23_0.Checked = Get_Bit_Slice(curr_val, &H0, &H0) <> 0
        reg23_1.Checked = Get_Bit_Slice(curr_val, &H1, &H1) <> 0
        reg23_2.Checked = Get_Bit_Slice(curr_val, &H2, &H2) <> 0
        reg23_3.Checked = Get_Bit_Slice(curr_val, &H3, &H3) <> 0
        reg23_4.Checked = Get_Bit_Slice(curr_val, &H4, &H4) <> 0
        reg23_5.Checked = Get_Bit_Slice(curr_val, &H5, &H5) <> 0
        reg23_6.Checked = Get_Bit_Slice(curr_val, &H6, &H6) <> 0
        reg23_7.Checked = Get_Bit_Slice(curr_val, &H7, &H7) <> 0
        reg23_8.Checked = Get_Bit_Slice(curr_val, &H8, &H8) <> 0
        reg23_9.Checked = Get_Bit_Slice(curr_val, &H9, &H9) <> 0
        reg23_10.Checked = Get_Bit_Slice(curr_val, &HA, &HA) <> 0
        reg23_11.Checked = Get_Bit_Slice(curr_val, &HB, &HB) <> 0

    End Sub
    Private Sub cmd_reg_23_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_23_read.Click
        ' The button and Read_All_Regs_and_Update_Form share this reader, so both refresh exactly
        ' the same controls.
        reg_23_read_and_update_form()
    End Sub

    Private Sub cmd_reg_23_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_23_write.Click
        ' The value starts at zero and each checked box ORs in its own bit, so the written value
        ' comes only from the form; unchecked boxes and bits above 11 go out as 0 and replace what
        ' the device held. For example, checking only reg23_1 and reg23_3 writes &HA.
        Dim tmp_val_long As Long = 0
        Dim tmp_val As UInt64 = 0
        Dim Reg_num As Integer

        Reg_num = &H17 '23

        If (reg23_0.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H0)
        End If
        If (reg23_1.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H1)
        End If
        If (reg23_2.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H2)
        End If
        If (reg23_3.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H3)
        End If
        If (reg23_4.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H4)
        End If
        If (reg23_5.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H5)
        End If
        If (reg23_6.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H6)
        End If
        If (reg23_7.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H7)
        End If
        If (reg23_8.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H8)
        End If
        If (reg23_9.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H9)
        End If
        If (reg23_10.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HA)
        End If
        If (reg23_11.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HB)
        End If

        ' Converted back to Long because WriteRegister is given the Long variable; the largest
        ' possible value, &HFFF, fits easily.
        tmp_val_long = tmp_val
        Call WriteRegister(Reg_num, tmp_val_long, "")

    End Sub
#End Region
#Region " Register  24 - functions "
    ''' <summary>
    ''' Register 24 holds a three-bit field in bits 2 to 0, shown as a combo box index, and single
    ''' bits 3 to 20, each shown as a checkbox.
    ''' </summary>
    Private Sub reg_24_read_and_update_form()
        'Register 24:
        'REGISTER 24 (0x18)
        Dim curr_val_long As Long
        Dim curr_val As UInt64
        Dim Reg_num As Integer

        Reg_num = 24

        Call ReadRegister(Reg_num, curr_val_long, "")
        curr_val = curr_val_long

        ' The slice with bounds 2 and 0 yields 0 to 7 and is used directly as the index, so the
        ' combo box needs at least eight items in field order; setting an index past its last item
        ' throws ArgumentOutOfRangeException. Low bits 110 select item 6.
        reg24_2_to_0.SelectedIndex = Get_Bit_Slice(curr_val, 2, &H0)
        reg24_3.Checked = Get_Bit_Slice(curr_val, &H3, &H3) <> 0
        reg24_4.Checked = Get_Bit_Slice(curr_val, &H4, &H4) <> 0
        reg24_5.Checked = Get_Bit_Slice(curr_val, &H5, &H5) <> 0
        reg24_6.Checked = Get_Bit_Slice(curr_val, &H6, &H6) <> 0
        reg24_7.Checked = Get_Bit_Slice(curr_val, &H7, &H7) <> 0
        reg24_8.Checked = Get_Bit_Slice(curr_val, &H8, &H8) <> 0
        reg24_9.Checked = Get_Bit_Slice(curr_val, &H9, &H9) <> 0
        reg24_10.Checked = Get_Bit_Slice(curr_val, &HA, &HA) <> 0
        reg24_11.Checked = Get_Bit_Slice(curr_val, &HB, &HB) <> 0
        reg24_12.Checked = Get_Bit_Slice(curr_val, &HC, &HC) <> 0
        reg24_13.Checked = Get_Bit_Slice(curr_val, &HD, &HD) <> 0
        reg24_14.Checked = Get_Bit_Slice(curr_val, &HE, &HE) <> 0
        reg24_15.Checked = Get_Bit_Slice(curr_val, &HF, &HF) <> 0
        reg24_16.Checked = Get_Bit_Slice(curr_val, &H10, &H10) <> 0
        reg24_17.Checked = Get_Bit_Slice(curr_val, &H11, &H11) <> 0
        reg24_18.Checked = Get_Bit_Slice(curr_val, &H12, &H12) <> 0
        reg24_19.Checked = Get_Bit_Slice(curr_val, &H13, &H13) <> 0
        reg24_20.Checked = Get_Bit_Slice(curr_val, &H14, &H14) <> 0


    End Sub
    Private Sub cmd_reg_24_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_24_read.Click
        reg_24_read_and_update_form()
    End Sub

    Private Sub cmd_reg_24_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_24_write.Click
        Dim tmp_val_long As Long = 0
        Dim tmp_val As UInt64 = 0
        Dim Reg_num As Integer

        Reg_num = 24

        ' Mirrors the read: the index is written as the raw field value. Index 5 puts binary 101
        ' into bits 2 to 0, and an index of 8 or more would reach into bit 3.
        tmp_val = tmp_val Or (reg24_2_to_0.SelectedIndex << &H0)

        If (reg24_3.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H3)
        End If
        If (reg24_4.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H4)
        End If
        If (reg24_5.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H5)
        End If
        If (reg24_6.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H6)
        End If
        If (reg24_7.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H7)
        End If
        If (reg24_8.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H8)
        End If
        If (reg24_9.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H9)
        End If
        If (reg24_10.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HA)
        End If
        If (reg24_11.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HB)
        End If
        If (reg24_12.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HC)
        End If
        If (reg24_13.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HD)
        End If
        If (reg24_14.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HE)
        End If
        If (reg24_15.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HF)
        End If
        If (reg24_16.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H10)
        End If
        If (reg24_17.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H11)
        End If
        If (reg24_18.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H12)
        End If
        If (reg24_19.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H13)
        End If
        If (reg24_20.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H14)
        End If

        ' With every control set, the value is at most &H1FFFFF, well within Long.
        tmp_val_long = tmp_val
        Call WriteRegister(Reg_num, tmp_val_long, "")
    End Sub
#End Region
#Region " Register  25 - functions "
    ''' <summary>
    ''' Maps bits 0 to 23 one-for-one onto checkboxes reg25_0 to reg25_23. The write handler below
    ''' is the exact inverse.
    ''' </summary>
    Private Sub reg_25_read_and_update_form()
        'Register 25:
        'REGISTER 25 (0x19)
        Dim curr_val_long As Long
        Dim curr_val As UInt64
        Dim Reg_num As Integer

        Reg_num = 25

        Call ReadRegister(Reg_num, curr_val_long, "")
        curr_val = curr_val_long

        reg25_0.Checked = Get_Bit_Slice(curr_val, &H0, &H0) <> 0
        reg25_1.Checked = Get_Bit_Slice(curr_val, &H1, &H1) <> 0
        reg25_2.Checked = Get_Bit_Slice(curr_val, &H2, &H2) <> 0
        reg25_3.Checked = Get_Bit_Slice(curr_val, &H3, &H3) <> 0
        reg25_4.Checked = Get_Bit_Slice(curr_val, &H4, &H4) <> 0
        reg25_5.Checked = Get_Bit_Slice(curr_val, &H5, &H5) <> 0
        reg25_6.Checked = Get_Bit_Slice(curr_val, &H6, &H6) <> 0
        reg25_7.Checked = Get_Bit_Slice(curr_val, &H7, &H7) <> 0

        reg25_8.Checked = Get_Bit_Slice(curr_val, &H8, &H8) <> 0
        reg25_9.Checked = Get_Bit_Slice(curr_val, &H9, &H9) <> 0
        reg25_10.Checked = Get_Bit_Slice(curr_val, &HA, &HA) <> 0
        reg25_11.Checked = Get_Bit_Slice(curr_val, &HB, &HB) <> 0
        reg25_12.Checked = Get_Bit_Slice(curr_val, &HC, &HC) <> 0
        reg25_13.Checked = Get_Bit_Slice(curr_val, &HD, &HD) <> 0
        reg25_14.Checked = Get_Bit_Slice(curr_val, &HE, &HE) <> 0
        reg25_15.Checked = Get_Bit_Slice(curr_val, &HF, &HF) <> 0

        reg25_16.Checked = Get_Bit_Slice(curr_val, &H10, &H10) <> 0
        reg25_17.Checked = Get_Bit_Slice(curr_val, &H11, &H11) <> 0
        reg25_18.Checked = Get_Bit_Slice(curr_val, &H12, &H12) <> 0
        reg25_19.Checked = Get_Bit_Slice(curr_val, &H13, &H13) <> 0
        reg25_20.Checked = Get_Bit_Slice(curr_val, &H14, &H14) <> 0
        reg25_21.Checked = Get_Bit_Slice(curr_val, &H15, &H15) <> 0
        reg25_22.Checked = Get_Bit_Slice(curr_val, &H16, &H16) <> 0
        reg25_23.Checked = Get_Bit_Slice(curr_val, &H17, &H17) <> 0
    End Sub
    Private Sub cmd_reg_25_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_25_read.Click
        reg_25_read_and_update_form()
    End Sub

    Private Sub cmd_reg_25_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_25_write.Click
        ' Same build-from-zero approach as register 23. All 24 boxes checked gives &HFFFFFF, and
        ' none checked writes 0.
        Dim tmp_val_long As Long = 0
        Dim tmp_val As UInt64 = 0
        Dim Reg_num As Integer

        Reg_num = 25

        If (reg25_0.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H0)
        End If
        If (reg25_1.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H1)
        End If
        If (reg25_2.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H2)
        End If
        If (reg25_3.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H3)
        End If
        If (reg25_4.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H4)
        End If
        If (reg25_5.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H5)
        End If
        If (reg25_6.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H6)
        End If
        If (reg25_7.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H7)
        End If

        If (reg25_8.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H8)
        End If
        If (reg25_9.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H9)
        End If
        If (reg25_10.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HA)
        End If
        If (reg25_11.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HB)
        End If
        If (reg25_12.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HC)
        End If
        If (reg25_13.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HD)
        End If
        If (reg25_14.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HE)
        End If
        If (reg25_15.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HF)
        End If

        If (reg25_16.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H10)
        End If
        If (reg25_17.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H11)
        End If
        If (reg25_18.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H12)
        End If
        If (reg25_19.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H13)
        End If
        If (reg25_20.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H14)
        End If
        If (reg25_21.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H15)
        End If
        If (reg25_22.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H16)
        End If
        If (reg25_23.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H17)
        End If

        tmp_val_long = tmp_val
        Call WriteRegister(Reg_num, tmp_val_long, "")
    End Sub
#End Region
#Region " Register  26 - functions "
    ''' <summary>
    ''' Register 26 is treated as one 24-bit number and edited as hex text instead of as individual
    ''' bits.
    ''' </summary>
    Private Sub reg_26_read_and_update_form()
        'Register 26:
        'REGISTER 26 (0x1A) - Bits 23 to 0
        Dim curr_val_long As Long
        Dim curr_val As UInt64
        Dim Reg_num As Integer

        Reg_num = &H1A '26

        Call ReadRegister(Reg_num, curr_val_long, "")
        curr_val = curr_val_long

        ' Hex prints no prefix and no leading zeros, so a field of &H0000FF shows as "FF". The
        ' write handler reads the same text box.
        reg26_23_to_0.Text = Hex(Get_Bit_Slice(curr_val, 23, &H0))

    End Sub
    Private Sub cmd_reg_26_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_26_read.Click
        reg_26_read_and_update_form()
    End Sub

    Private Sub cmd_reg_26_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_26_write.Click
        Dim tmp_val As Long = 0
        Dim Reg_num As Integer

        Reg_num = &H1A '26

        ' Bounds 0 and &HFFFFFF keep the entered value within the 24 bits that the read shows. The
        ' result lands in tmp_val, which goes straight to WriteRegister with no UInt64 step.
        Call GetLong_from_TxtBox(tmp_val, True, reg26_23_to_0, 0, &HFFFFFF, False)
        Call WriteRegister(Reg_num, tmp_val, "")
    End Sub
#End Region
#Region " Read_All_Regs_and_Update_Form "
    ''' <summary>
    ''' Refreshes every register section in a fixed order. ReadWriteRegister_Comment writes BEGIN
    ''' and END markers, prefixed with the form title, around the reads so the history shows them as
    ''' one batch.
    ''' </summary>
    Sub Read_All_Regs_and_Update_Form()
        'This function will update the Form with register settings read from the board.

        Call ReadWriteRegister_Comment(Me.Text & " - " & "Read_All_Regs_and_Update_Form" & " - " & "BEGIN" & " ------")

        ' Registers 5, 13, 14, 17, 18 and 19 have no call in this list, so their controls keep
        ' whatever they showed before.
        Call reg_01_read_and_update_form()
        Call reg_02_read_and_update_form()
        Call reg_03_read_and_update_form()
        Call reg_04_read_and_update_form()
        Call reg_06_read_and_update_form()
        Call reg_07_read_and_update_form()
        Call reg_08_read_and_update_form()
        Call reg_09_read_and_update_form()
        Call reg_10_read_and_update_form()
        Call reg_11_read_and_update_form()
        Call reg_12_read_and_update_form()
        Call reg_15_read_and_update_form()
        Call reg_16_read_and_update_form()
        Call reg_20_read_and_update_form()
        Call reg_21_read_and_update_form()
        Call reg_22_read_and_update_form()
        Call reg_23_read_and_update_form()
        Call reg_24_read_and_update_form()
        Call reg_25_read_and_update_form()
        Call reg_26_read_and_update_form()

        ' No error handling lies between the markers, so the END marker is written only if every
        ' reader returns normally.
        Call ReadWriteRegister_Comment(Me.Text & " - " & "Read_All_Regs_and_Update_Form" & " - " & "END" & " --------")

    End Sub
    Private Sub cmd_read_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_read_all.Click
        Call Read_All_Regs_and_Update_Form()
    End Sub
#End Region
    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        ' Resets the history through History_INIT, then empties the history form's text box so the
        ' display matches the cleared history.
        Call History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""
    End Sub

    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        ' Show followed by BringToFront also brings the main window forward when it is already
        ' open behind other windows.
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub
    ''' <summary>
    ''' Refreshes register 16 through its shared reader, just as the Read All path does.
    ''' </summary>
    Private Sub cmd_reg_16_read_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_16_read.Click
        reg_16_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Builds register 11 from zero. Combo fields sit at bit offsets 0, 15, 17 and 20, and
    ''' checkboxes set bits 3 to 6 and 9 to 11. Bits 7, 8, 12 to 14, 19 and 22 upward have no
    ''' control and are written as 0.
    ''' </summary>
    Private Sub cmd_reg_11_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_11_write.Click
        Dim tmp_val As Long = 0
        Dim Reg_num As Integer

        Reg_num = 11

        ' Each combo index is shifted to its field's low bit. For example, index 3 in
        ' reg11_18_to_17 gives 3 << 17 = &H60000, which sets bits 17 and 18. An index too large
        ' for its field spills into the bits above it.
        tmp_val = tmp_val Or (reg11_2_to_0.SelectedIndex << &H0)
        tmp_val = tmp_val Or (reg11_16_to_15.SelectedIndex << &HF)
        tmp_val = tmp_val Or (reg11_18_to_17.SelectedIndex << &H11)
        tmp_val = tmp_val Or (reg11_21_to_20.SelectedIndex << &H14)


        If (reg11_3.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H3)
        End If
        If (reg11_4.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H4)
        End If

        If (reg11_5.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H5)
        End If
        If (reg11_6.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H6)
        End If


        If (reg11_9.Checked = True) Then
            tmp_val = tmp_val Or (1 << &H9)
        End If
        If (reg11_10.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HA)
        End If
        If (reg11_11.Checked = True) Then
            tmp_val = tmp_val Or (1 << &HB)
        End If

        Call WriteRegister(Reg_num, tmp_val, "")
    End Sub
    ''' <summary>
    ''' These three handlers drag the form by its body using the shared drag, mousex and mousey
    ''' fields. They carry no Handles clause, so they respond only to events they are attached to
    ''' with AddHandler.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True  'Sets drag to true since the form is clicked
        ' Stores the cursor's offset from the form's corner, not its absolute position. For
        ' example, a cursor at X 500 over a form at Left 300 gives mousex 200.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left  'Sets mousex to current X coordinate of mouse
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top  'Sets mousey to current Y coordinate of mouse
    End Sub
    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'If drag is set to true which is only when mouse is clicked on the form
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor. Continuing the
            ' example, moving the cursor to X 650 sets Left to 450.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey 'Sets the location of the form basically where the mouse is currently on the screen minus where it is located
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Form1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Once drag is false, mouse-move events stop repositioning the form until the next
        ' mouse-down.
        drag = False  'Drag is set to false if mouse is released
    End Sub
End Class
