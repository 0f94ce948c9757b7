''' <summary>
''' Parses numbers typed into WinForms text boxes and checks their range, writing the result back
''' only when the text is valid. Each Get function converts the text (as hex or decimal where
''' offered), range-checks it, stores it through the ByRef argument on success, and colours the box
''' black for valid or red for invalid. The caller's variable keeps its old value on failure, and
''' True or False is returned. Unless NO_ERROR_MSG is set, a message box says whether the text was
''' non-numeric or out of range. The binary nibble reader relies on Convert_BinString_To_Long for
''' its parsing.
''' </summary>
Module Module_Input_from_TextBox
    Public Function GetByte_from_TxtBox(ByRef ByteValue As Byte, ByVal hex_base As Boolean, ByRef Txt_Generic As System.Windows.Forms.TextBox, Optional ByVal LoLim As Byte = 0, Optional ByVal HiLim As Byte = 255, Optional ByVal NO_ERROR_MSG As Boolean = False) As Boolean
        'Keeps Original Byte Value if Invalid Information

        Dim TempString As Long
        Dim ConvertOK, CheckOK, ReturnVal As Boolean

        ConvertOK = True
        ' The text is parsed into a Long first, so values outside 0–255 can still be caught by the
        ' range test instead of failing the conversion. In hex mode the text is trimmed and given
        ' an "&H" prefix, so "1F" becomes 31; in decimal mode CLng rounds fractions, so "12.6"
        ' gives 13.
        Try
            If hex_base Then 'Hex Radio Button is Selected
                TempString = CLng("&H" & Trim$(Txt_Generic.Text))
            Else
                TempString = CLng(Txt_Generic.Text)
            End If
        Catch ex As Exception
            ConvertOK = False
        End Try

        If ConvertOK Then
            ' LoLim and HiLim default to the full Byte range, so by default only non-numeric text
            ' or values outside 0–255 fail; this test also keeps the CByte below from overflowing.
            CheckOK = (TempString >= LoLim) And (TempString <= HiLim)
        Else
            CheckOK = False
        End If

        ReturnVal = CheckOK
        If CheckOK Then
            ByteValue = CByte(TempString)
            If hex_base Then
                ' Rewrites the box in normalised form, so hex "00ff" is shown as "FF" and decimal
                ' "007" as "7".
                Txt_Generic.Text = Hex(TempString)
            Else
                Txt_Generic.Text = CStr(TempString)
            End If
            Txt_Generic.ForeColor = System.Drawing.Color.Black
        Else
            Txt_Generic.ForeColor = System.Drawing.Color.Red
        End If
        ' Refresh repaints the box at once, so the new colour shows before any message box below
        ' blocks the thread.
        Txt_Generic.Refresh()
        ' ConvertOK is tested first, so an unparsable entry always reports non-numeric characters
        ' rather than a range error.
        If NO_ERROR_MSG = False Then
            If Not ConvertOK Then
                MsgBox("Non Numeric Characters.")
            ElseIf Not CheckOK Then
                MsgBox("Not in range." & vbNewLine & "MIN: " & CStr(LoLim) & "  MAX: " & CStr(HiLim))
            End If
        End If
        Return ReturnVal
    End Function

    Public Function GetLong_from_TxtBox(ByRef LongValue As Long, ByVal hex_base As Boolean, ByRef Txt_Generic As System.Windows.Forms.TextBox, Optional ByVal LoLim As Long = 0, Optional ByVal HiLim As Long = 0, Optional ByVal NO_ERROR_MSG As Boolean = False) As Boolean
        'Keeps Original Long Value if Invalid Information

        Dim TempVal As Long
        Dim ConvertOK, CheckOK, ReturnVal As Boolean

        ConvertOK = True
        Try
            If hex_base Then 'Hex Radio Button is Selected
                TempVal = CLng("&H" & Trim$(Txt_Generic.Text))
            Else
                TempVal = CLng(Txt_Generic.Text)
            End If
        Catch ex As Exception
            ConvertOK = False
        End Try

        If ConvertOK Then
            ' When both limits are 0 (the defaults), the range test is skipped and any value that
            ' parses as a Long is accepted, including negatives. A real range of 0 to 0 therefore
            ' can't be asked for.
            CheckOK = ((LoLim = 0) And (HiLim = 0)) Or ((TempVal >= LoLim) And (TempVal <= HiLim))
        Else
            CheckOK = False
        End If

        ReturnVal = CheckOK
        If CheckOK Then
            LongValue = TempVal
            If hex_base Then
                Txt_Generic.Text = Hex(TempVal)
            Else
                Txt_Generic.Text = CStr(TempVal)
            End If
            Txt_Generic.ForeColor = System.Drawing.Color.Black
        Else
            Txt_Generic.ForeColor = System.Drawing.Color.Red
        End If
        Txt_Generic.Refresh()

        If NO_ERROR_MSG = False Then
            If Not ConvertOK Then
                MsgBox("Non Numeric Characters.")
            ElseIf Not CheckOK Then
                MsgBox("Not in range." & vbNewLine & "MIN: " & CStr(LoLim) & "  MAX: " & CStr(HiLim))
            End If
        End If
        Return ReturnVal
    End Function
    ''' <summary>
    ''' Matches GetLong_from_TxtBox in every step, but works on a MaskedTextBox, so any mask
    ''' characters in the Text must still convert with CLng.
    ''' </summary>
    Public Function GetLong_from_MaskedTxtBox(ByRef LongValue As Long, ByVal hex_base As Boolean, ByRef Txt_Generic As System.Windows.Forms.MaskedTextBox, Optional ByVal LoLim As Long = 0, Optional ByVal HiLim As Long = 0, Optional ByVal NO_ERROR_MSG As Boolean = False) As Boolean
        'Keeps Original Long Value if Invalid Information

        Dim TempVal As Long
        Dim ConvertOK, CheckOK, ReturnVal As Boolean

        ConvertOK = True
        Try
            If hex_base Then 'Hex Radio Button is Selected
                TempVal = CLng("&H" & Trim$(Txt_Generic.Text))
            Else
                TempVal = CLng(Txt_Generic.Text)
            End If
        Catch ex As Exception
            ConvertOK = False
        End Try

        If ConvertOK Then
            CheckOK = ((LoLim = 0) And (HiLim = 0)) Or ((TempVal >= LoLim) And (TempVal <= HiLim))
        Else
            CheckOK = False
        End If

        ReturnVal = CheckOK
        If CheckOK Then
            LongValue = TempVal
            If hex_base Then
                Txt_Generic.Text = Hex(TempVal)
            Else
                Txt_Generic.Text = CStr(TempVal)
            End If
            Txt_Generic.ForeColor = System.Drawing.Color.Black
        Else
            Txt_Generic.ForeColor = System.Drawing.Color.Red
        End If
        Txt_Generic.Refresh()
        If NO_ERROR_MSG = False Then
            If Not ConvertOK Then
                MsgBox("Non Numeric Characters.")
            ElseIf Not CheckOK Then
                MsgBox("Not in range." & vbNewLine & "MIN: " & CStr(LoLim) & "  MAX: " & CStr(HiLim))
            End If
        End If
        Return ReturnVal
    End Function

    Public Function GetDouble_from_TxtBox(ByRef DoubleValue As Double, ByRef Txt_Generic As System.Windows.Forms.TextBox, Optional ByVal LoLim As Double = 0, Optional ByVal Hilim As Double = 0, Optional ByVal NO_ERROR_MSG As Boolean = False) As Boolean
        'Keeps Original Double Value if Invalid Information

        Dim TempVal As Double
        Dim ConvertOK, CheckOK, ReturnVal As Boolean

        ConvertOK = True
        Try
            ' Only decimal input is read here, and the text is never rewritten, so the user's own
            ' formatting stays as typed.
            TempVal = CDbl(Txt_Generic.Text)
        Catch ex As Exception
            ConvertOK = False
        End Try

        If ConvertOK Then
            ' As with the Long readers, LoLim and Hilim both at 0 switch off the range check.
            CheckOK = ((LoLim = 0) And (Hilim = 0)) Or ((TempVal >= LoLim) And (TempVal <= Hilim))
        Else
            CheckOK = False
        End If

        ReturnVal = CheckOK
        If ReturnVal Then
            DoubleValue = TempVal
            Txt_Generic.ForeColor = System.Drawing.Color.Black
        Else
            Txt_Generic.ForeColor = System.Drawing.Color.Red
        End If
        Txt_Generic.Refresh()

        If NO_ERROR_MSG = False Then
            If Not ConvertOK Then
                ' The control's Name is put in the message so the user can tell which box failed
                ' when several are checked in a row.
                MsgBox("Value in --> " & Txt_Generic.Name & vbNewLine & "Non Numeric Characters. ")
            ElseIf Not CheckOK Then
                MsgBox("Value in --> " & Txt_Generic.Name & vbNewLine & "Not in range." & vbNewLine & "MIN: " & CStr(LoLim) & "  MAX: " & CStr(Hilim))
            End If
        End If
        Return ReturnVal
    End Function

    ''' <summary>
    ''' Reads the digits most significant first. Spaces are skipped so nibble-grouped text works: "1
    ''' 01" gives 1, then 2, then 5. LongVal is written only on success.
    ''' </summary>
    Public Function Convert_BinString_To_Long(ByRef BinString As String, ByRef LongVal As Long) As Boolean

        Dim TempByte As Integer
        Dim TempLongValue As Long
        Dim TempString As String
        Dim ConvertOK As Boolean

        TempLongValue = 0
        ' Starting False means an empty string, or one made only of spaces, returns False and
        ' leaves LongVal untouched.
        ConvertOK = False
        For TempByte = 1 To Len(BinString)
            TempString = Mid(BinString, TempByte, 1)
            If TempString = "1" Then
                TempLongValue = ((TempLongValue << 1) + 1) 'Left Shift and another Bit on the End
                ConvertOK = True
            ElseIf TempString = "0" Then
                TempLongValue = TempLongValue << 1      'Left Shift TempValue, Pad with a zero on the end
                ConvertOK = True
            ElseIf TempString = " " Then                'Eliminates spaces if bit pattern broken into Nibbles separated by spaces.
                'Do Nothing
            Else    'If NOT a "1", "0", or " " Then Its an ERROR!
                ConvertOK = False
                ' Setting the loop counter to the last index makes the Next end the loop, so
                ' ConvertOK stays False after any character other than 1, 0 or a space.
                TempByte = Len(BinString)           'Quits for Loop by Setting the Max Length of Bit Stream in BinString to TempByte
            End If
        Next TempByte
        If ConvertOK Then
            LongVal = TempLongValue
        End If
        Return ConvertOK

    End Function
    ''' <summary>
    ''' Accepts binary text whose value is 0–15, such as "1010" for 10 or "0 0101" for 5; "10000"
    ''' (16) is rejected. No message box is shown in either case, only the colour change.
    ''' </summary>
    Public Function GetBinNib_from_TxtBox(ByRef NibValue As Byte, ByRef Txt_Generic As System.Windows.Forms.TextBox) As Boolean
        'Keeps Original Byte Value it NibValue is Invalid.
        Dim TempColor As Boolean
        Dim TempLong As Long

        TempColor = Convert_BinString_To_Long(Txt_Generic.Text, TempLong)

        If TempColor Then
            ' Leading zeros are allowed because only the parsed value is range-checked, so the
            ' number of digits typed does not matter.
            TempColor = (TempLong >= 0) And (TempLong < 16)
        End If

        If TempColor Then
            NibValue = CByte(TempLong)
            Txt_Generic.ForeColor = System.Drawing.Color.Black
        Else
            Txt_Generic.ForeColor = System.Drawing.Color.Red
        End If
        Txt_Generic.Refresh()
        Return TempColor
    End Function
End Module
