''' <summary>
''' A Windows form that shows and edits bit fields of registers 13, 28, 29, 30 and 31. Each field is
''' unpacked with Get_Bit_Slice into a combo box index, a check box or binary text, and each write
''' handler packs the controls back into one integer for WriteRegister. Read All walks 64 addresses:
''' it puts each address into register 28, pulses register 30, and takes the low nibble of register
''' 31. It builds a listing and a nibble stream from these for disassembly. Every edit in
''' edit_rom_box is translated at once, with GLOBAL_TRANSLATION_MODE (set from prog_mode) choosing
''' the path, and each activation of the form refreshes every register view.
''' </summary>
Public Class EFROM_interface
    Public GLOBAL_SETFG_Source_Stream As String
    Public GLOBAL_REG_Source_Stream As String
    Public Const REG_COMPILER_MODE As Integer = 0
    Public Const SETFG_ASSEMBLER_MODE As Integer = 1
    ''' <summary>
    ''' The numeric value doubles as the prog_mode list index, so the list order must match these
    ''' constants.
    ''' </summary>
    Public GLOBAL_TRANSLATION_MODE As Byte = REG_COMPILER_MODE 'determines what to do when the user types in the edit window.
    ''' <summary>
    ''' Created in the Load handler, not here, so it stays Nothing until the form has loaded.
    ''' </summary>
    Private glb_toolTip As ToolTip = Nothing
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Runs each time the form gains focus, so the controls reflect the hardware even if another
    ''' window changed the registers. Setting SelectedIndex last raises SelectedIndexChanged, which
    ''' writes the same value back into GLOBAL_TRANSLATION_MODE.
    ''' </summary>
    Private Sub EFROM_interface_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        reg_13_read_and_update_form()
        reg_28_read_and_update_form()
        reg_2930_read_and_update_form()
        reg_31_read_and_update_form()
        prog_mode.SelectedIndex = GLOBAL_TRANSLATION_MODE
    End Sub

    Private Sub reg_efrom_read_and_update_form()

    End Sub


    Private Sub reg_13_read_and_update_form()
        Dim read_value As ULong
        Const REG_NUM As Integer = 13
        ReadRegister(REG_NUM, read_value, "")

        ' Each combo box's SelectedIndex equals the raw field value, so its list must hold one
        ' entry per value in ascending order, e.g. 16 entries for a 4-bit field. Single bits go to
        ' Checked, where a nonzero slice converts to True. Example: reading 0x12345 gives indexes
        ' 5, 4 and 3, bit 13 checked, and index 1 for bits 18..16.
        reg13_3_to_0.SelectedIndex = Get_Bit_Slice(read_value, 3, 0)
        reg13_7_to_4.SelectedIndex = Get_Bit_Slice(read_value, 7, 4)
        reg13_9_to_8.SelectedIndex = Get_Bit_Slice(read_value, 9, 8)

        reg13_10.Checked = Get_Bit_Slice(read_value, 10, 10)
        reg13_11.Checked = Get_Bit_Slice(read_value, 11, 11)
        reg13_12.Checked = Get_Bit_Slice(read_value, 12, 12)
        reg13_13.Checked = Get_Bit_Slice(read_value, 13, 13)
        reg13_14.Checked = Get_Bit_Slice(read_value, 14, 14)
        reg13_15.Checked = Get_Bit_Slice(read_value, 15, 15)
        reg13_18_to_16.SelectedIndex = Get_Bit_Slice(read_value, 18, 16)
        reg13_19.Checked = Get_Bit_Slice(read_value, 19, 19)
        reg13_20.Checked = Get_Bit_Slice(read_value, 20, 20)
        reg13_21.Checked = Get_Bit_Slice(read_value, 21, 21)
        reg13_22.Checked = Get_Bit_Slice(read_value, 22, 22)
        reg13_23.Checked = Get_Bit_Slice(read_value, 23, 23)

    End Sub

    Private Sub cmd_reg_13_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_read.Click
        reg_13_read_and_update_form()
    End Sub

    Private Sub cmd_reg_13_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_13_write.Click
        On Error GoTo cmd_reg_13_write_error
        ' Reverses the read layout field by field. Example: indexes 5, 4, 3, reg13_13 checked and
        ' index 1 at bits 18..16 give 5 Or &H40 Or &H300 Or &H2000 Or &H10000 = &H12345. Unchecked
        ' bits stay 0 because write_value starts at 0.
        Dim write_value As Integer = 0
        write_value = write_value Or (reg13_3_to_0.SelectedIndex << 0)
        write_value = write_value Or (reg13_7_to_4.SelectedIndex << 4)
        write_value = write_value Or (reg13_9_to_8.SelectedIndex << 8)

        If reg13_10.Checked Then write_value = write_value Or (1 << 10)
        If reg13_11.Checked Then write_value = write_value Or (1 << 11)
        If reg13_12.Checked Then write_value = write_value Or (1 << 12)
        If reg13_13.Checked Then write_value = write_value Or (1 << 13)
        If reg13_14.Checked Then write_value = write_value Or (1 << 14)
        If reg13_15.Checked Then write_value = write_value Or (1 << 15)
        write_value = write_value Or (reg13_18_to_16.SelectedIndex << 16)
        If reg13_19.Checked Then write_value = write_value Or (1 << 19)
        If reg13_20.Checked Then write_value = write_value Or (1 << 20)
        If reg13_21.Checked Then write_value = write_value Or (1 << 21)
        If reg13_22.Checked Then write_value = write_value Or (1 << 22)
        If reg13_23.Checked Then write_value = write_value Or (1 << 23)

        WriteRegister(13, write_value, "")

        Exit Sub
cmd_reg_13_write_error:
        ' Turns off the handler before calling OnErrorEvent, so an error raised inside the report
        ' is not caught by this same label again.
        On Error GoTo 0
        OnErrorEvent()
    End Sub

    Private Sub reg_28_read_and_update_form()
        Dim read_value As ULong
        Const REG_NUM As Integer = 28
        ReadRegister(REG_NUM, read_value, "")

        ' The whole low byte is one field, so the combo box needs 256 entries for every value to
        ' map to an index.
        reg28_7_to_0.SelectedIndex = Get_Bit_Slice(read_value, 7, 0)

    End Sub

    Private Sub cmd_reg_28_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_28_read.Click
        reg_28_read_and_update_form()
    End Sub

    Private Sub cmd_reg_28_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_28_write.Click
        On Error GoTo cmd_reg_28_write_error

        Dim write_value As Integer = 0
        write_value = write_value Or (reg28_7_to_0.SelectedIndex << 0)

        WriteRegister(28, write_value, "")

        Exit Sub
cmd_reg_28_write_error:
        On Error GoTo 0
        OnErrorEvent()
    End Sub


    Private Sub reg_2930_read_and_update_form()
        Dim read_value As ULong
        ReadRegister(29, read_value, "")
        ' Only bit 0 of register 29 and bits 0..5 of register 30 are shown. The same read_value is
        ' reused for the second read.
        reg29_0.Checked = Get_Bit_Slice(read_value, 0, 0)

        ReadRegister(30, read_value, "")
        reg30_0.Checked = Get_Bit_Slice(read_value, 0, 0)
        reg30_1.Checked = Get_Bit_Slice(read_value, 1, 1)
        reg30_2.Checked = Get_Bit_Slice(read_value, 2, 2)
        reg30_3.Checked = Get_Bit_Slice(read_value, 3, 3)
        reg30_4.Checked = Get_Bit_Slice(read_value, 4, 4)
        reg30_5.Checked = Get_Bit_Slice(read_value, 5, 5)

    End Sub

    Private Sub cmd_reg_2930_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_2930_read.Click
        reg_2930_read_and_update_form()
    End Sub

    Private Sub cmd_reg_2930_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_2930_write.Click
        On Error GoTo cmd_reg_2930_write_error
        Dim write_value As Integer = 0

        If reg29_0.Checked Then write_value = write_value Or (1 << 0)
        WriteRegister(29, write_value, "")
        ' Cleared so that register 29's bit does not leak into the value written to register 30.
        write_value = 0
        If reg30_0.Checked Then write_value = write_value Or (1 << 0)
        If reg30_1.Checked Then write_value = write_value Or (1 << 1)
        If reg30_2.Checked Then write_value = write_value Or (1 << 2)
        If reg30_3.Checked Then write_value = write_value Or (1 << 3)
        If reg30_4.Checked Then write_value = write_value Or (1 << 4)
        If reg30_5.Checked Then write_value = write_value Or (1 << 5)
        WriteRegister(30, write_value, "")

        Exit Sub
cmd_reg_2930_write_error:
        On Error GoTo 0
        OnErrorEvent()
    End Sub


    Private Sub reg_31_read_and_update_form()
        Dim read_value As ULong
        Const REG_NUM As Integer = 31
        ReadRegister(REG_NUM, read_value, "")
        ' The binary string is parsed back as a decimal number only so Format can zero-pad it.
        ' Example: slice 5 becomes "101", then 101, then "0101". The 8-bit fields stay within
        ' Integer range because 11111111 is well under the Int32 limit.
        reg31_3_to_0.Text = Format(CInt(dec2bin(Get_Bit_Slice(read_value, 3, 0))), "0000")
        reg31_7_to_4.Text = Format(CInt(dec2bin(Get_Bit_Slice(read_value, 7, 4))), "0000")
        reg31_15_to_8.Text = Format(CInt(dec2bin(Get_Bit_Slice(read_value, 15, 8))), "00000000")
        reg31_23_to_16.Text = Format(CInt(dec2bin(Get_Bit_Slice(read_value, 23, 16))), "00000000")

    End Sub

    Private Sub cmd_reg_31_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_reg_31_read.Click
        reg_31_read_and_update_form()
    End Sub

    Private Sub read_efrom_all_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles read_efrom_all.Click
        Dim i As ULong
        Dim atom_bin As String
        Dim data As ULong
        Dim shiftin As ULong
        Dim out_stream As String = ""
        Dim nibble_stream As String = ""
        ' Clearing raises TextChanged when the box held text, so the current translation mode runs
        ' once on empty input before the ROM is read.
        edit_rom_box.Clear()

        'EFROM initialization
        ReadRegister(30, shiftin, "")
        ' The prior register 30 value is kept in shiftin so it can be restored after the loop.
        ' During the loop, bits 2 and 5 (4 Or 32 = 36) stay set and only bit 1 (value 2) is
        ' toggled around each read.
        WriteRegister(30, 0 Or 4 Or 32, "")
        For i = 0 To 63
            ' The loop index is the address. Each pass writes it, raises bit 1, samples register
            ' 31 and drops bit 1 again, so the four writes per address must stay in this order.
            WriteRegister(28, i, "")
            WriteRegister(30, 0 Or 2 Or 4 Or 32, "") 'issue read pulse 
            ReadRegister(31, data, "")
            WriteRegister(30, 0 Or 4 Or 32, "") 'deassert read pulse
            atom_bin = dec2bin(CStr(Get_Bit_Slice(data, 3, 0)))
            ' Each listing line holds the decimal address, the hex address, the nibble as four
            ' binary digits and then its decimal value. For address 10 holding 5, the line starts
            ' with 10, and ends with 0101, two tabs and 5.
            out_stream = out_stream & CStr(i) & "," & Convert_To_Hex(i, 0, False) & ": " & Format(CInt(atom_bin), "0000") & vbTab & vbTab & CStr(data And &HF) & vbCrLf
            ' Space-separated decimal nibbles, in address order, are what Instant_Disassembly
            ' receives below.
            nibble_stream = nibble_stream & CStr(data And &HF) & " "
        Next i

        ' Restores register 30 to its value from before the loop, leaving the read bits as they
        ' were found.
        WriteRegister(30, shiftin, "")

        rom_read_raw.Text = out_stream
        Instant_Disassembly(nibble_stream, rom_read_asm.Text)

    End Sub


    ''' <summary>
    ''' Converts by successive subtraction. The weight is doubled up to the largest power of two not
    ''' above the number, then halved down to 1, emitting 1 wherever it fits. Example: "6" gives
    ''' weight 4, then 6→2 "1", 2→0 "1", 0 "0", so the result is "110". A leading minus is stripped
    ''' and put back in front. Callers pass numbers, which become strings implicitly.
    ''' </summary>
    Public Function dec2bin(ByVal num As String) As String
        'This handles the conversion of value as a decimal string to a binary string.

        Dim weight As Long ' weight of binary bit
        Dim outstr As String ' binary result

        weight = 1

        outstr = ""

        Dim NegValue As Boolean 'true if value is a minus number
        If Strings.Left(num, 1) = "-" Then
            NegValue = True
            num = Strings.Right(num, Len(num) - 1) 'remove minus sign temporarily
        Else
            NegValue = False
        End If
        ' scale weight to a value that includes the MSB
        While Strings.Left(num, 1) = "0" 'remove leading zeros
            num = Strings.Right(num, Len(num) - 1)
        End While

        ' An input of "0" loses all its characters to the leading-zero loop, so this branch
        ' returns "0" rather than an empty string.
        If Len(num) = 0 Then
            Return 0
        End If

        ' The string num is compared and subtracted as a number through implicit conversion.
        While (weight * 2 <= num)
            weight *= 2
        End While
        ' main conversion algorithm
        While (weight >= 1)
            If (num >= weight) Then
                num = num - weight
                outstr = outstr + "1"
            Else
                outstr = outstr + "0"
            End If
            ' When weight is 1, the result 0.5 assigned back to a Long rounds to even, giving 0,
            ' which ends the loop.
            weight = weight / 2
        End While

        If NegValue = True Then
            outstr = "-" + outstr
        End If
        dec2bin = outstr
    End Function

    Private Sub edit_rom_box_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_rom_box.TextChanged

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Parse what is in the text edit box, this determines what mode to be used:

        Dim SetFG_stream As String = ""
        ' In register mode the text is first compiled to a SetFG stream, and that stream is
        ' assembled into translate_rom_box. In assembler mode the text is assembled directly, with
        ' mcode_box also passed.
        Select Case GLOBAL_TRANSLATION_MODE
            Case REG_COMPILER_MODE
                'Run the text box at the register compile.  Instant Register view
                Instant_REG_Compiler(edit_rom_box.Text, SetFG_stream)
                'run the RegMap at the Set FG Assembly, which links to machine code
                Instant_Assembly(SetFG_stream, translate_rom_box.Text, "")

            Case SETFG_ASSEMBLER_MODE
                'Run text box at set FG assembler.  Instant Machine Code View
                Instant_Assembly(edit_rom_box.Text, translate_rom_box.Text, mcode_box.Text)
            ' prog_mode also lists a third entry, index 2. Once it is selected, the next edit
            ' lands here and is not translated.
            Case Else
                MsgBox("ERROR: ILLEGAL TRANSLATION MODE")
                Exit Sub
        End Select

    End Sub

    Private Sub prog_mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prog_mode.SelectedIndexChanged
        ' Only changes the mode for later edits. The text already in the edit box is not
        ' re-translated until it changes.
        GLOBAL_TRANSLATION_MODE = prog_mode.SelectedIndex
    End Sub

    Private Sub prog_box_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prog_box.Click
        'Converts what is in the mcode_box and prints it to the rom_format_box.

        Dim text_line As String = ""
        Dim load_value(0 To 63) As Byte
        Dim o_stream As String = ""
        Dim temp_line As String = ""
        Dim atom As String = ""
        Dim i As Integer = 0
        Dim ones_count As Integer = 0
        Dim j As Integer = 0

        text_line = mcode_box.Text

        ' The outer loop takes mcode_box one line at a time, and the inner loop splits each line
        ' on spaces. The counter i therefore counts values across all lines, filling load_value in
        ' order from index 0.
        While Get_Line(text_line, temp_line) 'gets addr lines first.  Then atoms
            While Get_Atom(temp_line, atom, " ")
                load_value(i) = CByte(CInt(atom))
                ' Each value is rendered as 4 binary digits, so o_stream is one concatenated bit
                ' string, four characters per value.
                o_stream = o_stream & Convert_To_Bin(atom, 4, False)
                i = i + 1
            End While
        End While


        ' Counts the "1" characters in that bit string, and this count is reported as the total
        ' bits to be programmed. Example: values 5 and 3 give "01010011", which is 2 nibbles and 4
        ' ones.
        For j = 1 To Len(o_stream)
            If Mid(o_stream, j, 1) = "1" Then
                ones_count += 1
            End If
        Next

        o_stream = o_stream & vbCrLf & "Nibble Count = " & i & vbCrLf
        o_stream = o_stream & "Total Bits to be Programmed = " & ones_count & vbCrLf

        rom_format_box.Text = o_stream

    End Sub

    Private Sub save_romfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_romfile.Click
        Dim FileName As String = ""
        Save_Stream_to_File(FileName, edit_rom_box.Text)
    End Sub

    ''' <summary>
    ''' The loaded text goes into the edit box, whose TextChanged compiles or assembles it.
    ''' </summary>
    Private Sub load_romfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles load_romfile.Click
        Dim FileName As String = ""
        Dim Stream As String = ""
        ' The edit box is replaced only when loading reports success. Otherwise the existing text
        ' and its translation are left alone.
        If Load_Stream_from_File(FileName, Stream) Then edit_rom_box.Text = Stream
    End Sub

    ''' <summary>
    ''' Copies the code disassembled by Read All into the edit box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        edit_rom_box.Text = rom_read_asm.Text
    End Sub

    Private Sub EFROM_interface_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        glb_toolTip = New ToolTip()
        glb_toolTip.SetToolTip(prog_box, "Programmes the EFROM")

    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's top-left corner. Example: cursor (300,200)
        ' with form at (250,150) gives offset (50,50), and a later move to (320,230) puts the form
        ' at (270,180), keeping the grab point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' The form follows the cursor only between MouseDown and MouseUp on the form itself.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub

End Class
