Option Explicit On
Module FTDI_Module_Layer0_V1p2

    'ULTRA-LOW LEVEL FTDI FUNCTION CALL FOR DLL ACCESS
    'This is not aimed to be viewed as a Layer0 driver. Rather, I will write many Layer0 drivers for different hardware with different capabilities.
    'This driver is used only for hardware based in FTDI hardware -- the same drive can be reused and is effective with different hardware based on FTDI chips.
    'I don't provide selectivity of devices because as of today (27Jul2010) only the board to control DSA based on FTDI hardware.

    '' Basic constants.

    ''------------------------------------------------------------------------------------------------------------------------
    ''LISTDEVICES
    ''------------------------------------------------------------------------------------------------------------------------
    Private Declare Function FT_ListDevices Lib "FTD2XX.DLL" _
    (ByVal arg1 As Integer, _
    ByRef arg2 As Byte, _
    ByVal dwFlags As Integer) As Integer

    ''' <summary>
    ''' This is the same DLL entry as FT_ListDevices, declared again with the first argument ByRef.
    ''' With FT_LIST_NUMBER_ONLY, the device count is written back into that argument.
    ''' </summary>
    Private Declare Function FT_GetNumDevices Lib "FTD2XX.DLL" _
    Alias "FT_ListDevices" _
    (ByRef arg1 As Integer, _
    ByRef arg2 As Byte, _
    ByVal dwFlags As Integer) As Integer

    ''' <summary>
    ''' These flags select what FT_ListDevices returns. With FT_LIST_BY_INDEX the first argument is
    ''' the device index, and FT_OPEN_BY_SERIAL_NUMBER or FT_OPEN_BY_DESCRIPTION, Or-ed in, chooses
    ''' serial number or description text.
    ''' </summary>
    Private Const FT_LIST_NUMBER_ONLY As Integer = &H80000000
    Private Const FT_LIST_BY_INDEX As Integer = &H40000000
    Private Const FT_LIST_ALL As Integer = &H20000000

    ''------------------------------------------------------------------------------------------------------------------------
    ''OPEN
    ''------------------------------------------------------------------------------------------------------------------------
    Private Declare Function FT_OpenEx Lib "FTD2XX.DLL" _
    (ByRef arg1 As Byte, _
    ByVal arg2 As Integer, _
    ByRef lngHandle As Integer) As Integer

    Private Declare Function FT_Close Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer) As Integer

    Private Const FT_OPEN_BY_SERIAL_NUMBER As Short = 1
    Private Const FT_OPEN_BY_DESCRIPTION As Short = 2

    ''------------------------------------------------------------------------------------------------------------------------
    ''ERROR CODES
    ''------------------------------------------------------------------------------------------------------------------------
    Private Const FT_OK As Short = 0
    Private Const FT_INVALID_HANDLE As Short = 1
    Private Const FT_DEVICE_NOT_FOUND As Short = 2
    Private Const FT_DEVICE_NOT_OPENED As Short = 3
    Private Const FT_IO_ERROR As Short = 4
    Private Const FT_INSUFFICIENT_RESOURCES As Short = 5
    Private Const FT_INVALID_PARAMETER As Short = 6
    Private Const FT_INVALID_BAUD_RATE As Short = 7
    Private Const FT_DEVICE_NOT_OPENED_FOR_ERASE As Short = 8
    Private Const FT_DEVICE_NOT_OPENED_FOR_WRITE As Short = 9
    Private Const FT_FAILED_TO_WRITE_DEVICE As Short = 10
    Private Const FT_EEPROM_READ_FAILED As Short = 11
    Private Const FT_EEPROM_WRITE_FAILED As Short = 12
    Private Const FT_EEPROM_ERASE_FAILED As Short = 13
    Private Const FT_EEPROM_NOT_PRESENT As Short = 14
    Private Const FT_EEPROM_NOT_PROGRAMMED As Short = 15
    Private Const FT_INVALID_ARGS As Short = 16
    Private Const FT_NOT_SUPPORTED As Short = 17
    Private Const FT_OTHER_ERROR As Short = 18

    ''------------------------------------------------------------------------------------------------------------------------
    ''VARIOUS DIMENSION
    ''------------------------------------------------------------------------------------------------------------------------
    Private Const FT_DEVICE_CHARBYTEARRAYZ_SIZE As Integer = 50

    ''------------------------------------------------------------------------------------------------------------------------
    ''basic  RW
    ''------------------------------------------------------------------------------------------------------------------------
    Private Const FT_DEVICE_READWRITEBUFFER_SIZE As Integer = 255
    ''' <summary>
    ''' 100 polls with a 10 ms sleep between them, so a reply is awaited for about 1 s before
    ''' failing.
    ''' </summary>
    Private Const FT_MPSSE_GET_Q_STATUS_RETRY As Integer = 100

    ''------------------------------------------------------------------------------------------------------------------------
    ''basic RW
    ''------------------------------------------------------------------------------------------------------------------------
    Private Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer, _
    ByRef lngRxBytes As Integer) As Integer

    Private Declare Function FT_Write Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer, _
    ByRef lpszBuffer As Byte, _
    ByVal lngBufferSize As Integer, _
    ByRef lngBytesWritten As Integer) As Integer

    Private Declare Function FT_Read Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer, _
    ByRef lpszBuffer As Byte, _
    ByVal lngBufferSize As Integer, _
    ByRef lngBytesReturned As Integer) As Integer


    ''------------------------------------------------------------------------------------------------------------------------
    ''basic CONFIG
    ''------------------------------------------------------------------------------------------------------------------------
    Private Declare Function FT_SetBitMode Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer, _
    ByVal Mask As Byte, _
    ByVal Mode As Byte) As Integer

    Private Declare Function FT_ResetDevice Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer) As Integer

    'DeviceType: is a pointer to variable of type FT_DEVICE.
    'DeviceID: is a pointer to a 32-bit unsigned integer which receives the four-byte USB device ID construct from VENDOR_ID and PRODUCT_ID.
    '           This USB device ID can be extracted using the macros LOWORD and HIWORD respectively.
    'SerNo: is a pointer to a buffer of type char which holds the serial number of the device as a null-terminated string.
    'Description: is a pointer to a buffer of type char which holds the device description of the device as a null-terminated string.
    'NotUsed: this parameter is always NULL. It is needed for compatibility with D3xx driver
    Private Declare Function FT_GetDeviceInfo Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer, _
    ByRef DeviceType As Long, _
    ByRef DeviceID As Long, _
    ByRef SerNo As Byte, _
    ByRef Description As Byte, _
    ByRef NotUsed As Byte) As Integer

    Public Const FT_MODE_RESET As Integer = 0               'Reset BitMode(ucMask=0x00>>ucEnable=0x00)
    Public Const FT_MODE_ASYBITBANG As Integer = 1          'Configures the specified pins for general purpose I / O. (ROM support only for FT232B).
    Public Const FT_MODE_MPSSE As Integer = 2               'Configures the specified pins for MPSSE
    Public Const FT_MODE_SYBITBANG As Integer = 4           'Configures the specified pins for synchronous general purpose I / O.
    Public Const FT_MODE_MCU As Integer = 8                 'Configures the specified pins for MCU Host Bus Emulation Mode.
    Public Const FT_MODE_OPTO As Integer = 16               'Configures the specified pins for fast opto-isolated serial interface.

    'The following function is kept because it is the classical one for FTDI. It should not be used as the pourpose is to use MPSSE mode.
    Public Declare Function FT_SetLatencyTimer Lib "FTD2XX.DLL" _
    (ByVal lngHandle As Integer, _
    ByVal Latency As Byte) As Integer

    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    ''------------------------------------------------------------------------------------------------------------------------
    ''basic MPSSE COMMANDS
    ''------------------------------------------------------------------------------------------------------------------------
    Public Const MPSSE_CMD_ClkDataBytesOut_H11 As Integer = &H11             'FTDI Clk Data Bytes Out: send data bytes synchronous to clock on TDI (No Read - Neg). Data size can be up to 65536 bytes	
    Public Const MPSSE_CMD_ClkDataBitsOut_H13 As Integer = &H13             'FTDI Clk Data Bits Out: send data bits (a byte) synchronous to clock on TDI (No Read - Neg). Data size can be up to 8 bits	
    Public Const MPSSE_CMD_ClkDataBytesIn_H24 As Integer = &H24             'FTDI Clk Data Bytes In: read data bytes synchronous to clock on TDO (No Write - Pos). Data size can be up to 65536 bytes
    Public Const MPSSE_CMD_ClkDataBitsIn_H26 As Integer = &H26             'FTDI Clk Data Bits In: read data bits (a byte) synchronous to clock on TDO (No Write - Pos). Data size can be up to 8 bits
    Public Const MPSSE_CMD_ClkDataBytesInOut_H35 As Integer = &H35             'FTDI Clk Data Bytes In Out: send and read data bytes synchronous to clock on TDI (Pos) and TDO (Neg). Data size can be up to 65536 bytes
    Public Const MPSSE_CMD_WriteDataBitsLowByte As Integer = &H80             'FTDI Write Data Bits Low Byte: outputs two bytes executing CMD+byte pattern+bit direction mask, starting on bit0 low byte
    Public Const MPSSE_CMD_ReadDataBitsLowByte As Integer = &H81             'FTDI Read Data Bits Low Byte:  gets the state of the 8 low bits from the  FTDI pins, starting on bit0 low byte
    Public Const MPSSE_CMD_WriteDataBitsHighByte As Integer = &H82             'FTDI Write Data Bits High Byte: outputs two bytes executing CMD+byte pattern+bit direction mask, starting on bit 8 low byte
    Public Const MPSSE_CMD_ReadDataBitshighByte As Integer = &H83             'FTDI Read Data Bits High Byte:  gets the state of the 8 high bits from the  FTDI pins, starting on bit 8 low byte
    Public Const MPSSE_CMD_ILLEGAL As Integer = &HAA             'FTDI Illegal command code &HAA, when sent will make the FTx232H to echo given command followed by error code

    Public Const MCU_CMD_ReadShortAddr As Integer = &H90             'Read not Supported in Layer0, addressing to be managed by upper Layers
    Public Const MCU_CMD_ReadExtndAddr As Integer = &H91             'Read
    Public Const MCU_CMD_WriteShortAddr As Integer = &H92             'Write not Supported in Layer0, addressing to be managed by upper Layers
    Public Const MCU_CMD_WriteExtndAddr As Integer = &H93             'Write


    ''' <summary>
    ''' Nonzero only while an error dialog is open; see ErrMsg_Display.
    ''' </summary>
    Private errorcounter As Integer = 0
    ''' <summary>
    ''' This public switch is read by ErrMsg_Display. When it is False, every failure here is silent
    ''' and only the Boolean results report it.
    ''' </summary>
    Public FT_LAYER_0_MSGBOX_ENABLE As Boolean = True
    Public Sub FTDI_Report_ConnectedDevices(ByRef N As Integer, ByRef ListOfDevices As String)
        Dim indx As Byte
        Dim s1 As String = ""
        Dim s2 As String
        Dim s3 As String
        N = GetFTDeviceCount()
        ListOfDevices = "Error Reading Connected Devices"
        If N >= 0 Then
            If N = 0 Then
                ListOfDevices = "No Devices Connected"
            Else
                ListOfDevices = ""
                ' Each line reads "index --> description -- serial", for example "0 --> desc --
                ' sn". A failed description shows IN USE, a failed serial an empty string, and no
                ' newline follows the last line.
                For indx = 0 To N - 1
                    If GetFTDeviceDescription(CInt(indx), s1) = True Then
                        s2 = s1
                    Else
                        s2 = "IN USE"
                    End If
                    If GetFTDeviceSerialNo(CInt(indx), s1) = True Then
                        s3 = s1
                    Else
                        s3 = ""
                    End If
                    ListOfDevices = ListOfDevices & CStr(indx) & " --> " & s2 & " -- " & s3
                    If indx < N - 1 Then ListOfDevices = ListOfDevices & vbNewLine
                Next
            End If
        End If
    End Sub
    Public Sub FTDI_MsgBox_ConnectedDevices()
        Dim Num_of_Devices As Integer
        Dim s1 As String = ""
        FTDI_Report_ConnectedDevices(Num_of_Devices, s1)
        MsgBox("Connected Devices: " & CStr(Num_of_Devices) & vbNewLine & s1)
    End Sub

    '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
    '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
    '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
    '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
    Public Function FTDI_Open_Device_By_SerialNo(ByRef SerNo As String, ByRef Handle As Integer, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim Num_of_Devices As Integer
        ' 51 bytes hold up to 50 characters plus the zero terminator FT_OpenEx needs.
        Dim devname(50) As Byte
        ' On Error covers the whole function, including the list and open calls.
        On Error GoTo DLL_PATH_ERR
        Dim s0 As String = ""
        Dim s1 As String = ""
        Dim lret As Integer
        Dim lngHandle As Integer
        Dim r As Boolean
        FTDI_Report_ConnectedDevices(Num_of_Devices, s0)
        If Len(SerNo) = 0 Then
            ' With no serial number given, a device is picked only when exactly two entries are
            ' listed. The serial of the entry at index 0 is then opened and also written back to
            ' SerNo.
            If Num_of_Devices = 2 Then
                lret = FT_ListDevices(0, devname(0), FT_LIST_BY_INDEX Or FT_OPEN_BY_SERIAL_NUMBER)
                r = lret = FT_OK
                If r Then
                    SerNo = Convert_CharByteArrayZ_to_String(devname)
                    devname(Len(SerNo) - 1) = CByte(Asc("A")) '"A" to end the description Serial Number of the FTDI Module
                    Convert_String_to_CharByteArrayZ(SerNo, devname)
                Else
                    s1 = "Device already in use."
                End If
            Else
                r = False
                If Num_of_Devices = 0 Then
                    s1 = "No devices connected."
                Else
                    s1 = "More than one device connected."
                End If
            End If
        Else
            ' A given serial number is opened directly, without checking it against the listed
            ' devices.
            r = True
            Convert_String_to_CharByteArrayZ(SerNo, devname)
        End If
        If r Then
            ' devname holds the zero-terminated serial. If SerNo is longer than 50 characters,
            ' only the first 50 are used.
            lret = FT_OpenEx(devname(0), FT_OPEN_BY_SERIAL_NUMBER, lngHandle)
            r = lret = FT_OK
            s1 = "Device " & SerNo & " not connected or already in use."
        End If
        ' Handle is written only on success; on failure it keeps its old value.
        If r Then Handle = lngHandle
        Dim s2 As String = "Error Open_FT_Device_By_SerialNo" & vbNewLine & s1 & vbNewLine & vbNewLine & "Connected Devices: " & CStr(Num_of_Devices) & vbNewLine & s0
        If r = False Then
            Dim s3 As String
            If ErrMsg_FromCaller <> "" Then s3 = ErrMsg_FromCaller & vbNewLine & s2 Else s3 = s2
            ErrMsg_Display(s3)
            ' USB_INERFACE_UNPLUGED is set on every failure, including a device already in use or
            ' too many devices connected.
            USB_INERFACE_UNPLUGED = True
        End If
        FTDI_Open_Device_By_SerialNo = r
        Exit Function
DLL_PATH_ERR:
        ' A MsgBox with OkOnly returns Ok, so End always runs. Any runtime error in this function,
        ' such as the DLL not being found, terminates the application.
        If MsgBox("Contoso Eval Software can not find the appropriate hardware.", MsgBoxStyle.OkOnly, "Contoso Eval Software") = MsgBoxResult.Ok Then End
    End Function
    Public Function FTDI_Close_Device(ByVal Handle As Integer, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim r As Boolean
        Dim lret As Integer = FT_Close(Handle)
        r = lret = FT_OK
        If r = False Then
            Dim s1 As String = "Error Close_FT_Device" & vbNewLine & _
                               "Interface Handle " & CStr(Handle) & vbNewLine & _
                               "ErrCode(" & CStr(lret) & ")" & _
                               Report_Error_Message(lret)
            If ErrMsg_FromCaller <> "" Then s1 = ErrMsg_FromCaller & vbNewLine & s1
            ErrMsg_Display(s1)
        End If
        FTDI_Close_Device = r
    End Function
    'DeviceType: is a pointer to variable of type FT_DEVICE.
    'DeviceID: is a pointer to a 32-bit unsigned integer which receives the four-byte USB device ID construct from VENDOR_ID and PRODUCT_ID. This USB device ID can be extracted using the macros LOWORD and HIWORD respectively.
    'SerNo: is a pointer to a buffer of type char which holds the serial number of the device as a null-terminated string.
    'Description: is a pointer to a buffer of type char which holds the device description of the device as a null-terminated string.
    Public Function FTDI_Report_Info_byHandle(ByVal Handle As Integer, _
                                             ByRef Description As String, _
                                             ByRef SerNo As String, _
                                             ByVal ErrMsg_FromCaller As String) As Boolean
        ' On failure both Description and SerNo become "N/A".
        Dim sn(50) As Byte
        Dim sd(50) As Byte
        Dim lret As Integer
        Dim DeviceType As Long
        Dim DeviceID As Long
        lret = FT_GetDeviceInfo(Handle, DeviceType, DeviceID, sn(0), sd(0), 0)
        FTDI_Report_Info_byHandle = lret = FT_OK
        If FTDI_Report_Info_byHandle Then
            Description = Convert_CharByteArrayZ_to_String(sd)
            SerNo = Convert_CharByteArrayZ_to_String(sn)
        Else
            Description = "N/A"
            SerNo = "N/A"
            Dim s1 As String = "Error Report_FT_Info_byHandle" & vbNewLine & _
                                "Interface Handle " & CStr(Handle) & vbNewLine & _
                                "ErrCode(" & CStr(lret) & ")" & _
                                Report_Error_Message(lret)
            If ErrMsg_FromCaller <> "" Then s1 = ErrMsg_FromCaller & vbNewLine & s1
            ErrMsg_Display(s1)
        End If
    End Function

    Public Function FTDI_SetMode(ByVal Handle As Integer, ByVal Mode As Integer, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim fret As Boolean
        Dim j(1) As Byte
        Dim i(1) As Byte
        ' Every failure dialog names the mode, for example "Error SetMode (MODE=2) -
        ' FT_MODE_MPSSE".
        Dim s1 As String = "Error SetMode (MODE=" & CStr(Mode) & ") - " & _
                            Report_Controller_Mode(Mode)
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        'Reinizializzazione
        fret = Set_FT_BitMode(Handle, 0, 0, s2)
        'Resetta la modalita fra MODES per stare certo che poi lo riprende come va
        If fret Then fret = Set_FT_BitMode(Handle, 0, CByte(Mode), s2)
        ' Any failed step skips the later ones, and the result reports that failure.
        If fret Then fret = Reset_FT_Device(Handle, s2)

        'If you set MSSE mode, the next command to be sent must be the Sync Sequence #170 = &HAA which put Theline LOW - ERROR CODE
        If Mode = FT_MODE_MPSSE Then
            ' prev restores the caller's own setting afterwards, so this block never turns dialogs
            ' back on if the caller had switched them off.
            Dim prev As Boolean = FT_LAYER_0_MSGBOX_ENABLE
            FT_LAYER_0_MSGBOX_ENABLE = False
            ' Sending the illegal code &HAA makes the chip answer with a two-byte reply. When that
            ' reply arrives it is read, so it does not stay in the receive queue and get mixed
            ' into the next command's bytes. The result is ignored and dialogs are off, so a
            ' missing or different reply never makes FTDI_SetMode fail.
            MPSSE_Command(Handle, MPSSE_CMD_ILLEGAL, 0, i, 2, j, "FTDI_SetMode - Set MPSSE")
            FT_LAYER_0_MSGBOX_ENABLE = prev
        End If

        FTDI_SetMode = fret
    End Function
    ''' <summary>
    ''' Sends one command byte followed by BytesNo_ToBeWritten data bytes, waits for exactly
    ''' BytesNo_ToBeRead reply bytes and copies them out. Any write, queue, timeout or read failure
    ''' returns False after ErrMsg_Display.
    ''' </summary>
    Public Function MPSSE_Command(ByVal Handle As Integer, ByVal MPSSE_CommandCode As Byte, ByVal BytesNo_ToBeWritten As Byte, ByRef BytesArray_ToBeWritten() As Byte, ByVal BytesNo_ToBeRead As Byte, ByRef BytesArray_ToBeRead() As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim s1 As String = "Error MPSSE_Command --> CmdCode &H" & Hex(MPSSE_CommandCode)
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        ' The command byte and its data share one 255-byte buffer, so BytesNo_ToBeWritten may be
        ' at most 254. The same buffer then receives the reply before it is copied out.
        Dim BytesArray_Tx(FT_DEVICE_READWRITEBUFFER_SIZE - 1) As Byte
        Dim Q_Bytes As Integer
        Dim already_expired As Boolean
        Dim fret As Boolean
        Dim rret As Boolean

        BytesArray_Tx(0) = MPSSE_CommandCode
        For i As Integer = 1 To BytesNo_ToBeWritten
            BytesArray_Tx(i) = BytesArray_ToBeWritten(i - 1)
        Next i
        ' The + 1 counts the command code. For example &H93 with three address and data bytes
        ' sends 4 bytes.
        fret = Write_FT_Device(Handle, BytesNo_ToBeWritten + 1, BytesArray_Tx, s2)
        If fret Then
            Dim time_retry As Integer = FT_MPSSE_GET_Q_STATUS_RETRY
            already_expired = False
            fret = Get_FT_Device_QueueStatus(Handle, Q_Bytes, s2)
            ' Polls until the receive queue holds exactly BytesNo_ToBeRead bytes, up to
            ' FT_MPSSE_GET_Q_STATUS_RETRY polls of 10 ms, about 1 s. The match is exact: leftover
            ' bytes from an earlier command keep the count above the target, and the wait runs to
            ' timeout. With BytesNo_ToBeRead = 0 it waits for an empty queue.
            While (fret And time_retry > 0) And Q_Bytes <> BytesNo_ToBeRead
                ' Sleep blocks the calling thread, so when called from the UI thread the window
                ' does not repaint during the wait.
                Sleep(10)
                fret = Get_FT_Device_QueueStatus(Handle, Q_Bytes, s2)
                time_retry -= 1
                already_expired = (time_retry = 0)
            End While
            If fret Then
                If already_expired Then
                    fret = False
                    s2 = s2 & vbNewLine & "Expected Bytes " & CStr(BytesNo_ToBeRead) & " - Q Bytes " & CStr(Q_Bytes)
                    ErrMsg_Display(s2)
                Else
                    If BytesNo_ToBeRead > 0 Then
                        ' BytesArray_ToBeRead must hold at least BytesNo_ToBeRead elements. It is
                        ' left unchanged when the read fails.
                        rret = Read_FT_Device(Handle, BytesNo_ToBeRead, BytesArray_Tx, s2)
                        fret = rret
                        If fret Then
                            For i As Integer = 0 To BytesNo_ToBeRead - 1
                                BytesArray_ToBeRead(i) = BytesArray_Tx(i)
                            Next i
                        End If
                    End If
                End If
            End If
        End If
        MPSSE_Command = fret

    End Function
    Public Function MPSSE_MultiCommand(ByVal Handle As Integer, ByVal BytesNo_ToBeWritten As Byte, ByRef BytesArray_ToBeWritten() As Byte, ByVal BytesNo_ToBeRead As Byte, ByRef BytesArray_ToBeRead() As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        ' Element 0 is read here for the message, so the array must have at least one element even
        ' when nothing is to be sent.
        Dim s1 As String = "Error MPSSE_MultiCommand --> First CmdCode &H" & Hex(BytesArray_ToBeWritten(0))

        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1
        Dim BytesArray_Tx(FT_DEVICE_READWRITEBUFFER_SIZE - 1) As Byte
        Dim Q_Bytes As Integer
        Dim already_expired As Boolean
        Dim fret As Boolean
        Dim rret As Boolean
        'BytesArray_Tx is organized in such a way to have first addr
        'Then all the data to be written in ascendent order
        fret = Write_FT_Device(Handle, BytesNo_ToBeWritten, BytesArray_ToBeWritten, s2)
        'Si lancia se e andato ad OK
        If fret Then
            Dim time_retry As Integer = FT_MPSSE_GET_Q_STATUS_RETRY
            already_expired = False
            fret = Get_FT_Device_QueueStatus(Handle, Q_Bytes, s2)
            While (fret And time_retry > 0) And Q_Bytes <> BytesNo_ToBeRead
                Sleep(10)
                fret = Get_FT_Device_QueueStatus(Handle, Q_Bytes, s2)
                time_retry -= 1
                already_expired = (time_retry = 0)
            End While
            If fret Then
                If already_expired Then
                    fret = False
                    s2 = s2 & vbNewLine & "Expected Bytes " & CStr(BytesNo_ToBeRead) & " - Q Bytes " & CStr(Q_Bytes)
                    ErrMsg_Display(s2)
                Else
                    If BytesNo_ToBeRead > 0 Then
                        rret = Read_FT_Device(Handle, BytesNo_ToBeRead, BytesArray_Tx, s2)
                        fret = rret
                        If fret Then
                            For i As Integer = 0 To BytesNo_ToBeRead - 1
                                BytesArray_ToBeRead(i) = BytesArray_Tx(i)
                            Next i
                        End If
                    End If
                End If
            End If
        End If
        MPSSE_MultiCommand = fret
    End Function
    Public Function MPSSE_GetBitLo(ByVal Handle As Integer, ByRef BitsValue_L As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(0) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim s1 As String = "Error MPSSE_GetBitLo"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        ' &H81 takes no data bytes and returns one byte, the levels of pins bit 0 to 7.
        Dim fret As Boolean = MPSSE_Command(Handle, MPSSE_CMD_ReadDataBitsLowByte, 0, BytesArray_Tx, 1, BytesArray_Rx, s2)
        If fret Then BitsValue_L = BytesArray_Rx(0)
        MPSSE_GetBitLo = fret
    End Function
    Public Function MPSSE_GetBitHi(ByVal Handle As Integer, ByRef BitsValue_H As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(0) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim s1 As String = "Error MPSSE_GetBitHi"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        Dim fret As Boolean = MPSSE_Command(Handle, MPSSE_CMD_ReadDataBitshighByte, 0, BytesArray_Tx, 1, BytesArray_Rx, s2)
        If fret Then BitsValue_H = BytesArray_Rx(0)
        MPSSE_GetBitHi = fret
    End Function
    Public Function MPSSE_WriteBitLo(ByVal Handle As Integer, ByVal BitsToBeWritten_L As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim s1 As String = "Error MPSSE_WriteBitLo"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        BytesArray_Tx(0) = BitsToBeWritten_L
        BytesArray_Tx(1) = DirectionOutput
        MPSSE_WriteBitLo = MPSSE_Command(Handle, MPSSE_CMD_WriteDataBitsLowByte, 2, BytesArray_Tx, 0, BytesArray_Rx, s2)
    End Function
    Public Function MPSSE_WriteBitHi(ByVal Handle As Integer, ByVal BitsToBeWritten_H As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim s1 As String = "Error MPSSE_WriteBitHi"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        ' Only the low four bits of the high byte are driven; the upper four direction bits are
        ' forced to 0, that is input. For example value &HA5 with direction &HFF sends &H05 and
        ' &H0F.
        BytesArray_Tx(0) = BitsToBeWritten_H And &HF
        BytesArray_Tx(1) = DirectionOutput And &HF
        MPSSE_WriteBitHi = MPSSE_Command(Handle, MPSSE_CMD_WriteDataBitsHighByte, 2, BytesArray_Tx, 0, BytesArray_Rx, s2)
    End Function
    Public Function MPSSE_SetBitLo(ByVal Handle As Integer, ByVal BitsToBeSet_L As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim BitsValue As Byte
        Dim s1 As String = "Error MPSSE_SetBitLo"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        ' Read-modify-write: the pin levels are read with &H81, OR-ed with the mask and written
        ' back. For example pins &H12 with BitsToBeSet_L &H05 give &H17. The read and the write
        ' are separate USB transfers, and the direction byte is not read back, so callers pass the
        ' full direction byte every time.
        Dim fret As Boolean = MPSSE_GetBitLo(Handle, BitsValue, s2)
        If fret Then
            BitsValue = BitsValue Or BitsToBeSet_L
            fret = MPSSE_WriteBitLo(Handle, BitsValue, DirectionOutput, s2)
        End If
        MPSSE_SetBitLo = fret
    End Function
    Public Function MPSSE_SetBitHi(ByVal Handle As Integer, ByVal BitsToBeSet_H As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim BitsValue As Byte
        Dim s1 As String = "Error MPSSE_SetBitHi"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        Dim fret As Boolean = MPSSE_GetBitHi(Handle, BitsValue, s2)
        If fret Then
            ' Masked to the low four bits, as MPSSE_WriteBitHi does.
            BitsValue = (BitsValue Or BitsToBeSet_H) And &HF
            fret = MPSSE_WriteBitHi(Handle, BitsValue, DirectionOutput, s2)
        End If
        MPSSE_SetBitHi = fret
    End Function
    Public Function MPSSE_ClrBitLo(ByVal Handle As Integer, ByVal BitsToBeCleared_L As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim BitsValue As Byte
        Dim s1 As String = "Error MPSSE_ClrBitLo"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        Dim fret As Boolean = MPSSE_GetBitLo(Handle, BitsValue, s2)
        If fret Then
            ' For example pins &H17 with BitsToBeCleared_L &H05 give &H12.
            BitsValue = BitsValue And Not BitsToBeCleared_L
            fret = MPSSE_WriteBitLo(Handle, BitsValue, DirectionOutput, s2)
        End If
        MPSSE_ClrBitLo = fret
    End Function
    Public Function MPSSE_ClrBitHi(ByVal Handle As Integer, ByVal BitsToBeCleared_H As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim BitsValue As Byte
        Dim s1 As String = "Error MPSSE_ClrBitHi"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        Dim fret As Boolean = MPSSE_GetBitHi(Handle, BitsValue, s2)
        If fret Then
            BitsValue = (BitsValue And Not BitsToBeCleared_H) And &HF
            fret = MPSSE_WriteBitHi(Handle, BitsValue, DirectionOutput, s2)
        End If
        MPSSE_ClrBitHi = fret
    End Function

    ''' <summary>
    ''' Returns the low-byte pin levels through MPSSE_GetBitLo.
    ''' </summary>
    Public Function MPSSEReadPortA(ByVal Handle As Integer, ByRef port_a_state As Byte, ByVal DirectionOutput As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Tx(1) As Byte
        Dim BytesArray_Rx(0) As Byte
        Dim s1 As String = "Error MPSSE_ClrBitLo"
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        MPSSEReadPortA = MPSSE_GetBitLo(Handle, port_a_state, s2)
    End Function
    'DANGER, DANGER, DANGER
    'THIS HAS TO BE CHANGED
    'ON CHANNEL ONE
    Public Function MCU_Write_ExtndAddr(ByVal Handle As Integer, ByVal Addr As Long, ByVal Data As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Rx(0) As Byte
        Dim BytesArray_Tx(2) As Byte
        Dim s1 As String = "MCU_Write_ExtndAddr" & _
                            "     Addr &H" & Hex(Addr) & _
                            "     Data &H" & Hex(Data)
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        ' Addr is sent as two bytes, high byte first, and bits above 15 are dropped. For example
        ' &H1234 sends &H12 then &H34, and &H12345 sends &H23 then &H45.
        BytesArray_Tx(0) = CByte((Addr >> 8) And &HFF)  'msb first
        BytesArray_Tx(1) = CByte(Addr And &HFF)         'lsb second
        BytesArray_Tx(2) = Data
        MCU_Write_ExtndAddr = MPSSE_Command(Handle, MCU_CMD_WriteExtndAddr, 3, BytesArray_Tx, 0, BytesArray_Rx, s2)
    End Function
    Public Function MCU_Read_ExtndAddr(ByVal Handle As Integer, ByVal Addr As Long, ByRef Data As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim BytesArray_Rx(0) As Byte
        Dim BytesArray_Tx(1) As Byte
        Dim s1 As String = "MCU_Read_ExtndAddr" & _
                            "     Addr &H" & Hex(Addr)
        Dim s2 As String
        If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1

        BytesArray_Tx(0) = CByte((Addr >> 8) And &HFF)  'msb first
        BytesArray_Tx(1) = CByte(Addr And &HFF)         'lsb second
        ' Command &H91 plus two address bytes expects exactly one data byte back. Data changes
        ' only on success.
        Dim fret As Boolean = MPSSE_Command(Handle, MCU_CMD_ReadExtndAddr, 2, BytesArray_Tx, 1, BytesArray_Rx, s2)
        If fret Then Data = BytesArray_Rx(0)
        MCU_Read_ExtndAddr = fret
    End Function

    ''' <summary>
    ''' Returns -1 when the driver cannot report the count.
    ''' </summary>
    Private Function GetFTDeviceCount() As Integer
        Dim N As Integer
        Dim s1 As Byte
        If FT_GetNumDevices(N, s1, FT_LIST_NUMBER_ONLY) = FT_OK Then
            GetFTDeviceCount = N
        Else
            GetFTDeviceCount = -1
        End If
    End Function
    Private Function Convert_CharByteArrayZ_to_String(ByRef CharByteArrayZ() As Byte) As String
        Dim s As String = ""
        Dim c As Byte = 0
        ' VB And does not short-circuit, so the element at index c is read even when c has reached
        ' 50. Arrays passed here need at least 51 elements, as the Dim x(50) buffers have.
        ' Conversion stops at the first zero or after 50 characters.
        While CharByteArrayZ(c) <> 0 And c < FT_DEVICE_CHARBYTEARRAYZ_SIZE
            s = s & Chr(CharByteArrayZ(c))
            c += CByte(1)
        End While
        Convert_CharByteArrayZ_to_String = s
    End Function
    Private Sub Copy_CharByteArrayZ(ByRef Copy_From_CharByteArrayZ() As Byte, ByRef Copy_To_CharByteArrayZ() As Byte)
        Dim indx As Byte = 0
        While Copy_From_CharByteArrayZ(indx) <> 0 And indx < FT_DEVICE_CHARBYTEARRAYZ_SIZE
            Copy_To_CharByteArrayZ(indx) = Copy_From_CharByteArrayZ(indx)
            indx += CByte(1)
        End While
        Copy_To_CharByteArrayZ(indx) = 0 'Als zero at the end
    End Sub
    Private Sub Convert_String_to_CharByteArrayZ(ByRef s As String, ByRef CharByteArrayZ() As Byte)
        ' Strings longer than 50 characters are cut to 50. The terminator goes at index max_ix, so
        ' the array needs max_ix + 1 elements. CByte raises an OverflowException for strings over
        ' 255 characters.
        Dim max_ix As Byte = CByte(Len(s))
        If max_ix > FT_DEVICE_CHARBYTEARRAYZ_SIZE Then max_ix = FT_DEVICE_CHARBYTEARRAYZ_SIZE
        For indx As Byte = 1 To max_ix
            CharByteArrayZ(indx - 1) = CByte(Asc(Mid(s, indx, 1)))
        Next indx
        CharByteArrayZ(max_ix) = 0
    End Sub
    Private Function GetFTDeviceDescription(ByVal DeviceIndex As Integer, ByRef Description As String) As Boolean
        Dim BytesArray(FT_DEVICE_CHARBYTEARRAYZ_SIZE) As Byte
        Dim fret As Boolean
        fret = FT_ListDevices(DeviceIndex, BytesArray(0), FT_LIST_BY_INDEX Or FT_OPEN_BY_DESCRIPTION) = FT_OK
        If fret Then
            Description = Convert_CharByteArrayZ_to_String(BytesArray)
        Else
            Description = "Not connected or in use."
        End If
        GetFTDeviceDescription = fret
    End Function
    Private Function GetFTDeviceSerialNo(ByVal DeviceIndex As Integer, ByRef SerNo As String) As Boolean
        Dim BytesArray(FT_DEVICE_CHARBYTEARRAYZ_SIZE) As Byte
        Dim fret As Boolean
        fret = FT_ListDevices(DeviceIndex, BytesArray(0), FT_LIST_BY_INDEX Or FT_OPEN_BY_SERIAL_NUMBER) = FT_OK
        If fret Then
            SerNo = Convert_CharByteArrayZ_to_String(BytesArray)
        Else
            SerNo = "Not connected or in use."
        End If
        GetFTDeviceSerialNo = fret
    End Function
    Private Function Reset_FT_Device(ByVal Handle As Integer, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim r As Boolean
        Dim lret As Integer = FT_ResetDevice(Handle)
        r = lret = FT_OK
        If r = False Then
            Dim s1 As String = "Error Reset_FT_Device" & vbNewLine & _
                               "Interface Handle " & CStr(Handle) & vbNewLine & _
                               "ErrCode(" & CStr(lret) & ")" & _
                               Report_Error_Message(lret)
            If ErrMsg_FromCaller <> "" Then s1 = ErrMsg_FromCaller & vbNewLine & s1
            ErrMsg_Display(s1)
        End If
        Reset_FT_Device = r
    End Function
    Private Function Write_FT_Device(ByVal Handle As Integer, ByVal BytesNo As Integer, ByRef BytesArrayToBeWritten() As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim lret As Integer
        Dim BytesWritten As Integer
        Dim s1 As String = "Error Write_FT_Device" & vbNewLine & _
                            "Interface Handle " & CStr(Handle)
        Dim r As Boolean
        lret = FT_Write(Handle, BytesArrayToBeWritten(0), BytesNo, BytesWritten)
        r = lret = FT_OK
        If r Then
            If BytesNo <> BytesWritten Then
                r = False
                s1 = s1 & vbNewLine & "Bytes Sent: " & CStr(BytesNo) & "    Bytes Written: " & CStr(BytesWritten)
            End If
        Else
            s1 = s1 & vbNewLine & "ErrCode(" & CStr(lret) & ")" & Report_Error_Message(lret)
        End If
        If r = False Then
            Dim s2 As String
            If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1
            ErrMsg_Display(s2)
        End If
        Write_FT_Device = r
    End Function
    Private Function Read_FT_Device(ByVal Handle As Integer, ByVal BytesNo As Integer, ByRef BytesArrayToBeRead() As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim lret As Integer
        Dim BytesRead As Integer
        Dim s1 As String = "Error Read_FT_Device" & vbNewLine & _
                            "Interface Handle " & CStr(Handle)
        Dim r As Boolean
        lret = FT_Read(Handle, BytesArrayToBeRead(0), BytesNo, BytesRead)
        r = lret = FT_OK
        If r Then
            If BytesNo <> BytesRead Then
                r = False
                s1 = s1 & vbNewLine & "Bytes Requested: " & CStr(BytesNo) & "    Bytes Read: " & CStr(BytesRead)
            End If
        Else
            s1 = s1 & vbNewLine & "ErrCode(" & CStr(lret) & ")" & Report_Error_Message(lret)
        End If
        If r = False Then
            Dim s2 As String
            If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1
            ErrMsg_Display(s2)
        End If
        Read_FT_Device = r
    End Function
    Private Function Get_FT_Device_QueueStatus(ByVal Handle As Integer, ByRef Q_Bytes As Integer, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim lret As Integer
        Dim s1 As String = "Error Get_FT_Device_QueueStatus" & vbNewLine & _
                            "Interface Handle " & CStr(Handle)
        Dim r As Boolean
        lret = FT_GetQueueStatus(Handle, Q_Bytes)
        r = lret = FT_OK
        If r = False Then
            s1 = s1 & vbNewLine & "ErrCode(" & CStr(lret) & ")" & Report_Error_Message(lret)
            Dim s2 As String
            If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1
            ErrMsg_Display(s2)
        End If
        Get_FT_Device_QueueStatus = r
    End Function
    Private Function Set_FT_BitMode(ByVal Handle As Integer, ByVal ucMask As Byte, ByVal ucEnable As Byte, ByVal ErrMsg_FromCaller As String) As Boolean
        Dim lret As Integer
        Dim s1 As String = "Error Set_FT_BitMode" & vbNewLine & _
                            "Interface Handle " & CStr(Handle)
        Dim r As Boolean
        lret = FT_SetBitMode(Handle, ucMask, ucEnable)
        r = lret = FT_OK
        If r = False Then
            s1 = s1 & vbNewLine & "ErrCode(" & CStr(lret) & ")" & Report_Error_Message(lret)
            Dim s2 As String
            If ErrMsg_FromCaller <> "" Then s2 = ErrMsg_FromCaller & vbNewLine & s1 Else s2 = s1
            ErrMsg_Display(s2)
        End If
        Set_FT_BitMode = r
    End Function

    ''' <summary>
    ''' The text starts with " - " because it is appended right after "ErrCode(n)", for example
    ''' "ErrCode(2) - Device Not Found". Codes outside 0 to 18 give " - UNKNOWN ERROR".
    ''' </summary>
    Private Function Report_Error_Message(ByVal ErrCode As Integer) As String
        Dim s As String = " - UNKNOWN ERROR"
        Select Case ErrCode
            Case FT_OK : s = " - OK"
            Case FT_INVALID_HANDLE : s = " - Invalid Handle"
            Case FT_DEVICE_NOT_FOUND : s = " - Device Not Found"
            Case FT_DEVICE_NOT_OPENED : s = " - Device Not Opened"
            Case FT_IO_ERROR : s = " - General IO Error"
            Case FT_INSUFFICIENT_RESOURCES : s = " - Insufficient Resources"
            Case FT_INVALID_PARAMETER : s = " - Invalid Parameter"
            Case FT_INVALID_BAUD_RATE : s = " - Invalid Baud Rate"
            Case FT_DEVICE_NOT_OPENED_FOR_ERASE : s = " - Device not opened for Erase"
            Case FT_DEVICE_NOT_OPENED_FOR_WRITE : s = " - Device not opened for Write"
            Case FT_FAILED_TO_WRITE_DEVICE : s = " - Failed to write Device"
            Case FT_EEPROM_READ_FAILED : s = " - EEPROM read failed"
            Case FT_EEPROM_WRITE_FAILED : s = " - EEPROM write failed"
            Case FT_EEPROM_ERASE_FAILED : s = " - EEPROM erase failed"
            Case FT_EEPROM_NOT_PRESENT : s = " - EEPROM not present"
            Case FT_EEPROM_NOT_PROGRAMMED : s = " - EEPROM not programmed"
            Case FT_INVALID_ARGS : s = " - Invalid Arguments"
            Case FT_NOT_SUPPORTED : s = " - not supported"
            Case FT_OTHER_ERROR : s = " - other error"
        End Select
        Report_Error_Message = s
    End Function
    ''' <summary>
    ''' Mode is compared against the Integer mode constants; any other value gives " - ILLEGAL
    ''' MODE".
    ''' </summary>
    Private Function Report_Controller_Mode(ByVal Mode As Object) As String
        Dim s As String = " - ILLEGAL MODE"
        Select Case Mode
            Case FT_MODE_RESET : s = "FT_MODE_RESET"
            Case FT_MODE_ASYBITBANG : s = "FT_MODE_ASYBITBANG"
            Case FT_MODE_SYBITBANG : s = "FT_MODE_SYBITBANG"
            Case FT_MODE_MPSSE : s = "FT_MODE_MPSSE"
            Case FT_MODE_MCU : s = "FT_MODE_MCU"
            Case FT_MODE_OPTO : s = "FT_MODE_OPTO"
        End Select
        Report_Controller_Mode = s
    End Function
    ''' <summary>
    ''' Every failure in this module ends here. The error is only shown, never stored, so callers
    ''' must rely on the Boolean results. Answering Yes runs End and terminates the whole
    ''' application at once.
    ''' </summary>
    Private Sub ErrMsg_Display(ByRef ErrMsg As String)
        ' errorcounter allows only one dialog at a time. While the modal box waits, errors raised
        ' by other calls, for instance event handlers run by its message loop, are dropped without
        ' any dialog.
        If FT_LAYER_0_MSGBOX_ENABLE And errorcounter = 0 Then
            errorcounter += 1
            If MsgBox(ErrMsg & vbCrLf & vbCrLf & "No USB commuication. ABORT APPLICATION?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Quaderex Eval Software") = MsgBoxResult.Yes Then End
            errorcounter -= 1
        End If
    End Sub

End Module
