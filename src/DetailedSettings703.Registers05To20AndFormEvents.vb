' Mirrors device registers as checkboxes, combo boxes and text boxes, reading each register into
' its controls and packing the controls back into one value to write. A private
' read_and_update_form routine per register calls ReadRegister with the register address and
' splits the value with get_bit_slice. Read_All_Regs_and_Update_Form runs these routines on load,
' and on every activation while auto-update is checked on the main interface form. Write handlers
' start from zero and OR in each control's bits before a single Generic_RW_Regs.WriteRegister
' call, so any bit without a control is written as zero. The shared drag, mousex and mousey fields
' let the form be dragged with the mouse.
Partial Public Class DetailedSettings703
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Packs register 8: bits 0-9 and 16-19 come from checkboxes, and two combo indexes fill bits
    ''' 10-12 and 13-15. Index 3 in reg08_12_to_10 gives 3 &lt;&lt; 10 = &amp;HC00. An index of 0 to
    ''' 7 fits its three-bit field.
    ''' </summary>
    Private Sub cmd_reg_08_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_08_write.Click
        Dim reg_08 As Int64
        reg_08 = 0
        If reg08_0.Checked Then reg_08 = reg_08 Or &H1
        If reg08_1.Checked Then reg_08 = reg_08 Or &H2
        If reg08_2.Checked Then reg_08 = reg_08 Or &H4
        If reg08_3.Checked Then reg_08 = reg_08 Or &H8
        If reg08_4.Checked Then reg_08 = reg_08 Or &H10
        If reg08_5.Checked Then reg_08 = reg_08 Or &H20
        If reg08_6.Checked Then reg_08 = reg_08 Or &H40
        If reg08_7.Checked Then reg_08 = reg_08 Or &H80
        If reg08_8.Checked Then reg_08 = reg_08 Or &H100
        If reg08_9.Checked Then reg_08 = reg_08 Or &H200
        reg_08 = reg_08 Or reg08_12_to_10.SelectedIndex << 10
        reg_08 = reg_08 Or reg08_15_to_13.SelectedIndex << 13
        If reg08_16.Checked Then reg_08 = reg_08 Or &H10000
        If reg08_17.Checked Then reg_08 = reg_08 Or &H20000
        If reg08_18.Checked Then reg_08 = reg_08 Or &H40000
        If reg08_19.Checked Then reg_08 = reg_08 Or &H80000
        Generic_RW_Regs.WriteRegister(&H8, reg_08, "")
    End Sub


    ''' <summary>
    ''' Shows the whole register 10 value as hex, with no prefix and no leading zeros; 4096 appears
    ''' as "1000".
    ''' </summary>
    Private Sub reg_10_read_and_update_form()
        Dim reg_10 As Int64
        ReadRegister(&HA, reg_10, "")
        'Load into text box settings
        reg10_23_to_0.Text = Hex(reg_10)
    End Sub
    Private Sub cmd_reg_10_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_read.Click
        Call reg_10_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Parses the same text box that the read fills with Hex output. A parse or write exception
    ''' jumps to errorhandle. If the parse fails, nothing is written.
    ''' </summary>
    Private Sub cmd_reg_10_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_10_write.Click
        Dim reg_10 As Int64 = 0

        '*****Reg10******
        On Error GoTo errorhandle
        reg_10 = ASCII_Hex_String.Convert_ASCII_To_Integer(reg10_23_to_0.Text)
        'remaining bits are zero
        '*****Write register****
        Generic_RW_Regs.WriteRegister(&HA, reg_10, "") 'Write reg 10
        ' Keeps the success path from falling through into the error handler.
        Exit Sub
errorhandle:
        Call OnErrorEvent()
    End Sub
    ''' <summary>
    ''' Shows bits 15-0 as decimal through Str, which adds a leading space for non-negative values.
    ''' </summary>
    Private Sub reg_12_read_and_update_form()
        Dim reg_12 As Int64
        ReadRegister(&HC, reg_12, "")

        '******Reg12****Reference Clock Divider***
        reg12_15_to_0.Text = Str(get_bit_slice(reg_12, 15, 0))
    End Sub
    Private Sub cmd_reg_12_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_read.Click
        Call reg_12_read_and_update_form()
    End Sub
    Private Sub cmd_reg_12_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_12_write.Click
        Dim reg_12 As Int64 = 0
        '******Reg12****Reference Clock Divider***
        On Error GoTo errorhandle
        ' CInt accepts the leading space that Str adds, so a value read back can be written
        ' unchanged. Non-numeric text raises an error and goes to the handler. The value is not
        ' masked to 16 bits before the write.
        reg_12 = CInt(reg12_15_to_0.Text)


        'write register 
        Generic_RW_Regs.WriteRegister(&HC, reg_12, "")
        Exit Sub
