''' <summary>
''' Converts between three text forms of a 4-bit nibble program: register listings made of "REG
''' address data" lines, mnemonic source (STOP, WR, AJMP, SKIP, BACK, NOP), and machine code written
''' as decimal nibbles 0–15. Instant_REG_Compiler turns register listings into mnemonic source.
''' Instant_Assembly turns that source into nibble code plus an annotated listing.
''' Instant_Disassembly reads nibble code back into mnemonics through Analyze_Opcode. Each of them
''' walks its input with Get_Line and Get_Atom, which consume the string they are given, and the
''' compiler and assembler both track a register pointer that WR and SKIP advance, BACK moves back
''' and AJMP sets. The file helpers wrap the standard open and save dialogs, and the Convert_To_*
''' functions format fixed-width numbers for the listing.
''' </summary>
Module EFROM_functions

#Region "Load, Save, Disassembly File"
    ''' <summary>
    ''' When FileName is empty, an open dialog asks for one; cancelling leaves it empty and the
    ''' function returns False without touching Stream. A chosen name is written back through ByRef,
    ''' so a later call with the same variable reads that file again without a dialog. Read errors
    ''' are not caught and reach the caller.
    ''' </summary>
    Public Function Load_Stream_from_File(ByRef FileName As String, ByRef Stream As String) As Boolean
        Dim FileDialog As New OpenFileDialog

        If FileName = "" Then
            FileDialog.Filter = "txt|*.*"
            FileDialog.ShowDialog()
            FileName = FileDialog.FileName
        End If

        If FileName <> "" Then
            Stream = My.Computer.FileSystem.ReadAllText(FileName)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Shows the save dialog whatever FileName holds on entry, and returns the chosen name through
    ''' FileName. The file is overwritten, not appended, and written as ASCII, so characters outside
    ''' that range are stored as question marks.
    ''' </summary>
    Public Sub Save_Stream_to_File(ByRef FileName As String, ByRef Stream As String)
        Dim FileDialog As New SaveFileDialog

        FileDialog.Filter = "txt|*.*"
        FileDialog.ShowDialog()
        FileName = FileDialog.FileName
        If FileName <> "" Then
            My.Computer.FileSystem.WriteAllText(FileName, Stream, False, System.Text.Encoding.ASCII)
        End If
    End Sub

    ''' <summary>
    ''' The result only reports whether a file was chosen; when the disassembler rejects a value it
    ''' shows its own message, and Out_Stream keeps the lines decoded before that point.
    ''' </summary>
    Public Function MachineCode_To_SourceFile(ByRef FileName As String, ByRef Out_Stream As String) As Boolean
        Dim FileDialog As New OpenFileDialog

        FileDialog.Filter = "txt|*.*"
        FileDialog.ShowDialog()
        FileName = FileDialog.FileName
        ' Cleared here because Instant_Disassembly appends to its output rather than resetting it.
        Out_Stream = ""

        If FileName <> "" Then
            Instant_Disassembly(My.Computer.FileSystem.ReadAllText(FileName), Out_Stream)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Turns "REG address data" lines into assembler source that moves the register pointer and
    ''' writes the value. Addr_Last mirrors where the pointer stands after the emitted code,
    ''' starting at 0, and each WR leaves it one past the written register, matching the increment
    ''' Instant_Assembly applies. Lines starting with // are copied as they are, other non-empty
    ''' lines are echoed as // comments, and only REG lines produce code, each followed by a blank
    ''' line. Returns True once the input is consumed.
    ''' </summary>
    Public Function Instant_REG_Compiler(ByVal REG_Source As String, ByRef EFR_Source_Out As String) As Boolean
        Dim rd_Line As String = ""
        Dim rd_Raw_Line As String
        Dim rd_Atom As String = ""
        Dim rd_Num As Long
        Dim rd_Ok_0 As Boolean
        Dim rd_Ok_1 As Boolean
        Dim rd_Addr As Integer
        Dim rd_Addr_Rel As Integer
        Dim Addr_Last As Integer = 0

        Instant_REG_Compiler = False
        EFR_Source_Out = ""

        While Get_Line(REG_Source, rd_Line)
            rd_Raw_Line = rd_Line
            rd_Ok_0 = True : rd_Ok_1 = True

            If Get_Atom(rd_Line, rd_Atom) Then

                If Left(rd_Atom, 2) = "//" Then
                    'rd_Atom is COMMENTS
                    EFR_Source_Out += rd_Raw_Line & vbCrLf
                Else
                    rd_Atom = UCase(rd_Atom)
                    ' The echo is the upper-cased keyword followed by what Get_Atom left in
                    ' rd_Line, the rest of the line with its leading spaces removed.
                    EFR_Source_Out += "// " & rd_Atom & " " & rd_Line & vbCrLf
                    If rd_Atom = "REG" Then
                        ' First operand is the register address, valid in 0..255; a missing,
                        ' non-numeric or out-of-range address fails the line, so only a bare WR is
                        ' emitted for it.
                        rd_Ok_0 = Get_Atom(rd_Line, rd_Atom)
                        If rd_Ok_0 Then
                            Try
                                rd_Num = CLng(rd_Atom)
                            Catch ex As Exception
                                rd_Ok_0 = False
                            End Try
                            If rd_Ok_0 Then rd_Ok_0 = ((rd_Num >= 0) And (rd_Num <= 255))
                            If rd_Ok_0 Then
                                rd_Addr = CInt(rd_Num)
                            Else
                                rd_Addr = Addr_Last
                            End If
                        End If
                        ' Second operand is the data, accepted up to &HFFFFFFFFFF, the largest
                        ' value ten nibbles hold, which is the longest WR the opcode table
                        ' defines.
                        rd_Ok_1 = Get_Atom(rd_Line, rd_Atom)
                        If rd_Ok_1 Then
                            Try
                                rd_Num = CLng(rd_Atom)
                            Catch ex As Exception
                                rd_Ok_1 = False
                            End Try
                            If rd_Ok_1 Then rd_Ok_1 = ((rd_Num >= 0) And (rd_Num <= &HFFFFFFFFFF))
                        End If
                        If Not rd_Ok_1 Then
                            rd_Num = 0
                        End If
                        If rd_Ok_1 And rd_Ok_0 Then
                            'both address and data are correct
                            rd_Addr_Rel = rd_Addr - Addr_Last
                            ' Gaps wider than two registers cost an AJMP; smaller gaps are closed
                            ' with at most two SKIP or two BACK steps below. Example: with the
                            ' pointer at 0, REG 5 7 gives AJMP 5, WR 7; with the pointer at 6, REG
                            ' 8 9 gives SKIP, SKIP, WR 9 and leaves it at 9; from 9, REG 7 1 gives
                            ' BACK, BACK, WR 1.
                            If rd_Addr_Rel > 2 Or rd_Addr_Rel < -2 Then
                                EFR_Source_Out += "AJMP " & CStr(rd_Addr) & vbCrLf
                                Addr_Last = rd_Addr
                            End If
                            ' After an AJMP the distance is 0, so none of the step blocks fire;
                            ' otherwise each block recomputes the distance because the previous
                            ' step changed Addr_Last.
                            rd_Addr_Rel = rd_Addr - Addr_Last
                            If rd_Addr_Rel > 0 Then
                                EFR_Source_Out += "SKIP" & vbCrLf
                                Addr_Last += 1
                            End If
                            rd_Addr_Rel = rd_Addr - Addr_Last
                            If rd_Addr_Rel > 0 Then
                                EFR_Source_Out += "SKIP" & vbCrLf
                                Addr_Last += 1
                            End If
                            rd_Addr_Rel = rd_Addr - Addr_Last
                            If rd_Addr_Rel < 0 Then
                                EFR_Source_Out += "BACK" & vbCrLf
                                Addr_Last -= 1
                            End If
                            rd_Addr_Rel = rd_Addr - Addr_Last
                            If rd_Addr_Rel < 0 Then
                                EFR_Source_Out += "BACK" & vbCrLf
                                Addr_Last -= 1
                            End If
                            EFR_Source_Out += "WR " & CStr(rd_Num) & vbCrLf
                            ' WR advances the pointer, so a write to the next consecutive register
                            ' needs no move at all.
                            Addr_Last += 1
                        Else
                            'Addr or Data or both are incorrect, write WR without operand
                            EFR_Source_Out += "WR" & vbCrLf
                        End If
                        EFR_Source_Out += vbCrLf
                    End If
                End If

            Else
                ' Blank input lines stay blank so the output keeps the input's layout.
                EFR_Source_Out += vbCrLf
            End If
        End While

        Instant_REG_Compiler = True

    End Function

    ''' <summary>
    ''' Reads nibble values 0..15, separated by spaces or commas, and rebuilds one mnemonic line per
    ''' instruction. The first value after a finished instruction is an opcode; Analyze_Opcode gives
    ''' how many operand nibbles follow, and those are folded most significant first into
    ''' rd_Operands_Buf. Decoding state carries over line ends, so an instruction may span lines,
    ''' and one left incomplete at the end is not written. Output is appended to Source_Out.
    ''' </summary>
    Public Function Instant_Disassembly(ByVal EFR_Code As String, ByRef Source_Out As String) As Boolean
        Dim rd_Atom As String = ""
        Dim rd_Line As String = ""
        Dim rd_OpcodeName As String = ""
        Dim rd_UCD01_val8 As Byte
        Dim rd_Operands_Num_Rem As Byte
        Dim rd_Operands_Num_Buf As Byte
        Dim rd_Operands_Buf As Long
        Dim rd_Line_Num As Long
        Dim rd_Line_Out As String
        Dim rd_Raw_Line_Ok As Boolean = True

        Instant_Disassembly = False

        While Get_Line(EFR_Code, rd_Line)
            rd_Line_Num += 1
            While Get_Atom(rd_Line, rd_Atom, " ,")
                Try
                    rd_UCD01_val8 = CByte(rd_Atom)
                Catch ex As Exception
                    rd_Raw_Line_Ok = False
                End Try
                ' A non-numeric token, including a ? placeholder the assembler writes for a bad
                ' operand, or a value above 15 stops the whole load with a message and a False
                ' result.
                If (Not rd_Raw_Line_Ok) Or rd_UCD01_val8 > 15 Then
                    MsgBox("Wrong data in line: " & CStr(rd_Line_Num) & " Abort Loading File.")
                    Exit Function
                End If
                If rd_Operands_Num_Rem = 0 Then
                    Analyze_Opcode(rd_UCD01_val8, rd_OpcodeName, rd_Operands_Num_Buf)
                    rd_Operands_Num_Rem = rd_Operands_Num_Buf
                    rd_Operands_Buf = 0
                Else
                    ' Example: 11 1 4 decodes as AJMP with 1*16+4 = 20; 2 3 15 decodes as WR with
                    ' 3*16+15 = 63.
                    rd_Operands_Buf = rd_Operands_Buf * 16 + rd_UCD01_val8
                    rd_Operands_Num_Rem -= 1
                End If
                If rd_Operands_Num_Rem = 0 Then
                    rd_Line_Out = rd_OpcodeName
                    ' The mnemonic is padded to five columns so operands line up, giving "WR   63"
                    ' and "AJMP 20"; zero-operand opcodes print the name alone.
                    While Len(rd_Line_Out) < 5
                        rd_Line_Out += " "
                    End While
                    If rd_Operands_Num_Buf > 0 Then
                        rd_Line_Out += CStr(rd_Operands_Buf)
                    End If
                    Source_Out += rd_Line_Out & vbCrLf
                End If
            End While
        End While

        Instant_Disassembly = True
    End Function

    ''' <summary>
    ''' Assembles mnemonic source into decimal nibble code, one code line per source line, and
    ''' builds a parallel Debug listing. Each listing line holds the nibble address in three hex
    ''' digits, the instruction nibbles in hex, the mnemonic, the operand in hex and a note on the
    ''' register affected. Unknown mnemonics and bad operands still produce output, with ? in place
    ''' of the nibbles that could not be formed and an ERROR note, and they make the result False.
    ''' </summary>
    Public Function Instant_Assembly(ByVal EFR_Source As String, ByRef Debug As String, ByRef EFR_Code As String) As Boolean
        Dim rd_Atom As String = ""
        Dim rd_Line As String = ""
        Dim rd_Line_Comment As String = ""
        Dim rd_Operand_ok As Boolean
        Dim rd_Operand As Long
        Dim rd_Raw_Line As String
        Dim rd_Raw_Line_Ok As Boolean
        Dim rd_Mnemonic As String = ""
        Dim rd_Opc As Byte
        Dim rd_WR_operand_bytes As Byte
        Dim rd_WR_Data As Long
        Dim rd_All_Ok As Boolean = True

        ' Reg_Addr follows the register pointer the code moves, starting at 0 and wrapping within
        ' 0..255; PC counts nibbles emitted so far, one for the opcode plus its operands.
        Dim Reg_Addr As Integer = 0
        Dim PC As Integer = 0
        Dim MEM(63) As Byte

        Instant_Assembly = False
        Debug = ""
        EFR_Code = ""

        For i = 0 To 63
            MEM(i) = 0
        Next

        While Get_Line(EFR_Source, rd_Line)
            rd_Raw_Line = rd_Line
            ' Both flags are reset for each line, and any line in error makes the returned
            ' value False.
            rd_Operand_ok = True
            rd_Raw_Line_Ok = True
            If Get_Atom(rd_Line, rd_Atom) Then

                If Left(rd_Atom, 2) = "//" Then
                    'rd_Atom is COMMENTS
                    rd_Line_Comment = rd_Raw_Line
                Else
                    rd_Atom = UCase(rd_Atom)
                    rd_Line = UCase(rd_Line)
                    ' The address is taken before PC advances, so it is where this instruction's
                    ' opcode nibble sits.
                    rd_Line_Comment = Convert_To_Hex(PC, 3) & ":"
                    PC += 1
                    rd_Mnemonic = rd_Atom
                    Select Case rd_Atom
                        Case "STOP"
                            rd_Opc = 0
                            rd_Line_Comment += Convert_To_Hex(rd_Opc, 1)
                            EFR_Code += CStr(rd_Opc) & " "

                        Case "WR"
                            'WR: find operand, calculate opcode and finally convert operand to hex
                            If Get_Atom(rd_Line, rd_Atom) Then
                                Try
                                    rd_Operand = CLng(rd_Atom)
                                Catch ex As Exception
                                    rd_Raw_Line_Ok = False
                                End Try
                                If rd_Raw_Line_Ok Then
                                    rd_Raw_Line_Ok = ((rd_Operand >= 0) And (rd_Operand <= &HFFFFFFFFFF))
                                End If
                            Else
                                rd_Raw_Line_Ok = False
                            End If
                            If rd_Raw_Line_Ok Then
                                rd_WR_Data = rd_Operand
                            Else
                                rd_WR_Data = 0
                            End If
                            'Calculate how many bytes is needed for operand from value requested
                            rd_WR_operand_bytes = 1
                            ' Counts the hex digits of the value: 300 goes 300, 18, 1, giving 3
                            ' nibbles and opcode 3, while 0 still needs one nibble. A rejected
                            ' operand is sized as 0, so it becomes WR1 with a ? operand.
                            While rd_WR_Data >= 16
                                rd_WR_Data = rd_WR_Data \ 16
                                rd_WR_operand_bytes += 1
                            End While
                            rd_Mnemonic = "WR" & CStr(rd_WR_operand_bytes)
                            PC += rd_WR_operand_bytes
                            'End of operand length calculation
                            rd_Opc = rd_WR_operand_bytes
                            rd_Line_Comment += Convert_To_Hex(rd_Opc, 1)
                            EFR_Code += CStr(rd_Opc) & " "
                            If rd_Raw_Line_Ok Then
                                rd_Line_Comment += Convert_To_Hex(rd_Operand, 0)
                                rd_WR_Data = rd_WR_operand_bytes - 1
                                While rd_WR_Data >= 0
                                    ' Nibbles are emitted most significant first, the order
                                    ' Instant_Disassembly reassembles them in: 300 (hex 12C)
                                    ' yields 3 1 2 12.
                                    EFR_Code += CStr((rd_Operand \ CLng(16 ^ rd_WR_Data)) And 15) & " "
                                    rd_WR_Data -= 1
                                End While

                            Else
                                rd_Line_Comment += "?"
                                EFR_Code += "? "
                            End If
                            ' WR moves the register pointer forward as SKIP does; the listing note
                            ' below steps back to name the register that was written.
                            Inc_Reg_Addr(Reg_Addr)

                        Case "AJMP"
                            'AJMP: find operand, calculate opcode and finally convert operand to hex
                            rd_Opc = 11
                            ' AJMP is one opcode nibble plus two address nibbles, which is why
                            ' targets are limited to 0..255.
                            PC += 2

                            rd_Line_Comment += Convert_To_Hex(rd_Opc, 1)
                            EFR_Code += CStr(rd_Opc) & " "

                            If Get_Atom(rd_Line, rd_Atom) Then
                                Try
                                    rd_Operand = CLng(rd_Atom)
                                Catch ex As Exception
                                    rd_Raw_Line_Ok = False
                                End Try
                                If rd_Raw_Line_Ok Then
                                    rd_Raw_Line_Ok = ((rd_Operand >= 0) And (rd_Operand <= 255))
                                End If
                            Else
                                rd_Raw_Line_Ok = False
                            End If

                            If rd_Raw_Line_Ok Then
                                ' Only a valid target moves Reg_Addr; after a rejected AJMP the
                                ' tracked pointer keeps its old value.
                                Reg_Addr = CInt(rd_Operand)
                                rd_Line_Comment += Convert_To_Hex(rd_Operand, 2)
                                ' High nibble then low nibble, so a target of 200 gives 12 8.
                                EFR_Code += CStr(rd_Operand \ 16) & " "
                                EFR_Code += CStr(rd_Operand And 15) & " "
                            Else
                                rd_Line_Comment += "??"
                                EFR_Code += "? ? "
                            End If

                        Case "SKIP"
                            rd_Opc = 12
                            rd_Line_Comment += Convert_To_Hex(rd_Opc, 1)
                            EFR_Code += CStr(rd_Opc) & " "
                            Inc_Reg_Addr(Reg_Addr)

                        Case "BACK"
                            rd_Opc = 13
                            rd_Line_Comment += Convert_To_Hex(rd_Opc, 1)
                            EFR_Code += CStr(rd_Opc) & " "
                            Dec_Reg_Addr(Reg_Addr)

                        Case "NOP"
                            rd_Opc = 15
                            rd_Line_Comment += Convert_To_Hex(rd_Opc, 1)
                            EFR_Code += CStr(rd_Opc) & " "

                        Case Else
                            rd_Line_Comment += "?"
                            EFR_Code += "? "
                            rd_Operand_ok = False

                    End Select

                    If Not rd_Operand_ok Then
                        rd_Mnemonic = "????"
                    End If

                    ' Listing columns: code fields up to column 16, mnemonic up to 21, operand up
                    ' to 32, then the note.
                    While Len(rd_Line_Comment) < 16
                        rd_Line_Comment += " "
                    End While

                    'Add Mnemonic
                    rd_Line_Comment += rd_Mnemonic

                    While Len(rd_Line_Comment) < 21
                        rd_Line_Comment += " "
                    End While

                    ' rd_Mnemonic is WRn for writes, so the Left test matches every WR length; the
                    ' operand appears twice, as raw nibbles after the opcode and again in this
                    ' column.
                    If rd_Mnemonic = "AJMP" Then
                        If rd_Raw_Line_Ok Then
                            rd_Line_Comment += Convert_To_Hex(rd_Operand, 2)
                        Else
                            rd_Line_Comment += "??"
                        End If
                    ElseIf Left(rd_Mnemonic, 2) = "WR" Then
                        If rd_Raw_Line_Ok Then
                            rd_Line_Comment += Convert_To_Hex(rd_Operand, 0)
                        Else
                            rd_Line_Comment += "?"
                        End If
                    End If

                    While Len(rd_Line_Comment) < 32
                        rd_Line_Comment += " "
                    End While

                    ' Either flag failing marks the line and the whole result; register notes are
                    ' written only for lines without errors.
                    If Not (rd_Operand_ok And rd_Raw_Line_Ok) Then
                        rd_Line_Comment += " // ERROR "
                        rd_All_Ok = False

                    ElseIf rd_Mnemonic = "AJMP" Then
                        rd_Line_Comment += " // Jump to Reg " & CStr(Reg_Addr)

                    ElseIf Left(rd_Mnemonic, 2) = "WR" Then
                        ' Reg_Addr was already advanced in the WR case, so it is stepped back to
                        ' print the written register and then forward again: a pointer at 5 before
                        ' the WR prints Reg 5 and ends at 6. Both steps wrap, so 255 round-trips
                        ' as well.
                        Dec_Reg_Addr(Reg_Addr)
                        rd_Line_Comment += " // Reg " & CStr(Reg_Addr) & " <-- " & CStr(rd_Operand)
                        Inc_Reg_Addr(Reg_Addr)

                    End If

                End If
                Debug += rd_Line_Comment & vbCrLf
                ' Comment lines also add an empty code line, keeping EFR_Code line-aligned with
                ' the source and the listing.
                EFR_Code += vbCrLf
            Else
                Debug += vbCrLf
                EFR_Code += vbCrLf
            End If
        End While

        Return rd_All_Ok

    End Function

    ''' <summary>
    ''' Maps a 4-bit opcode to its mnemonic and operand nibble count: 1..10 are WR with that many
    ''' data nibbles, 11 is AJMP with two, and the rest take none. Values outside 0..15 match no
    ''' case and leave both outputs as they were; Instant_Disassembly screens those out first. NOP
    ''' carries a trailing space, which the five-column padding absorbs.
    ''' </summary>
    Private Sub Analyze_Opcode(ByVal Opcode As Byte, ByRef Mnemonic As String, ByRef OperandsNum As Byte)
        Select Case Opcode
            Case 0
                Mnemonic = "STOP"
                OperandsNum = 0
            Case 1
                Mnemonic = "WR"
                OperandsNum = 1
            Case 2
                Mnemonic = "WR"
                OperandsNum = 2
            Case 3
                Mnemonic = "WR"
                OperandsNum = 3
            Case 4
                Mnemonic = "WR"
                OperandsNum = 4
            Case 5
                Mnemonic = "WR"
                OperandsNum = 5
            Case 6
                Mnemonic = "WR"
                OperandsNum = 6
            Case 7
                Mnemonic = "WR"
                OperandsNum = 7
            Case 8
                Mnemonic = "WR"
                OperandsNum = 8
            Case 9
                Mnemonic = "WR"
                OperandsNum = 9
            Case 10
                Mnemonic = "WR"
                OperandsNum = 10
            Case 11
                Mnemonic = "AJMP"
                OperandsNum = 2
            Case 12
                Mnemonic = "SKIP"
                OperandsNum = 0
            Case 13
                Mnemonic = "BACK"
                OperandsNum = 0
            Case 14
                Mnemonic = "XOPC"
                OperandsNum = 0
            Case 15
                Mnemonic = "NOP "
                OperandsNum = 0
        End Select
    End Sub

    ''' <summary>
    ''' Steps the pointer with a wrap from 255 to 0, returning False only when it wraps.
    ''' </summary>
    Private Function Inc_Reg_Addr(ByRef Reg_Addr As Integer) As Boolean
        Reg_Addr += 1
        If Reg_Addr = 256 Then
            Reg_Addr = 0
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Mirror of Inc_Reg_Addr: 0 steps to 255 and returns False.
    ''' </summary>
    Private Function Dec_Reg_Addr(ByRef Reg_Addr As Integer) As Boolean
        Reg_Addr -= 1
        If Reg_Addr = -1 Then
            Reg_Addr = 255
            Return False
        Else
            Return True
        End If
    End Function
