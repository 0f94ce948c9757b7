' Reads and writes bit fields in numbered registers of a synthesiser through ReadRegister and
' WriteRegister, with one public getter or setter per field. Setters check the requested value and
' show a MsgBox and return False when it is out of range. They then read the whole register,
' splice the new field in with readmodwr_bitstr and write it back. Getters read the register and
' mask out the field. The private helpers getbit, setbit, getlng and setlng apply the same pattern
' to any address, width and offset, and get_chipsummary combines several getters into a text
' report.
Imports BelnoDex.Module_Bit_Utils


Public Module Mod_REGSET_78707

    Public USBSERNO As String
    ''' <summary>
    ''' Prefixed to the log labels passed to ReadRegister, WriteRegister and
    ''' ReadWriteRegister_Comment.
    ''' </summary>
    Const MODULE_NAME As String = "REGSET_78707"

    ''' <summary>
    ''' Signed leakage: a positive value goes into the 3-bit field at bits 0-2 of register 9, and a
    ''' negative value goes into the 3-bit field at bits 5-7.
    ''' </summary>
    Public Function set_leak(ByVal leakage As Integer) As Boolean

        Dim flg_success As Boolean = True
        Dim setting As Long
        Dim bytewr As Long

        Dim abs As Integer = Math.Abs(leakage)
        ' Each field holds 0-7, so magnitudes of 8 and above are rejected. If the check fails, the
        ' read and the write are both skipped.
        If (abs >= 8.0) Then
            MsgBox("set_leak: Requested leakage of " & leakage & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        If flg_success Then
            flg_success = ReadRegister(9, setting, "set_leak Read ")
        End If

        Dim upvalue As Integer
        Dim dnvalue As Integer
        ' Both fields are always rewritten, so the opposite direction is cleared. For example, -3
        ' puts 0 in bits 0-2 and 3 in bits 5-7.
        If (leakage >= 0) Then
            upvalue = abs
            dnvalue = 0
        Else
            upvalue = 0
            dnvalue = abs
        End If

        bytewr = readmodwr_bitstr(setting, 0, 3, upvalue)
        bytewr = readmodwr_bitstr(bytewr, 5, 3, dnvalue)


        If flg_success Then
            flg_success = WriteRegister(9, bytewr, "set_leak Write ")
        End If

        set_leak = flg_success

    End Function

    ''' <summary>
    ''' Sets the 3-bit field at bits 18-20 of register 9, keeping every other bit as read.
    ''' </summary>
    Public Function set_upI(ByVal setting As Integer) As Boolean

        Dim flg_success As Boolean = True

        'Range is 0 to 4

        If (setting > 4) Then
            MsgBox("set_upI : " & "Requested current of " & setting & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        ' -1 is mapped to the maximum after the range check, so it passes as 4.
        If (setting = -1) Then setting = 4

        'common variables.
        Dim writeval As Long

        If flg_success Then
            flg_success = ReadRegister(9, writeval, "set_upI Read ")
        End If

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(writeval, 18, 3, setting)

        If flg_success Then
            flg_success = WriteRegister(9, bytewr, "set_upI Write ")
        End If

        set_upI = flg_success

    End Function
    ''' <summary>
    ''' Extracts bits 18-20 of register 9. For example, if those bits are 011, setting becomes 3.
    ''' </summary>
    Public Function get_upI(ByRef setting As Integer) As Boolean

        'setting: 0 to 4
        Dim flg_success As Boolean = True

        Dim upI As Long
        Dim readval As Long


        If flg_success Then
            flg_success = ReadRegister(9, readval, "get_upI Read ")
        End If

        Dim mask As Long
        mask = 7
        mask = shl(mask, 18)

        upI = shr(readval And mask, 18)
        setting = upI

        get_upI = flg_success

    End Function

    ''' <summary>
    ''' Same read-modify-write as set_upI, but on the 3-bit field at bits 21-23 of register 9.
    ''' </summary>
    Public Function set_dnI(ByVal setting As Integer) As Boolean

        Dim flg_success As Boolean = True

        'setting : 0 to 4
        If (setting > 4) Then
            MsgBox("set_dnI : " & "Requested current of " & setting & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        If (setting = -1) Then setting = 4

        Dim readval As Long
        If flg_success Then
            flg_success = ReadRegister(9, readval, "set_dnI Read ")
        End If

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(readval, 21, 3, CInt(setting))
        If flg_success Then
            flg_success = WriteRegister(9, bytewr, "set_dnI Write ")
        End If

        set_dnI = flg_success

    End Function

    ''' <summary>
    ''' Returns bits 21-23 of register 9, using mask 7 placed at offset 21.
    ''' </summary>
    Public Function get_dnI(ByRef setting As Integer) As Boolean

        'setting: 0 to 4
        Dim flg_success As Boolean = True

        Dim dnI As Long
        Dim readval As Long

        If flg_success Then
            flg_success = ReadRegister(9, readval, "get_upI Read ")
        End If

        Dim mask As Long
        mask = 7
        mask = shl(mask, 21)
        dnI = shr(readval And mask, 21)

        setting = CInt(dnI)

        get_dnI = flg_success

    End Function

    ''' <summary>
    ''' Writes the PFD delay into bits 0-2 of register 11. Those bits are also the field that
    ''' set_pfd_invert writes.
    ''' </summary>
    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean

        Dim flg_success As Boolean = True

        If 7 < setting Then
            MsgBox("set_pfd_dly : " & "Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        Dim currentval As Long


        If flg_success Then
            flg_success = ReadRegister(11, currentval, "set_pfd_dly Read ")
        End If

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(currentval, 0, 3, setting)
        If flg_success Then
            flg_success = WriteRegister(11, bytewr, "set_pfd_dly Write ")
        End If

        set_pfd_dly = flg_success

    End Function

    ''' <summary>
    ''' A Boolean becomes -1 for True and 0 for False, and readmodwr_bitstr masks it to one bit, so
    ''' True sets bit 4 of register 11 and False clears it.
    ''' </summary>
    Public Function set_pfd_upen(ByVal en_disb As Boolean) As Boolean


        Dim flg_success As Boolean = True

        Dim currentval As Long

        If flg_success Then
            flg_success = ReadRegister(11, currentval, "set_pfd_upen Read ")
        End If

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(currentval, 4, 1, en_disb)
        If flg_success Then
            flg_success = WriteRegister(11, bytewr, "set_pfd_upen Write ")
        End If

        set_pfd_upen = flg_success


    End Function

    ''' <summary>
    ''' Same as set_pfd_upen, but for bit 5 of register 11.
    ''' </summary>
    Public Function set_pfd_dnen(ByVal en_disb As Boolean) As Boolean


        Dim flg_success As Boolean = True

        Dim currentval As Long

        If flg_success Then
            flg_success = ReadRegister(11, currentval, "set_pfd_dnen Read ")
        End If

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(currentval, 5, 1, en_disb)

        If flg_success Then
            flg_success = WriteRegister(11, bytewr, "set_pfd_dnen Write ")
        End If

        set_pfd_dnen = flg_success


    End Function

    Public Function set_Nint(ByVal Nint As Long) As Boolean

        Dim flg_success As Boolean = True

        ' Accepts 32 to 16777215. For example, 31 and 16777216 both produce the message.
        If Nint >= (2 ^ 24) Or Nint < 32 Then
            MsgBox("set_Nint : " & "Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        If flg_success Then
            ' Writes the whole of register 3 without reading it first, so any other bits in it are
            ' replaced. The accepted range is 32 to 2^24 - 1.
            flg_success = WriteRegister(3, Nint, "set_Nint Write ")
        End If

        set_Nint = flg_success

    End Function

    ''' <summary>
    ''' Returns the low 24 bits of register 3. shl by 0 leaves the mask unchanged.
    ''' </summary>
    Public Function get_Nint(ByRef setting As Long) As Boolean

        'setting: 0 to 2^24-1
        Dim flg_success As Boolean = True

        Dim frac As Long
        Dim readval As Long

        If flg_success Then
            flg_success = ReadRegister(3, readval, "get_Nint Read ")
        End If

        Dim mask As Long
        mask = (2 ^ 24) - 1
        mask = shl(mask, 0)

        frac = shr(readval And mask, 0)

        setting = frac

        get_Nint = flg_success

    End Function

    ''' <summary>
    ''' Returns the low 24 bits of register 0. The log label reuses the get_Nint text.
    ''' </summary>
    Public Function get_chipID(ByRef setting As Long) As Boolean

        'setting: 0 to 2^24-1
        Dim flg_success As Boolean = True

        Dim frac As Long
        Dim readval As Long

        If flg_success Then
            flg_success = ReadRegister(0, readval, "get_Nint Read ")
        End If

        Dim mask As Long
        mask = (2 ^ 24) - 1
        mask = shl(mask, 0)

        frac = shr(readval And mask, 0)

        setting = frac

        get_chipID = flg_success

    End Function

    ''' <summary>
    ''' Stores a fraction in [0, 1) as a 24-bit fixed-point value in register 4, overwriting the
    ''' whole register.
    ''' </summary>
    Public Function set_Nfrac(ByVal frac As Double) As Boolean

        Dim flg_success As Boolean = True

        If frac >= 1 Or frac < 0 Then
            MsgBox("set_Nfrac : " & "Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        Dim fraclong As Long
        ' CLng rounds to the nearest integer. For example, 0.5 gives 8388608.
        fraclong = CLng((2 ^ 24) * frac)
        ' Rounding can reach 2^24 even for valid input. For example, 0.99999999 * 16777216 rounds
        ' to 16777216, which is caught here.
        If fraclong >= 2 ^ 24 Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            flg_success = False
        End If

        If flg_success Then
            flg_success = WriteRegister(4, fraclong, "set_Nfrac Write ")
        End If

        set_Nfrac = flg_success

    End Function

    ''' <summary>
    ''' Inverse of set_Nfrac, with a resolution of 1/16777216. For example, a raw value of 8388608
    ''' gives 0.5.
    ''' </summary>
    Public Function get_Nfrac(ByRef frac As Double) As Boolean

        'setting: 0 to 0.999999
        Dim flg_success As Boolean = True

        Dim fraclong As Long
        Dim readval As Long

        If flg_success Then
            flg_success = ReadRegister(4, readval, "get_Nfrac Read ")
        End If

        Dim mask As Long
        mask = (2 ^ 24) - 1
        mask = shl(mask, 0)

        fraclong = shr(readval And mask, 0)

        frac = (fraclong / (2 ^ 24))


        get_Nfrac = flg_success

    End Function

    ''' <summary>
    ''' Sets or clears bit 10 of register 8.
    ''' </summary>
    Public Function set_Ndutyext(ByVal on_offb As Boolean) As Boolean

        Dim flg_success As Boolean = True

        Dim currentval As Long

        If flg_success Then
            flg_success = ReadRegister(8, currentval, "set_Ndutyext Read ")
        End If

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(currentval, 10, 1, on_offb)

        If flg_success Then
            flg_success = WriteRegister(8, bytewr, "set_Ndutyext Write ")
        End If

        set_Ndutyext = flg_success

    End Function

    ''' <summary>
    ''' Bits 10 and 11 of register 6 are both set to the same value. The returned result is True
    ''' only if both writes succeed, and get_dsm_on reads bit 10 alone.
    ''' </summary>
    Public Function set_dsm_on(ByVal on_offb As Boolean) As Boolean

        ' Bits 10 and 11 of register 6 are both set to the same value. The returned result is True
        ' only if both writes succeed, and get_dsm_on reads bit 10 alone.
        set_dsm_on = setbit(6, 1, 10, on_offb)
        set_dsm_on = CBool(setbit(6, 1, 11, on_offb)) And set_dsm_on

    End Function
    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean

        get_dsm_on = getbit(6, 1, 10, setting)

    End Function
    ''' <summary>
    ''' Bypass flag at bit 12 of register 6.
    ''' </summary>
    Public Function set_dsm_byp(ByVal byp As Boolean) As Boolean

        set_dsm_byp = setbit(6, 1, 12, byp)

    End Function

    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean

        get_dsm_byp = getbit(6, 1, 12, setting)

    End Function

    ''' <summary>
    ''' 2-bit field at bits 8-9 of register 6. Values above 3 are rejected, and -1 selects 3.
    ''' </summary>
    Public Function set_dsm_type(ByVal dsmtype As Integer) As Boolean

        set_dsm_type = setlng(6, 2, 8, 3, dsmtype)

    End Function

    Public Function get_dsm_type(ByRef setting As Integer) As Boolean


        Dim long1 As Long
        get_dsm_type = getlng(6, 2, 8, long1)
        ' getlng masks the field to 2 bits, so the conversion to Integer cannot overflow.
        setting = CType(long1, Integer)

    End Function

    ''' <summary>
    ''' Writes a 24-bit field at offset 0 of register 2, so every bit above the value is cleared.
    ''' Values above 16383 are rejected, and -1 writes 16383.
    ''' </summary>
    Public Function set_RdivAndUseOrNot(ByVal Rint As Long) As Boolean

        set_RdivAndUseOrNot = setlng(2, 24, 0, (2 ^ 14) - 1, Rint)

    End Function

    ''' <summary>
    ''' Reads only the low 19 bits of register 2.
    ''' </summary>
    Public Function get_Rint(ByRef setting As Long) As Boolean

        get_Rint = getlng(2, 19, 0, setting)

    End Function

    ''' <summary>
    ''' Lock status is bit 0 of register 15.
    ''' </summary>
    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean

        get_lockstatus = getbit(15, 1, 0, locked)

    End Function

    ''' <summary>
    ''' Builds a multi-line report from the chip ID, mode, N, R and lock bit. xtal_estimate is the
    ''' reference frequency in Hz, and 0 means it is unknown.
    ''' </summary>
    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0.0) As String

        get_chipsummary = ""

        Dim id As Long
        ' The success flags from these getters are ignored, so a failed read leaves the default
        ' value of 0 or False.
        get_chipID(id)

        Dim dsm_on As Boolean
        get_dsm_on(dsm_on)

        Dim dsm_byp As Boolean
        get_dsm_byp(dsm_byp)

        Dim N_int As Long
        get_Nint(N_int)

        Dim N_frac As Double
        get_Nfrac(N_frac)

        Dim Rint As Long
        get_Rint(Rint)

        get_chipsummary = get_chipsummary & "Chip ID: " & Hex(id) & vbCrLf

        Dim n_al As Double
        ' Only three mode combinations add a line. When neither DSM flag is set, no mode is
        ' reported and n_al stays 0.
        If dsm_on And (Not dsm_byp) Then
            n_al = N_int + N_frac
            get_chipsummary = get_chipsummary & "Mode: Fractional (N=" & n_al & ")" & vbCrLf
        End If
        If dsm_on And dsm_byp Then
            n_al = N_int
            get_chipsummary = get_chipsummary & "Mode: Integer (N=" & n_al & ") - Fractional on in background w/ Nfrac=" & N_frac & vbCrLf
        End If
        If (Not dsm_on) And dsm_byp Then
            n_al = N_int
            get_chipsummary = get_chipsummary & "Mode: Integer (N=" & n_al & ")" & vbCrLf
        End If

        If xtal_estimate = 0.0 Then
            get_chipsummary = get_chipsummary & "Synth Freq:  " & "Unavailable (Xtal unspecified)" & vbCrLf
            get_chipsummary = get_chipsummary & "Ref   Freq:  " & "Unavailable (Xtal unspecified)" & vbCrLf
        Else
            ' Worked example: with xtal 10e6, Rint 2 and N 100.5, the synth line shows 502.500 MHz
            ' and the PFD line shows 5.000 MHz.
            get_chipsummary = get_chipsummary & "Synth Freq:  " & Format(n_al * xtal_estimate / Rint / 10 ^ 6, "0.000") & "MHz " & vbCrLf
            get_chipsummary = get_chipsummary & "PFD   Freq:  " & Format((xtal_estimate / Rint / 10 ^ 6), "0.000") & "MHz " & vbCrLf
        End If

        Dim locked As Boolean
        get_lockstatus(locked)
        If locked Then
            get_chipsummary = get_chipsummary & "Lock: Detected" & vbCrLf

        Else
            get_chipsummary = get_chipsummary & "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If

    End Function


    ''' <summary>
    ''' Returns originalbits with the popwidth-bit field at popoffset replaced by the low bits of
    ''' popbits. For example, with originalbits &amp;HFF, offset 5, width 3 and popbits 2, the field
    ''' is first cleared to &amp;H1F and then &amp;H40 is ORed in, giving &amp;H5F.
    ''' </summary>
    Private Function readmodwr_bitstr(ByVal originalbits As Long, ByVal popoffset As Integer, ByVal popwidth As Integer, ByVal popbits As Long) As Long

        'popoffset = starting position for OR to left
        'popwidth - number of significant bits in popbits - must be less than 31
        'popbits - bitpattern to be inserted

        Dim tempmask As Long
        ' 2^popwidth is a Double, which is converted back to Long on assignment.
        tempmask = 2 ^ popwidth - 1

        tempmask = shl(tempmask, popoffset)
        tempmask = Not tempmask

        Dim tempLong As Long
        tempLong = originalbits And tempmask

        tempmask = 2 ^ popwidth - 1
        Dim strbits As Long
        ' Masking truncates oversized values and turns a Boolean True (-1) into all ones across
        ' the field.
        strbits = popbits And tempmask
        readmodwr_bitstr = tempLong Or shl(strbits, popoffset)

        Exit Function

    End Function
    ''' <summary>
    ''' 4-bit field at bits 10-13 of register 9. -1 selects 15.
    ''' </summary>
    Public Function set_uptrim(ByVal setting As Integer) As Boolean
        'range 0-15

        set_uptrim = setlng(9, 4, 10, 15, setting)

    End Function

    ''' <summary>
    ''' 4-bit field at bits 14-17 of register 9, next to the up trim.
    ''' </summary>
    Public Function set_dntrim(ByVal setting As Integer) As Boolean
        'range 0-15

        set_dntrim = setlng(9, 4, 14, 15, setting)

    End Function

    ''' <summary>
    ''' Bit 8 of register 11. set_pfd_upforce uses bit 7.
    ''' </summary>
    Public Function set_pfd_dnforce(ByVal en_disb As Boolean) As Boolean

        set_pfd_dnforce = setbit(11, 1, 8, en_disb)

    End Function

    Public Function set_pfd_upforce(ByVal en_disb As Boolean) As Boolean

        set_pfd_upforce = setbit(11, 1, 7, en_disb)

    End Function

    ''' <summary>
    ''' Uses width 3 at offset 0, so True writes 7 into bits 0-2 of register 11 and False writes 0.
    ''' </summary>
    Public Function set_pfd_invert(ByVal invert As Boolean) As Boolean

        set_pfd_invert = setbit(11, 3, 0, invert)

    End Function
    ''' <summary>
    ''' Returns True when any of bits 0-2 of register 11 is nonzero, because the extracted value is
    ''' converted to Boolean.
    ''' </summary>
    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean

        get_pfd_invert = getbit(11, 3, 0, invert)

    End Function

    ''' <summary>
    ''' Extracts a field and converts it to Boolean, where nonzero means True. The Object result
    ''' holds a Boolean success flag that callers convert implicitly.
    ''' </summary>
    Private Function getbit(ByVal REGADDR As Long, _
                      ByVal BITWIDTH As Long, _
                      ByVal BITOFFSET As Long, _
                      ByRef bitval As Boolean) As Object

        'Not propagating these, although eventually it should.
        Dim flg_success As Boolean = True

        Dim readval As Long

        If flg_success Then flg_success = ReadRegister(CByte(REGADDR), readval, "readbit Read ")

        Dim mask As Long

        mask = (2 ^ BITWIDTH) - 1
        mask = shl(mask, BITOFFSET)

        bitval = shr(readval And mask, BITOFFSET)

        getbit = flg_success

    End Function

    ''' <summary>
    ''' Read-modify-write of a field from a Boolean. With BITWIDTH above 1, True fills every bit of
    ''' the field.
    ''' </summary>
    Private Function setbit(ByVal REGADDR As Long, _
                      ByVal BITWIDTH As Long, _
                      ByVal BITBASE As Long, _
                      ByVal bitval As Boolean) As Object

        Dim flg_success As Boolean = True

        Dim readval As Long
        If flg_success Then flg_success = ReadRegister(CByte(REGADDR), readval, "setbit Read ")

        Dim bytewr As Long
        bytewr = readmodwr_bitstr(readval, BITBASE, BITWIDTH, bitval)

        If flg_success Then flg_success = WriteRegister(CByte(REGADDR), bytewr, "setbit Write ")

        setbit = flg_success
    End Function

    ''' <summary>
    ''' Extracts BITWIDTH bits starting at BITOFFSET as an unsigned value.
    ''' </summary>
    Private Function getlng(ByVal REGADDR As Long, _
                      ByVal BITWIDTH As Long, _
                      ByVal BITOFFSET As Long, _
                      ByRef longval As Long) As Object

        'Not propagating these, although eventually it should.
        Dim flg_success As Boolean = True

        Dim readval As Long

        If flg_success Then flg_success = ReadRegister(CByte(REGADDR), readval, "readlng Read ")

        Dim mask As Long
        mask = (2 ^ BITWIDTH) - 1
        mask = shl(mask, BITOFFSET)

        longval = shr(readval And mask, BITOFFSET)

        getlng = flg_success
    End Function

    ''' <summary>
    ''' Range-checks a value against MAXVAL, maps -1 to MAXVAL, then does a read-modify-write. The
    ''' message text names set_dntrim whichever setter called it.
    ''' </summary>
    Private Function setlng(ByVal REGADDR As Long, _
                      ByVal BITWIDTH As Long, _
                      ByVal BITBASE As Long, _
                      ByVal MAXVAL As Long, _
                      ByVal setting As Long) As Object


        Dim flg_success As Boolean = True

        If MAXVAL < setting Then
            MsgBox("set_dntrim : " & "Requested current of " & setting & " is outside the available settings for this synthesiser.")
            flg_success = False
        End If

        ' This runs after the check, so -1 is never rejected.
        If (setting = -1) Then setting = MAXVAL

        'common variables.
        Dim writeval As Long

        Dim bytewr As Long

        If flg_success Then flg_success = ReadRegister(CByte(REGADDR), writeval, "setlng Read ")

        bytewr = readmodwr_bitstr(writeval, BITBASE, BITWIDTH, setting)

        If flg_success Then flg_success = WriteRegister(CByte(REGADDR), bytewr, "setlng Write ")

        setlng = flg_success
    End Function

    ''' <summary>
    ''' Sets or clears bit 10 (&amp;H400) of register 7. The read-modify-write is bracketed by BEGIN
    ''' and END log comments.
    ''' </summary>
    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean

        ReadWriteRegister_Comment(MODULE_NAME &
            " set_lockdet_en " & setting & " -- BEGIN --")

        Dim flg_success As Boolean
        Dim tempval As Long

        flg_success = ReadRegister(7, tempval, "")

        If setting Then
            tempval = tempval Or &H400
        Else
            ' The unsuffixed hex literal is the Integer -1025. It widens to a Long with all upper
            ' bits set, so only bit 10 is cleared.
            tempval = tempval And &HFFFFFBFF
        End If
        If flg_success Then flg_success = WriteRegister(7, tempval, "")

        ReadWriteRegister_Comment(MODULE_NAME &
            " set_lockdet_en " & setting & " -- END -- okay " & flg_success)
        set_lockdet_en = flg_success

    End Function
    ''' <summary>
    ''' setting is True only when bit 10 is set and the read succeeded.
    ''' </summary>
    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean

        Dim flg_success As Boolean
        Dim tempval As Long

        flg_success = ReadRegister(7, tempval, MODULE_NAME & " get_lockdet_en")

        tempval = tempval And &H400

        If tempval Then
            setting = True And flg_success
        Else
            setting = False And flg_success
        End If

        get_lockdet_en = flg_success

    End Function

    ''' <summary>
    ''' Accepts a raw value for register 4 up to 2^24 - 1. Before writing, it calls vco_setcap with
    ''' capacitor setting 0 in closed loop.
    ''' </summary>
    Public Function set_frac_register(ByVal frac As Long) As Boolean

        'choose number - 24bits
        If (frac > ((2 ^ 24) - 1)) Then

            MsgBox("wrong frac register value")
            Return False
        End If

        vco_setcap(0, False, 0)


        ' The function returns whatever WriteRegister returns.
        set_frac_register = WriteRegister(4, frac, MODULE_NAME & " set_frac_register")

    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean

        get_frac_register = ReadRegister(4, frac, MODULE_NAME & " get_frac_register")

    End Function

    ''' <summary>
    ''' Writes register 3 with no range check, unlike set_Nint.
    ''' </summary>
    Public Function set_intg_register(ByVal intg As Long) As Boolean

        'choose number - 24bits

        set_intg_register = WriteRegister(3, intg, MODULE_NAME & " set_intg_register")

    End Function

    Public Function get_intg_register(ByRef intg As Long) As Boolean

        get_intg_register = ReadRegister(3, intg, MODULE_NAME & " get_intg_register")

    End Function


    ''' <summary>
    ''' Reports the fixed address 4, which is the register written by set_Nfrac and
    ''' set_frac_register.
    ''' </summary>
    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        addr = 4
        get_frac_regaddr = True
    End Function

    ''' <summary>
    ''' Packs val, a 4-bit reg and a 3-bit chipaddr into one word for register 12. For example, val
    ''' 5, reg 2 and chipaddr 1 give 657. reg and chipaddr are added rather than masked, so they
    ''' must stay within 0-15 and 0-7.
    ''' </summary>
    Public Function vco_write(ByVal val As Long, ByVal reg As Long, Optional ByVal chipaddr As Long = 0) As Boolean
        Dim tmp As Long
        Dim retval As Boolean

        tmp = val
        tmp = shl(tmp, 4) + reg
        tmp = shl(tmp, 3) + chipaddr

        retval = WriteRegister(12, tmp, MODULE_NAME & " vco_write")

        vco_write = retval
    End Function

    ''' <summary>
    ''' Packs capsetting shifted left by one with the open-loop flag as bit 0, using sub-register 0.
    ''' For example, capsetting 3 in open loop gives 7, which becomes 896 after packing with
    ''' chipaddr 0.
    ''' </summary>
    Public Function vco_setcap(ByVal capsetting As Integer, ByVal openloop As Boolean, Optional ByVal chipaddr As Long = 0) As Boolean

        Dim tmp As Long
        Dim retval As Boolean

        If openloop = True Then
            tmp = capsetting * 2 + 1
        Else
            tmp = capsetting * 2 + 0
        End If
        tmp = shl(tmp, 4) + 0
        tmp = shl(tmp, 3) + chipaddr

        retval = WriteRegister(12, tmp, MODULE_NAME & " vco_setcap")

        vco_setcap = retval
    End Function


End Module