errorhandle:
        Call OnErrorEvent()
    End Sub
    Private Sub reg_15_read_and_update_form()
        Dim reg_15 As Int64
        ReadRegister(&HF, reg_15, "")
        ' The 5-bit field can hold 0 to 31, but the combo index is clamped at 30, so a raw 31 is
        ' shown as index 30.
        If get_bit_slice(reg_15, 4, 0) > 30 Then
            reg15_4_to_0.SelectedIndex = 30
        Else
            reg15_4_to_0.SelectedIndex = get_bit_slice(reg_15, 4, 0)
        End If
        ' Each one-bit slice converts to Boolean, so 1 checks the box and 0 clears it.
        reg15_5.Checked = get_bit_slice(reg_15, 5, 5)
        reg15_6.Checked = get_bit_slice(reg_15, 6, 6)
        reg15_7.Checked = get_bit_slice(reg_15, 7, 7)
        reg15_8.Checked = get_bit_slice(reg_15, 8, 8)
        reg15_9.Checked = get_bit_slice(reg_15, 9, 9)
    End Sub
    Private Sub cmd_reg_15_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_read.Click
        Call reg_15_read_and_update_form()
    End Sub
    Private Sub cmd_reg_05_fractohex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_fractohex.Click
        Dim reg_05_int As Int64
        On Error GoTo errorhandle
        ' Scales a fraction by 2^24 into a 24-bit value. 0.5 gives 8388608, shown as "800000".
        ' Assigning the Double to Int64 rounds any remainder.
        reg_05_int = CDbl(reg05_23_to_0frac.Text) * 2 ^ 24
        reg05_23_to_0.Text = Hex(reg_05_int)
        Exit Sub
errorhandle:
        Call OnErrorEvent()
    End Sub

    Private Sub cmd_reg_05_hextofrac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_05_hextofrac.Click
        Dim reg_05_frac As Double
        On Error GoTo errorhandle
        ' Inverse of the fraction-to-hex step: "800000" gives 8388608 / 16777216 = 0.5.
        reg_05_frac = (Convert_ASCII_To_Integer(reg05_23_to_0.Text)) / (2 ^ 24)
        reg05_23_to_0frac.Text = reg_05_frac
        Exit Sub
errorhandle:
        Call OnErrorEvent()
    End Sub
    ''' <summary>
    ''' Shows the whole register 13 value as hex, like register 10.
    ''' </summary>
    Private Sub reg_13_read_and_update_form()
        Dim reg_13 As Int64
        ReadRegister(&HD, reg_13, "")
        'Load into text box settings
        reg13_23_to_0.Text = Hex(reg_13)
    End Sub

    Private Sub cmd_reg_13_read_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_read.Click
        Call reg_13_read_and_update_form()
    End Sub

    ''' <summary>
    ''' Activated fires each time the form gains focus, so the registers are re-read on every switch
    ''' back while auto-update is on.
    ''' </summary>
    Private Sub DetailedSettings703_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Frm_BelnoDex_Interface.CheckBox_auto_update.Checked Then
            Call Activate_703()
        End If
    End Sub

    ''' <summary>
    ''' Saves the history flag and forces it on only when the main form asks for history to be
    ''' suppressed on window switches. It restores the saved state after the bracketed refresh.
    ''' </summary>
    Private Sub Activate_703()
        Dim old_history_state As Boolean
        old_history_state = DISABLE_RW_REGS_HISTORY
        If Frm_BelnoDex_Interface.Disable_Hist_When_Switch_Windows = True Then
            DISABLE_RW_REGS_HISTORY = True
        End If

        ReadWriteRegister_Comment(Me.Text & " Activated - BEGIN ------")
        Call Read_All_Regs_and_Update_Form()
        ReadWriteRegister_Comment(Me.Text & " Activated - END --------")
        DISABLE_RW_REGS_HISTORY = old_history_state
    End Sub
    Private Sub cmd_open_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_open_Main.Click
        Frm_BelnoDex_Interface.Show()
        Frm_BelnoDex_Interface.BringToFront()
    End Sub

    ''' <summary>
    ''' Reads every register in a fixed order, so each control reflects the device. BEGIN and END
    ''' markers bracket the reads in the read/write log.
    ''' </summary>
    Sub Read_All_Regs_and_Update_Form()
        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - BEGIN ------")
        Call reg_01_read_and_update_form()
        Call reg_02_read_and_update_form()
        Call reg_03_read_and_update_form()
        Call reg_04_read_and_update_form()
        Call reg_05_read_and_update_form()
        Call reg_06_read_and_update_form()
        Call reg_07_read_and_update_form()
        Call reg_08_read_and_update_form()
        Call reg_09_read_and_update_form()
        Call reg_10_read_and_update_form()
        Call reg_11_read_and_update_form()
        Call reg_12_read_and_update_form()
        Call reg_13_read_and_update_form()
        Call reg_14_read_and_update_form()
        Call reg_15_read_and_update_form()
        Call reg_18_read_and_update_form()
        Call reg_19_read_and_update_form()
        Call reg_20_read_and_update_form()

        ReadWriteRegister_Comment(Me.Text & " - Read_All_Regs_and_Update_Form - END --------")

    End Sub

    ''' <summary>
    ''' Maps True to 1 and False to 0.
    ''' </summary>
    Private Function bool_to_int(ByVal bool As Boolean) As Integer
        If bool Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Resets the history store and empties the history form's text box, so both start over
    ''' together.
    ''' </summary>
    Private Sub Button_Clear_Reg_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Reg_History.Click
        History_INIT()
        History_RW_Regs_Form.TextBox_History_RW_Regs.Text = ""

    End Sub

    Private Sub cmd_reg_13_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_write.Click
        Dim reg_13 As Int64 = 0

        '*****Reg13******
        On Error GoTo errorhandle
        ' Parsed and written the same way as register 10; a parse failure reaches the handler
        ' before any write.
        reg_13 = ASCII_Hex_String.Convert_ASCII_To_Integer(reg13_23_to_0.Text)
        'remaining bits are zero
        '*****Write register****
        Generic_RW_Regs.WriteRegister(&HD, reg_13, "") 'Write reg 13
        Exit Sub