#End Region

#Region "General String Functions"

    ''' <summary>
    ''' Returns the 1-based position of the earliest character from SeparatorList in Line, or 0 if
    ''' there is none, with space as the default list. When spaces sit in front of a real separator,
    ''' the result moves to that separator, so with the list " ," the text "A , B" is cut once, at
    ''' the comma.
    ''' </summary>
    Public Function Get_FirstSeparatorIndex(ByRef Line As String, Optional ByVal SeparatorList As String = "") As Long
        Dim tempval As Long
        Dim retval As Long
        If SeparatorList = "" Then SeparatorList = " "

        retval = 0
        For i = 1 To Len(SeparatorList)
            tempval = InStr(Line, Mid(SeparatorList, i, 1))
            If (tempval > 0) And ((retval = 0) Or (tempval < retval)) Then
                retval = tempval
            End If
        Next

        'Terminate left trailing separator
        If retval > 0 Then
            ' Walks over a run of spaces; if the run ends on a character that is not a separator,
            ' the position steps back onto the last space, so "A   B" still splits into A and B.
            While Mid(Line, retval, 1) = " "
                retval += 1
            End While
            If InStr(SeparatorList, Mid(Line, retval, 1)) = 0 Then
                retval -= 1
            End If
        End If

        Get_FirstSeparatorIndex = retval
    End Function

    ''' <summary>
    ''' Removes the first atom from Line and returns it in Atom, leaving Line trimmed to the rest;
    ''' returns False with an empty Atom once Line holds only spaces. Line is trimmed first, so a
    ''' space can never be its last character.
    ''' </summary>
    Public Function Get_Atom(ByRef Line As String, ByRef Atom As String, Optional ByVal SeparatorList As String = "") As Boolean
        Dim SeparatorIndex As Long

        If SeparatorList = "" Then SeparatorList = " "

        Line = Trim(Line)
        If Line = "" Then
            Atom = ""
            Get_Atom = False
        Else
            SeparatorIndex = Get_FirstSeparatorIndex(Line, SeparatorList)
            If SeparatorIndex > 0 Then
                'Standart Case: some atoms left in Line
                Atom = Trim(Mid(Line, 1, SeparatorIndex - 1))
                ' A separator in the last position is kept as the remaining text when more
                ' precedes it: "A," with the list "," gives Atom A and leaves Line as the single
                ' comma, and the next call then yields an empty Atom and clears Line.
                If SeparatorIndex <> Len(Line) Then
                    'There are few other atoms and separators down the Line
                    Line = Trim(Mid(Line, SeparatorIndex + 1))
                Else
                    'SeparatorIndex is the last index in Line
                    If SeparatorIndex > 1 Then
                        'There are more than one character left in line 
                        Line = Trim(Mid(Line, SeparatorIndex))
                    Else
                        'The last character in the line is separator (useless)
                        Line = ""
                    End If
                End If
            Else
                'No separators left in line, copy it
                Atom = Trim(Line)
                Line = ""
            End If
            Get_Atom = True
        End If
    End Function

    ''' <summary>
    ''' Splits off the first line of Lines, consuming it, and returns False once Lines holds nothing
    ''' but spaces. Lines is trimmed of spaces before each read, so a line's leading spaces are
    ''' dropped, but empty lines still come back as empty strings. CR, LF, CRLF and LFCR endings are
    ''' accepted; when both characters occur, the line ends at the earlier one and reading resumes
    ''' after the later.
    ''' </summary>
    Public Function Get_Line(ByRef Lines As String, ByRef Line As String) As Boolean
        Dim Seperator_R As Long
        Dim Seperator_N As Long

        Lines = Trim(Lines)
        If Lines = "" Then
            'Actually Illegal situation, no lines left, return NULL string
            Line = ""
            Get_Line = False
        Else
            Seperator_R = InStr(Lines, vbCr)
            Seperator_N = InStr(Lines, vbLf)

            If ((Seperator_R = 0) And (Seperator_N = 0)) Then
                'Cant find Line seperator, usually last line in source
                Line = Lines
                Lines = ""
            ElseIf ((Seperator_R > 0) And (Seperator_N = 0)) Then
                'r case
                Line = Mid(Lines, 1, Seperator_R - 1)
                Lines = Mid(Lines, Seperator_R + 1)
            ElseIf ((Seperator_R = 0) And (Seperator_N > 0)) Then
                'n case
                Line = Mid(Lines, 1, Seperator_N - 1)
                Lines = Mid(Lines, Seperator_N + 1)
            ElseIf (Seperator_R < Seperator_N) Then
                'rn case
                Line = Mid(Lines, 1, Seperator_R - 1)
                Lines = Mid(Lines, Seperator_N + 1)
            Else
                'nr case
                Line = Mid(Lines, 1, Seperator_N - 1)
                Lines = Mid(Lines, Seperator_R + 1)
            End If
            Get_Line = True
        End If
    End Function
