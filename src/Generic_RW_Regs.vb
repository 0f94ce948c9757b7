''' <summary>
''' Every register access goes through WriteRegister or ReadRegister, so each one is logged in a
''' 1024-slot ring buffer. With INTERFACE_NONE set, accesses are only logged and no hardware is
''' touched.
''' </summary>
Module Generic_RW_Regs
    'Routine for Writing to and Reading from Registers in the ADF4355
    'All Commands and Data are in decimal format however Address Reg Info is displayed in Hex on Comments
    '******************************************************************************************************
    '     MODULE NAME     : Generic_RW_Regs.vb
    '     PURPOSE         : Write to and Read from USB Interface (RW_Regs_USB_Vxpx.vb)
    '                           Log Event in a History FIFO for up to 1024 R/W Regs Cmds
    '     PARAMETER       : Array of Bytes (1 Addr + 4 data Byte)
    '******************************************************************************************************

    ''' <summary>
    ''' GENERAL FUNCTIONS: Support of Generic cmds Read/Write regs + Evaluation Software Ctrl Hardware Interface Config
    ''' </summary>

#Region "Register Access Routines"

    ''' <summary>
    ''' The history is cleared in both modes. With INTERFACE_NONE True, no USB setup is attempted
    ''' and True is returned.
    ''' </summary>
    Public Function Generic_RW_Regs_Init() As Boolean
        ' Used to Init Interface and R/W Register History pbuffer
        History_INIT() 'Erase All Register History

        '----------- COMM LAYER_2 SPECIFIC -----------------
        ' Initialize HW ctrl board comm lay_2
        If INTERFACE_NONE = True Then
            Generic_RW_Regs_Init = True
        Else
            Generic_RW_Regs_Init = RW_Regs_Init_USB("")
        End If
    End Function


    Public Sub ReadWriteRegister_Comment(ByVal Comment As String)
        'Add Comment to History only but no register Read/Write
        Put_History_Record(COMMENT_INDICATOR, 0, 0, Comment)
    End Sub

    ''' <summary>
    ''' The history comment is written even without an interface, so the log still shows the pin
    ''' step.
    ''' </summary>
    Public Sub Set_ChipEn_RstB_Pin()
        If (INTERFACE_NONE = False) Then Call RW_Regs_HW_RST_HIGH_USB("")
        Put_History_Record(COMMENT_INDICATOR, 0, 0, "Set ChipEn/RstB hardware pin")
    End Sub

    Public Sub Rst_ChipEn_RstB_Pin()
        If (INTERFACE_NONE = False) Then Call RW_Regs_HW_RST_LOW_USB("")
        Put_History_Record(COMMENT_INDICATOR, 0, 0, "Reset ChipEn/RstB hardware pin")
    End Sub

    Public Function WriteRegister(ByVal address As Byte, ByVal data As Long, Optional ByVal Comment As String = "") As Boolean
        ' write a 32-bit value to an SPI BUS peripheral addressed by "address"
        Dim fifo_str_msg As String = Comment    ' store comment for further history fifo
        ' CRLF is added only for a non-empty comment, so an empty one does not put a blank line
        ' before the USB error text.
        If (fifo_str_msg = "") = False Then
            fifo_str_msg = fifo_str_msg & Chr(13) & Chr(10)     ' we may want to have a line return between comment and frame
        End If

        Dim write_status As Boolean = True

        ' The message-box flag is forced True only for the USB call and then restored, so the
        ' caller's setting survives the write, and a failed write is logged with the ERR prefix.
        If (INTERFACE_NONE = False) Then
            'if FT_LAYER_0_MSGBOX_ENABLE set to True in Register MainForm => need to set it to True since we note expect and interruption on SPI2USB_FRAME_TX
            Dim save_dialog_status As Boolean = FT_LAYER_0_MSGBOX_ENABLE
            'Temporarily turn the dialog mesg to true but after returning to initial status...
            FT_LAYER_0_MSGBOX_ENABLE = True
            write_status = RW_Regs_Write_USB(address, data, fifo_str_msg & "WriteRegister: Issue Writing to USB Device" & Chr(13) & Chr(10))
            FT_LAYER_0_MSGBOX_ENABLE = save_dialog_status
        End If

        Dim str_error_indicator As String

        If (write_status = True) Then
            str_error_indicator = ""
        Else
            str_error_indicator = "ERR "
        End If

        ' The history keeps Comment without the CRLF that was added for the USB message.
        Put_History_Record(WRITE_INDICATOR, address, data, str_error_indicator & Comment)
        'Valid Exit Condition
        WriteRegister = write_status

    End Function

    Public Function ReadRegister(ByVal address As Byte, ByRef data As Long, Optional ByVal Comment As String = "") As Boolean
        ' read a 32-bit value from an SPI BUS peripheral select by the "reg_select" index and treat it as 4 unsigned bytes
        Dim fifo_str_msg As String = Comment
        If Not fifo_str_msg = "" Then
            fifo_str_msg = fifo_str_msg & Chr(13) & Chr(10)
        End If

        Dim read_status As Boolean = True
        ' data is zeroed first, so with INTERFACE_NONE the read returns True and logs 0.
        data = 0

        If (INTERFACE_NONE = False) Then
            'if FT_LAYER_0_MSGBOX_ENABLE set to True in Register MainForm => need to set it to True since we note expect and interruption on SPI2USB_FRAME_TX
            Dim save_dialog_status As Boolean
            save_dialog_status = FT_LAYER_0_MSGBOX_ENABLE
            FT_LAYER_0_MSGBOX_ENABLE = True
            ' A failed read does not stop the program. It is logged with the ERR prefix and False
            ' is returned.
            read_status = RW_Regs_Read_USB(address, data, fifo_str_msg & "ReadRegister: Issue Reading from USB Device" & Chr(13) & Chr(10))
            FT_LAYER_0_MSGBOX_ENABLE = save_dialog_status
        End If

        Dim str_error_indicator As String

        If (read_status = True) Then
            str_error_indicator = ""
        Else
            str_error_indicator = "ERR "
        End If

        Put_History_Record(READ_INDICATOR, address, data, str_error_indicator & Comment)
        ReadRegister = read_status

    End Function