errorhandle:
        Call OnErrorEvent()
    End Sub

    ''' <summary>
    ''' Adds a scroll bar docked to the right, then loads the device state so the controls are
    ''' filled before the form is first shown.
    ''' </summary>
    Private Sub DetailedSettings703_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vScrollBar1 As New VScrollBar()

        ' Dock the scroll bar to the right side of the form.
        vScrollBar1.Dock = DockStyle.Right

        ' Add the control to the form.
        Controls.Add(vScrollBar1)

        Call Read_All_Regs_and_Update_Form()
    End Sub

    Private Sub cmd_reg_14_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_14_read.Click
        Call reg_14_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Only bit 0 of register 14 is mapped to a control.
    ''' </summary>
    Private Sub reg_14_read_and_update_form()
        Dim reg_14 As Int64
        ReadRegister(&HE, reg_14, "")
        reg14_0.Checked = get_bit_slice(reg_14, 0, 0)

    End Sub

    ''' <summary>
    ''' Writes bit 0 from the checkbox; all other bits go out as zero.
    ''' </summary>
    Private Sub cmd_reg_14_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_14_write.Click
        Dim reg_14 As Int64
        reg_14 = 0
        If reg14_0.Checked Then reg_14 = reg_14 Or &H1
        Generic_RW_Regs.WriteRegister(&HE, reg_14, "")
    End Sub


    Private Sub cmd_reg_15_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_15_write.Click
        Dim reg_15 As Int64
        reg_15 = 0
        ' The combo index fills bits 0-4. Index 12 with reg15_5 checked gives 12 Or &H20 = &H2C.
        reg_15 = reg_15 Or reg15_4_to_0.SelectedIndex << 0
        If reg15_5.Checked Then reg_15 = reg_15 Or &H20
        If reg15_6.Checked Then reg_15 = reg_15 Or &H40
        If reg15_7.Checked Then reg_15 = reg_15 Or &H80
        If reg15_8.Checked Then reg_15 = reg_15 Or &H100
        If reg15_9.Checked Then reg_15 = reg_15 Or &H200
        Generic_RW_Regs.WriteRegister(&HF, reg_15, "")

    End Sub
    Private Sub cmd_reg_18_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_18_read.Click
        Call reg_18_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Maps bits 0, 1 and 2 of register 18 to three checkboxes.
    ''' </summary>
    Private Sub reg_18_read_and_update_form()
        Dim reg_18 As Int64
        ReadRegister(&H12, reg_18, "")
        reg18_0.Checked = get_bit_slice(reg_18, 0, 0)
        reg18_1.Checked = get_bit_slice(reg_18, 1, 1)
        reg18_2.Checked = get_bit_slice(reg_18, 2, 2)
    End Sub
    Private Sub cmd_reg_19_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_19_read.Click
        Call reg_19_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Shows bits 15-0 as decimal text and bit 16 as a checkbox.
    ''' </summary>
    Private Sub reg_19_read_and_update_form()
        Dim reg_19 As Int64
        ReadRegister(&H13, reg_19, "")
        reg19_15_to_0.Text = Str(get_bit_slice(reg_19, 15, 0))
        reg19_16.Checked = get_bit_slice(reg_19, 16, 16)
    End Sub
    Private Sub cmd_reg_20_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_20_read.Click
        Call reg_20_read_and_update_form()
    End Sub
    ''' <summary>
    ''' Bits 2-0 go straight to the combo index without clamping, and bit 3 goes to a checkbox.
    ''' </summary>
    Private Sub reg_20_read_and_update_form()
        Dim reg_20 As Int64
        ReadRegister(&H14, reg_20, "")
        reg20_2_to_0.SelectedIndex = get_bit_slice(reg_20, 2, 0)
        reg20_3.Checked = get_bit_slice(reg_20, 3, 3)
    End Sub
    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner in screen coordinates. With the
    ''' cursor at X 500 and the form at Left 420, mousex is 80.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Keeps that offset while dragging: moving the cursor to X 600 sets Left to 520.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Releasing the button ends the drag, so later mouse moves no longer shift the form.
    ''' </summary>
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub
End Class