#End Region

#Region "Numeric Types Conversion"
    ''' <summary>
    ''' Builds binary digits from the least significant upward. With digits 0 it writes as many as
    ''' needed, at least one, so 0 gives 0. With digits n it pads with zeros to n and, unless
    ''' strict, keeps going past n for larger values; strict stops at n and puts * in the leading
    ''' place if bits remain, so (5, 2, True) gives *1.
    ''' </summary>
    Public Function Convert_To_Bin(ByVal source As Long, Optional ByVal digits As Byte = 0, Optional ByVal strict As Boolean = False) As String
        Dim returnstring As String = ""
        Dim digitcounter As Byte = 0

        Do
            If (source And 1) = 0 Then
                returnstring = "0" & returnstring
            Else
                returnstring = "1" & returnstring
            End If
            source = source \ 2
            digitcounter += 1
        Loop Until If(digits = 0, source = 0, (digitcounter >= digits) And (strict Or (source = 0)))

        If strict And source <> 0 Then
            If digits = 1 Then
                returnstring = "*"
            Else
                returnstring = "*" & Right(returnstring, digits - 1)
            End If
        End If

        Convert_To_Bin = returnstring
    End Function

    ''' <summary>
    ''' Same scheme as Convert_To_Bin in base 16: (5, 3) gives 005, (300, 2) gives 12C, and (300, 2,
    ''' True) gives *C.
    ''' </summary>
    Public Function Convert_To_Hex(ByVal source As Long, Optional ByVal digits As Byte = 0, Optional ByVal strict As Boolean = False) As String
        Dim returnstring As String = ""
        Dim digitcounter As Byte = 0
        Do
            returnstring = Hex(source And 15) & returnstring
            source = source \ 16
            digitcounter += 1
        Loop Until If(digits = 0, source = 0, (digitcounter >= digits) And (strict Or (source = 0)))

        If strict And source <> 0 Then
            If digits = 1 Then
                returnstring = "*"
            Else
                returnstring = "*" & Right(returnstring, digits - 1)
            End If
        End If

        Convert_To_Hex = returnstring
    End Function

    ''' <summary>
    ''' Pads the decimal text on the left with spaces, not zeros, to the requested width. An
    ''' over-long value is left as it is unless strict, which keeps the last digits-1 characters
    ''' behind *: (7, 3) gives two spaces then 7, and (1234, 3, True) gives *34.
    ''' </summary>
    Public Function Convert_To_Dec(ByVal source As Long, Optional ByVal digits As Byte = 0, Optional ByVal strict As Boolean = False) As String
        Dim returnstring As String = CStr(source)

        If digits > 0 Then
            Dim returnstring_len As Byte = CByte(Len(returnstring))
            If returnstring_len <= digits Then
                For i = 1 To (digits - returnstring_len)
                    returnstring = " " & returnstring
                Next
            ElseIf strict Then
                returnstring = "*" & Right(returnstring, digits - 1)
            End If
        End If

        Convert_To_Dec = returnstring
    End Function

#End Region

End Module