#End Region

#Region "History FIFO Management - Read/Write Regs Cmds"

    'History FIFO SIZE defined here
    Public Const HISTORY_REGADDR_DEC As Byte = &H0
    ''' <summary>
    ''' The HEX flags are separate bits (1 and 2) and the DEC values are 0, so selectors are added:
    ''' 0 all decimal, 1 hex address, 2 hex data, 3 both.
    ''' </summary>
    Public Const HISTORY_REGADDR_HEX As Byte = &H1
    Public Const HISTORY_REGDATA_DEC As Byte = &H0
    Public Const HISTORY_REGDATA_HEX As Byte = &H2
    ''' <summary>
    ''' Ring buffer: once 1024 records are stored, each new record overwrites the oldest.
    ''' </summary>
    Private Const HISTORY_SIZE As Integer = 1024 'Actual is LIFO + Comment Section
    Public DISABLE_RW_REGS_HISTORY As Boolean = False

    Private Const EMPTY_INDICATOR As String = ""
    Private Const COMMENT_INDICATOR As String = "//"
    Private Const WRITE_INDICATOR As String = "W"
    Private Const READ_INDICATOR As String = "R"

    ''' <summary>
    ''' These five arrays are parallel and indexed by the same slot.
    ''' </summary>
    Private History_Indicator(HISTORY_SIZE - 1) As String
    Private History_RegAddr(HISTORY_SIZE - 1) As Byte
    Private History_RegData(HISTORY_SIZE - 1) As Long
    Private History_Comment(HISTORY_SIZE - 1) As String
    Private History_TimeOfDay(HISTORY_SIZE - 1) As Date

    ''' <summary>
    ''' Points at the most recently written slot. It starts at 0, so the first record lands in slot
    ''' 1 and slot 0 is first filled after wrap-around.
    ''' </summary>
    Private History_Ptr As Integer
    Public INTERFACE_NONE As Boolean = False

    ''' <summary>
    ''' Upper bound 64 gives 65 entries each.
    ''' </summary>
    Private MEM_REG_WRITE_ARRAY(64) As Long
    Private MEM_REG_READ_ARRAY(64) As Long
    Private MEM_VCO_REG_WRITE_ARRAY(64) As Long

    ''' <summary>
    ''' Sized with HISTORY_SIZE and reset in History_INIT.
    ''' </summary>
    Public VCO_SUBSYSTEM_REG_ADDRESS(HISTORY_SIZE - 1) As Long
    Public VCO_SUBSYSTEM_REG_DATA(HISTORY_SIZE - 1) As Long
    Public vco_subsystem_array_index As Integer

    ''' <summary>
    ''' A history_steps of 0 or more than HISTORY_SIZE means the whole buffer.
    ''' </summary>
    Public Function Get_RW_Regs_History(ByVal history_steps As Integer, ByVal display_reg_write_only As Boolean, Optional ByVal HexDec_Selector As Byte = HISTORY_REGADDR_DEC + HISTORY_REGDATA_DEC) As String
        'returns History_steps records starting with latest to oldest
        Dim history_instance_ptr As Integer
        ' Leave Queue at Latest Command

        If (history_steps = &H0) Or (history_steps > HISTORY_SIZE) Then
            history_steps = HISTORY_SIZE
        End If

        ' The walk starts history_steps-1 slots behind the latest, wrapping past 0, and runs
        ' oldest first up to the latest. E.g. History_Ptr 3 with 10 steps starts at 1018 and
        ' visits 1018-1023, then 0-3.
        If (History_Ptr >= (history_steps - 1)) Then
            history_instance_ptr = History_Ptr - (history_steps - 1)
        Else
            history_instance_ptr = History_Ptr + HISTORY_SIZE - (history_steps - 1)
        End If

        Dim history_instance_index As Integer
        Dim history_instance_record As String
        Dim individual_record As String
        history_instance_record = ""

        For history_instance_index = 1 To history_steps
            individual_record = Get_History_Ptr_Record(history_instance_ptr, display_reg_write_only, HexDec_Selector)
            ' Empty slots, and reads filtered out by display_reg_write_only, return "" and add
            ' nothing.
            If Not individual_record = "" Then
                history_instance_record = history_instance_record & individual_record
                ' CRLF is left out only after the last visited slot, which is History_Ptr, the
                ' latest record.
                If Not (history_instance_index = history_steps) Then        'Do not record a CR on last history record
                    history_instance_record = history_instance_record & Chr(13) & Chr(10)
                End If
            End If
            Inc_Ptr(history_instance_ptr)
        Next history_instance_index

        Get_RW_Regs_History = history_instance_record

    End Function

    ''' <summary>
    ''' Always walks all 1024 slots. The start is the slot after History_Ptr, i.e. the oldest, or 0
    ''' when History_Ptr is 1023.
    ''' </summary>
    Public Function Get_RW_Regs_History_RegFileFormat() As String
        Dim history_instance_ptr As Integer
        Const history_steps As Integer = HISTORY_SIZE       'Whole History save as RegFile

        If (History_Ptr >= (history_steps - 1)) Then
            'No Cycle
            history_instance_ptr = History_Ptr - (history_steps - 1)
        Else
            'History Cycle
            history_instance_ptr = History_Ptr + HISTORY_SIZE - (history_steps - 1)
        End If

        Dim history_instance_index As Integer
        Dim history_instance_record As String
        Dim individual_record As String
        ' The file starts with a REVISION line, and every non-empty record ends with CRLF,
        ' including the last.
        history_instance_record = "REVISION " & REG_FILE_REVISION & Chr(13) & Chr(10)

        For history_instance_index = 1 To history_steps
            individual_record = Get_History_Ptr_Record_RegFileFormat(history_instance_ptr)
            If Not individual_record = "" Then
                history_instance_record = history_instance_record & individual_record
                history_instance_record = history_instance_record & Chr(13) & Chr(10)
            End If
            Inc_Ptr(history_instance_ptr)
        Next history_instance_index

        Get_RW_Regs_History_RegFileFormat = history_instance_record

    End Function

    Private Function Get_History_Ptr_Record(ByVal Ptr As Integer, ByVal reg_write_only As Boolean, Optional ByVal HexDec_Selector As Byte = HISTORY_REGADDR_DEC + HISTORY_REGDATA_DEC) As String
        ' Select Case reg_write_only with Case reg_write_only_bool acts as If reg_write_only =
        ' True.
        Dim reg_write_only_bool As Boolean = True

        Dim str_record As String = ""
        Dim str_regaddr As String
        Dim str_regdata As String
        Dim History_Indicator_Content As String = History_Indicator(Ptr)

        ' A slot still equal to EMPTY_INDICATOR has not been written since History_INIT.
        If (History_Indicator_Content = EMPTY_INDICATOR) Then
            'No History Record
            Get_History_Ptr_Record = ""
        Else
            ' Always Record Time
            str_record = History_TimeOfDay(Ptr) & " --> " & History_Indicator_Content & " "

            'Control Addr Display
            If (HexDec_Selector And HISTORY_REGADDR_HEX) Then
                ' Hex gives uppercase digits with no padding, e.g. 26 gives "&H1A".
                str_regaddr = "&H" & Hex(History_RegAddr(Ptr))
            Else
                str_regaddr = "" & History_RegAddr(Ptr)
            End If

            'Control Data Display
            If (HexDec_Selector And HISTORY_REGDATA_HEX) Then
                str_regdata = "&H" & Hex(History_RegData(Ptr))
            Else
                str_regdata = "" & History_RegData(Ptr)
            End If

            Select Case reg_write_only
                Case reg_write_only_bool
                    'Record only Command Stored
                    ' COMMENT_INDICATOR, WRITE_INDICATOR, [!READ_INDICATOR]
                    Select Case History_Indicator_Content
                        Case COMMENT_INDICATOR
                            str_record = str_record & History_Comment(Ptr)
                        Case WRITE_INDICATOR
                            str_record = str_record & str_regaddr & " " & str_regdata & " "
                            str_record = str_record & History_Comment(Ptr)
                        Case READ_INDICATOR
                            ' In write-only mode reads are dropped entirely, not printed as blank
                            ' lines.
                            Get_History_Ptr_Record = ""
                            Exit Function
                    End Select

                    Get_History_Ptr_Record = str_record

                Case Else
                    'Record even read cmd
                    Select Case History_Indicator_Content
                        Case COMMENT_INDICATOR
                            str_record = str_record & History_Comment(Ptr)
                        Case WRITE_INDICATOR
                            str_record = str_record & str_regaddr & " " & str_regdata & " "
                            str_record = str_record & History_Comment(Ptr)
                        Case READ_INDICATOR
                            str_record = str_record & str_regaddr & " " & str_regdata & " "
                            str_record = str_record & History_Comment(Ptr)
                    End Select
                    ' Otherwise do nada (When Indicator field remained empty)
                    Get_History_Ptr_Record = str_record
            End Select
        End If

    End Function

    Private Function Get_History_Ptr_Record_RegFileFormat(ByVal Ptr As Integer) As String
        Dim str_record As String
        Dim str_regaddr As String
        Dim str_regdata As String
        Dim History_Indicator_Content As String = History_Indicator(Ptr)

        If (History_Indicator_Content = EMPTY_INDICATOR) Then
            'No History Record
            Get_History_Ptr_Record_RegFileFormat = ""
        Else

            'Always Hex RegFile Format
            str_regaddr = Hex(History_RegAddr(Ptr))
            ' Hex adds no zero padding: address 16 with data 2560 gives "REG 10 A00".
            str_regdata = Hex(History_RegData(Ptr))
            Select Case History_Indicator_Content
                Case COMMENT_INDICATOR
                    str_record = "// " & History_Comment(Ptr)
                Case WRITE_INDICATOR
                    'The format for reg file is "REG 0010 00000A00"
                    str_record = "REG " & str_regaddr & " " & str_regdata
                    If Not History_Comment(Ptr) = "" Then
                        str_record = str_record & " // " & History_Comment(Ptr)
                    End If

                Case READ_INDICATOR
                    'The format for reg file is "// READ FROM REG 0010 00000A00"
                    str_record = "// READ FROM REG " & str_regaddr & " " & str_regdata
                    If Not History_Comment(Ptr) = "" Then
                        str_record = str_record & " // " & History_Comment(Ptr)
                    End If
                ' Reached only for an indicator other than the three constants.
                Case Else
                    str_record = "// UNKNOWN HISTORY INDICATOR"
            End Select

            Get_History_Ptr_Record_RegFileFormat = str_record

        End If

    End Function

    ''' <summary>
    ''' History_TimeOfDay is not cleared, but empty slots are never printed, so old times stay
    ''' hidden.
    ''' </summary>
    Public Sub History_INIT()   ' Erase R/W History Content for USB purpose

        'serial port history
        Dim history_index As Integer
        For history_index = 0 To (HISTORY_SIZE - 1)
            History_Indicator(history_index) = EMPTY_INDICATOR
            History_RegAddr(history_index) = 0
            History_RegData(history_index) = 0
            History_Comment(history_index) = ""
            ' The VCO subsystem arrays and their index are reset here as well.
            VCO_SUBSYSTEM_REG_ADDRESS(history_index) = 9999
            VCO_SUBSYSTEM_REG_DATA(history_index) = 9999
            Continue For
        Next history_index


        'position pointer at beginning
        History_Ptr = 0
        vco_subsystem_array_index = 0
    End Sub

    ''' <summary>
    ''' Wraps 1023 back to 0. Ptr must already be within 0..1023.
    ''' </summary>
    Private Sub Inc_Ptr(ByRef Ptr As Integer)

        If Ptr = HISTORY_SIZE - 1 Then
            Ptr = 0
        Else
            Ptr = Ptr + 1
        End If
    End Sub

    ''' <summary>
    ''' The pointer is advanced before writing, so History_Ptr always indexes the newest record.
    ''' While DISABLE_RW_REGS_HISTORY is set, nothing is stored, GLB_REG5_CONTENT keeps its value
    ''' and the form is not refreshed.
    ''' </summary>
    Private Sub Put_History_Record(ByVal Indicator As String, ByVal RegAddr As Byte, ByVal RegData As Long, ByVal Comment As String)

        ' Do not record command when access temporarily disable
        If DISABLE_RW_REGS_HISTORY Then Exit Sub

        'increment pointer
        Inc_Ptr(History_Ptr)

        'write indicator in position pointed by History_Ptr
        History_Indicator(History_Ptr) = Indicator

        'write regaddr in position pointed by History_Ptr
        History_RegAddr(History_Ptr) = RegAddr

        'write regdata in position pointed by History_Ptr
        History_RegData(History_Ptr) = RegData
        ' Set for every record regardless of address, so after a comment it is 0 and after a read
        ' it holds the value read.
        GLB_REG5_CONTENT = RegData

        'write comment in position pointed by History_Ptr
        History_Comment(History_Ptr) = Comment

        'write time of day
        History_TimeOfDay(History_Ptr) = TimeOfDay

        'we assume register write/read has been performed properly: send command to form
        Update_History_Form()

    End Sub

    Private Sub Update_History_Form()

        ' Runs on every stored record, so each logged access refreshes the history form's text
        ' box.
        History_RW_Regs_Form.Update_TextBox()

    End Sub
#End Region

#Region "Register File"
    ''' <summary>
    ''' The register-file format's revision: the first line of every saved file, checked on load.
    ''' </summary>
    Public Const REG_FILE_REVISION As Integer = 1

    ''' <summary>
    ''' Reads a file in the format of Get_RW_Regs_History_RegFileFormat and writes each
    ''' "REG addr data[ // comment]" line to the chip in order; "//" lines are comments. Asks for
    ''' the file unless FileName is given. A file of another revision, or a line that does not
    ''' parse, is told to the user and nothing further is written. The VCO sub-system words written
    ''' to register 5 (registers 2, 3 and 7) are kept for McmVcoSpiGui.update_vco_gui.
    ''' </summary>
    Public Function Read_Register_File(ByRef box As TextBox, ByVal revision As Integer, Optional ByVal FileName As String = "") As Boolean
        Dim Lines As String = "", Line As String = "", Atom As String = "", Comment As String
        Dim address As Long, data As Long

        If Not Load_Stream_from_File(FileName, Lines) Then Return False
        Get_Line(Lines, Line)
        If Trim(Line) <> "REVISION " & revision Then
            MsgBox(FileName & vbNewLine & "is not a register file of revision " & revision & ".")
            Return False
        End If
        box.Text = FileName
        existing_reg_file = FileName

        While Get_Line(Lines, Line)
            Comment = ""
            If InStr(Line, "//") > 0 Then
                Comment = Trim(Mid(Line, InStr(Line, "//") + 2))
                Line = Left(Line, InStr(Line, "//") - 1)
            End If
            If Get_Atom(Line, Atom) Then
                Try
                    If Atom <> "REG" Then Throw New FormatException()
                    Get_Atom(Line, Atom)
                    address = CLng("&H" & Atom)
                    Get_Atom(Line, Atom)
                    data = CLng("&H" & Atom)
                    If Line <> "" Or address > 255 Then Throw New FormatException()
                Catch ex As Exception
                    MsgBox("Register file line not understood:" & vbNewLine & Atom & " " & Line)
                    Return False
                End Try
                WriteRegister(CByte(address), data, Comment)
                If address = 5 Then
                    Select Case (data >> 3) And &HF
                        Case 2 : GLB_VCO_DISPLAY_REG_CONTENT(0) = Hex(data)
                        Case 3 : GLB_VCO_DISPLAY_REG_CONTENT(1) = Hex(data)
                        Case 7 : GLB_VCO_DISPLAY_REG_CONTENT(2) = Hex(data)
                    End Select
                End If
            End If
        End While
        GLB_REG_FILE_LOADED = True
        Return True
    End Function
#End Region

End Module
