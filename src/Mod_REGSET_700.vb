''' <summary>
''' Drives a frequency synthesiser's registers through ReadRegister and WriteRegister. Each register
''' field gets its own set_ or get_ function, which returns a Boolean success flag. Most field
''' setters follow one read-modify-write path: check the request (showing a MsgBox and refusing
''' out-of-range input), read the whole register, splice the new field in with readmodwr_bitstr, and
''' write the register back only if every earlier step succeeded. Getters read the register, then
''' mask and shift the field down. The divider registers 2, 3 and 4 are written whole rather than
''' spliced, and get_chipsummary combines the getters into a text report with derived frequencies.
''' </summary>
Module Mod_REGSET_700

    '************* TALDAVEX700LP6CE Code

    Const MODULE_NAME = "REGSET_700"
    Public USBSERNO As String

    ''' <summary>
    ''' Generic read-modify-write of a BITWIDTH-bit field at BITBASE in register REGADDR, used by
    ''' set_uptrim and set_dntrim. A setting above MAXVAL is refused with a message, and -1 is taken
    ''' to mean MAXVAL. Other negative values pass the check and are cut to the field width by
    ''' readmodwr_bitstr, so -2 in a 4-bit field is written as 14. Returns the combined success flag
    ''' of the check, the read and the write.
    ''' </summary>
    Private Function setlng(REGADDR As Long, BITWIDTH As Long, BITBASE As Long, MAXVAL As Long, setting As Long)

        Dim noerrors As Boolean = True

        If (setting > MAXVAL) Then
            MsgBox("set_dntrim : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        If (setting = -1) Then
            setting = MAXVAL
        End If

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(REGADDR, readback, "setlng Read ")
        End If

        Dim writeback As Long
        ' The splice is computed even when the read was skipped or failed; the gated write below
        ' keeps that value from reaching the chip.
        writeback = readmodwr_bitstr(readback, BITBASE, BITWIDTH, setting)

        If (noerrors) Then
            noerrors = WriteRegister(REGADDR, writeback, "setlng Write ")
        End If
        setlng = noerrors

    End Function

    ''' <summary>
    ''' Sets a signed leakage in register 9 as two 3-bit magnitudes. A non-negative value goes to
    ''' the field at bits 2-4 and a negative one to bits 7-9, and the other field is cleared.
    ''' Magnitudes of 8 or more are refused. For example -5 writes 0 at bits 2-4 and 5 (binary 101)
    ''' at bits 7-9, while 0 clears both fields.
    ''' </summary>
    Public Function set_leak(leakage As Integer) As Boolean

        Dim noerrors As Boolean = True

        Dim absof As Integer = Math.Abs(leakage)

        If (absof >= 8) Then
            MsgBox("set_leak: Requested leakage of " & leakage & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(9, readback, "set_leak Read ")
        End If

        Dim writeup As Integer
        Dim writedn As Integer

        If (leakage >= 0) Then
            writeup = absof
            writedn = 0
        Else
            writeup = 0
            writedn = absof
        End If

        Dim writeback As Long

        ' Both fields are spliced into the same read value, so a single write updates them
        ' together.
        writeback = readmodwr_bitstr(readback, 2, 3, writeup)
        writeback = readmodwr_bitstr(writeback, 7, 3, writedn)

        If (noerrors) Then
            noerrors = WriteRegister(9, writeback, "set_leak Write ")
        End If

        set_leak = noerrors


    End Function

    ''' <summary>
    ''' Sets the 3-bit field at bits 18-20 of register 9. Values above 4 are refused and -1 selects
    ''' 4; other negative values are not refused and are cut to 3 bits when spliced.
    ''' </summary>
    Public Function set_upI(setting As Integer) As Boolean

        Dim noerrors As Boolean = True

        If (setting > 4) Then
            MsgBox("set_upI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        If (setting = -1) Then
            setting = 4
        End If

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(9, readback, "set_upI Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 18, 3, setting)

        If (noerrors) Then
            noerrors = WriteRegister(9, writeback, "set_upI Write ")
        End If
        set_upI = noerrors
    End Function

    ''' <summary>
    ''' Extracts bits 18-20 of register 9, giving 0 to 7. setting is assigned from readback whatever
    ''' the read returned, so callers must check the Boolean result before trusting it.
    ''' </summary>
    Public Function get_upI(ByRef setting As Integer) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(9, readback, "get_upI Read ")
        End If

        'shift down
        Dim bitmask As Long = 7
        ' The mask 7 (three ones) is moved up to bit 18 so the And keeps just this field, and the
        ' result is shifted back down to the range 0-7.
        bitmask = shl(bitmask, 18)
        Dim retbits = shr(readback And bitmask, 18)
        setting = CInt(retbits)

        get_upI = noerrors
    End Function

    ''' <summary>
    ''' Same rules as set_upI, but for the field at bits 21-23 of register 9.
    ''' </summary>
    Public Function set_dnI(setting As Integer) As Boolean

        Dim noerrors As Boolean = True

        If (setting > 4) Then
            MsgBox("set_dnI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        If (setting = -1) Then
            setting = 4
        End If

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(9, readback, "set_dnI Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 21, 3, setting)

        If (noerrors) Then
            noerrors = WriteRegister(9, writeback, "set_dnI Write ")
        End If
        set_dnI = noerrors

    End Function

    ''' <summary>
    ''' Mirror of get_upI for bits 21-23 of register 9.
    ''' </summary>
    Public Function get_dnI(ByRef setting As Integer) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(9, readback, "get_upI Read ")
        End If
        'shift down
        Dim bitmask As Long = 7
        bitmask = shl(bitmask, 21)
        Dim retbits = shr(readback And bitmask, 21)
        setting = CInt(retbits)

        get_dnI = noerrors

    End Function

    ''' <summary>
    ''' Sets the 3-bit field at bits 0-2 of register 11. Values above 7 are refused; there is no -1
    ''' default here, and negative values are masked to 3 bits.
    ''' </summary>
    Public Function set_pfd_dly(setting As Integer) As Boolean

        Dim noerrors As Boolean = True

        If (setting > 7) Then
            MsgBox("set_pfd_dly : Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(11, readback, "set_pfd_dly Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 0, 3, setting)

        If (noerrors) Then
            noerrors = WriteRegister(11, writeback, "set_pfd_dly Write ")
        End If
        set_pfd_dly = noerrors

    End Function

    ''' <summary>
    ''' Writes bit 4 of register 11. The Boolean is passed into readmodwr_bitstr's Long parameter,
    ''' where True becomes -1 and False becomes 0; masking to one bit turns these into 1 and 0.
    ''' </summary>
    Public Function set_pfd_upen(en_disb As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(11, readback, "set_pfd_upen Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 4, 1, en_disb)

        If (noerrors) Then
            noerrors = WriteRegister(11, writeback, "set_pfd_upen Write ")
        End If
        set_pfd_upen = noerrors

    End Function

    ''' <summary>
    ''' Same as set_pfd_upen, for bit 5 of register 11.
    ''' </summary>
    Public Function set_pfd_dnen(en_disb As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(11, readback, "set_pfd_dnen Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 5, 1, en_disb)

        If (noerrors) Then
            noerrors = WriteRegister(11, writeback, "set_pfd_dnen Write ")
        End If
        set_pfd_dnen = noerrors

    End Function

    ''' <summary>
    ''' Writes the integer divider as the entire value of register 3 with no read-modify-write, so
    ''' the accepted range of 32 to 16777215 (the largest 24-bit number) is the whole register
    ''' content.
    ''' </summary>
    Public Function set_Nint(Nint As Long) As Boolean

        Dim noerrors As Boolean = True

        If (Nint > 16777215 Or Nint < 32) Then
            MsgBox("set_Nint : Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        If (noerrors) Then
            noerrors = WriteRegister(3, Nint, "set_Nint Write ")
        End If
        set_Nint = noerrors

    End Function

    ''' <summary>
    ''' Returns the low 24 bits of register 3. Shifting by 0 leaves the masked value unchanged, so
    ''' this is a plain And with 16777215.
    ''' </summary>
    Public Function get_Nint(ByRef setting As Long) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(3, readback, "get_Nint Read ")
        End If
        'shift down
        Dim bitmask As Long = 16777215
        bitmask = shl(bitmask, 0)
        Dim retbits = shr(readback And bitmask, 0)
        setting = retbits

        get_Nint = noerrors

    End Function

    ''' <summary>
    ''' Returns the low 24 bits of register 0, which get_chipsummary prints in hexadecimal as the
    ''' chip ID.
    ''' </summary>
    Public Function get_chipID(ByRef setting As Long) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(0, readback, "get_Nint Read ")
        End If
        'shift down
        Dim bitmask As Long = 16777215
        bitmask = shl(bitmask, 0)
        Dim retbits = shr(readback And bitmask, 0)
        setting = retbits

        get_chipID = noerrors

    End Function


    ''' <summary>
    ''' Converts a fraction in [0, 1) to a 24-bit fixed-point value by scaling with 2^24, then
    ''' writes it whole to register 4. For example 0.25 becomes 4194304.
    ''' </summary>
    Public Function set_Nfrac(frac As Double) As Boolean

        Dim noerrors As Boolean = True

        If (frac >= 1.0 Or frac < 0.0) Then
            MsgBox("set_Nfrac : Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        Dim bits As Long
        ' Assigning the Double product to a Long rounds to the nearest integer. A fraction just
        ' below 1, such as 0.99999999, therefore rounds up to 16777216; the next check catches
        ' this case because that value does not fit in 24 bits.
        bits = 16777216 * frac
        If (bits >= 16777216) Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            noerrors = False
        End If
        If (noerrors) Then
            noerrors = WriteRegister(4, bits, "REGSET_700 set_Nfrac Write ")
        End If
        set_Nfrac = noerrors

    End Function

    ''' <summary>
    ''' Inverse of set_Nfrac: the low 24 bits of register 4 are divided by 2^24, so 4194304 reads
    ''' back as 0.25. The result is always below 1.
    ''' </summary>
    Public Function get_Nfrac(ByRef frac As Double) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(4, readback, "get_Nfrac Read ")
        End If
        'shift down
        Dim bitmask As Long = 16777215
        bitmask = shl(bitmask, 0)
        Dim retbits = shr(readback And bitmask, 0)

        frac = retbits / 16777216

        get_Nfrac = noerrors
    End Function

    ''' <summary>
    ''' Writes bit 10 of register 8 through the same read-modify-write path.
    ''' </summary>
    Public Function set_Ndutyext(on_offb As Boolean) As Boolean
        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(8, readback, "set_Ndutyext Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 10, 1, on_offb)

        If (noerrors) Then
            noerrors = WriteRegister(8, writeback, "set_Ndutyext Write ")
        End If
        set_Ndutyext = noerrors
    End Function

    ''' <summary>
    ''' Writes the same value to bits 10 and 11 of register 6 in one write; get_dsm_on reads back
    ''' only bit 10.
    ''' </summary>
    Public Function set_dsm_on(on_offb As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(6, readback, "set_dsm_on Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 10, 1, on_offb)
        writeback = readmodwr_bitstr(writeback, 11, 1, on_offb)

        If (noerrors) Then
            noerrors = WriteRegister(6, writeback, "set_dsm_on Write ")
        End If
        set_dsm_on = noerrors
    End Function

    ''' <summary>
    ''' Reports bit 10 of register 6 as a Boolean.
    ''' </summary>
    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(6, readback, "get_dsm_on Read ")
        End If

        Dim bitmask As Long = 1
        bitmask = shl(bitmask, 10)
        Dim retbits As Long = shr(readback And bitmask, 10)

        setting = (retbits <> 0)

        get_dsm_on = noerrors

    End Function

    ''' <summary>
    ''' Writes bit 12 of register 6.
    ''' </summary>
    Public Function set_dsm_byp(byp As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(6, readback, "set_dsm_byp Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 12, 1, byp)

        If (noerrors) Then
            noerrors = WriteRegister(6, writeback, "set_dsm_byp Write ")
        End If
        set_dsm_byp = noerrors
    End Function

    ''' <summary>
    ''' Reports bit 12 of register 6, the bit that set_dsm_byp writes.
    ''' </summary>
    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(6, readback, "get_dsm_byp Read ")
        End If

        Dim bitmask As Long = 1
        bitmask = shl(bitmask, 12)
        Dim retbits As Long = shr(readback And bitmask, 12)

        setting = (retbits <> 0)

        get_dsm_byp = noerrors
    End Function

    ''' <summary>
    ''' Writes a type of 1, 2 or 3 into the 2-bit field at bits 8-9 of register 6. The value 0 is
    ''' refused here even though the field can hold it.
    ''' </summary>
    Public Function set_dsm_type(dsmtype As Integer) As Boolean

        Dim noerrors As Boolean = True

        If (dsmtype > 3 Or dsmtype < 1) Then
            MsgBox("set_dsm_order : Requested type of " & dsmtype & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If


        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(6, readback, "set_dsm_type Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, 8, 2, dsmtype)

        If (noerrors) Then
            noerrors = WriteRegister(6, writeback, "set_dsm_type Write ")
        End If
        set_dsm_type = noerrors

    End Function

    ''' <summary>
    ''' Returns the raw 2-bit field at bits 8-9 of register 6, so it can report 0 if the chip holds
    ''' a value that set_dsm_type would not write.
    ''' </summary>
    Public Function get_dsm_type(ByRef setting As Integer) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(6, readback, "get_dsm_type Read ")
        End If

        Dim bitmask As Long = 3
        bitmask = shl(bitmask, 8)
        Dim retbits As Long = shr(readback And bitmask, 8)

        setting = retbits

        get_dsm_type = noerrors

    End Function

    ''' <summary>
    ''' Writes Rint as the whole of register 2. Only the upper bound of 16383 (14 bits) is checked.
    ''' </summary>
    Public Function set_RdivAndUseOrNot(Rint As Long) As Boolean

        Dim noerrors As Boolean = True

        If (Rint > 16383) Then
            MsgBox("set_RdivAndUseOrNot : Requested R divider setting of " & Rint & " is outside the available settings for this synthesiser.")
            noerrors = False
        End If

        If (noerrors) Then
            noerrors = WriteRegister(2, Rint, "set_RdivAndUseOrNot Write ")
        End If
        set_RdivAndUseOrNot = noerrors

    End Function

    ''' <summary>
    ''' Returns the low 14 bits of register 2, matching the range that set_RdivAndUseOrNot accepts.
    ''' </summary>
    Public Function get_Rint(ByRef setting As Long) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(2, readback, "get_Rint Read ")
        End If
        'shift down
        Dim bitmask As Long = 16383
        bitmask = shl(bitmask, 0)
        Dim retbits = shr(readback And bitmask, 0)
        setting = retbits

        get_Rint = noerrors

    End Function

    ''' <summary>
    ''' Reports bit 0 of register 15 as the lock flag.
    ''' </summary>
    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(15, readback, "get_lockstatus Read ")
        End If
        'shift down
        Dim bitmask As Long = 1
        bitmask = shl(bitmask, 0)
        Dim retbits = shr(readback And bitmask, 0)
        locked = (retbits <> 0)

        get_lockstatus = noerrors

    End Function

    'Chip dividers Summary
    Public Function get_chipsummary(Optional xtal_estimate As Double = 0.0) As String
        ' Builds a multi-line report from the getters. Their Boolean results are ignored, so after
        ' a failed read the report shows whatever value the getter produced anyway.
        Dim idcode As Long
        Dim dsmon As Boolean
        Dim dsmbyp As Boolean
        Dim N As Double
        Dim Nint As Long
        Dim Nfrac As Double
        Dim Rint As Long
        Dim lockstatus As Boolean
        Dim statstring As String

        get_chipID(idcode)
        get_dsm_on(dsmon)
        get_dsm_byp(dsmbyp)
        get_Nint(Nint)
        get_Nfrac(Nfrac)
        get_Rint(Rint)

        statstring = ""
        statstring += "Chip ID: " & Hex$(idcode) & vbCrLf

        ' Three of the four DSM combinations print a mode line. With both the DSM-on bit and the
        ' bypass bit clear, no mode line appears and N stays 0, so any synth frequency below is
        ' reported as 0.
        If (dsmon And Not dsmbyp) Then
            N = Nint + Nfrac
            statstring += "Mode: Fractional (N=" & N & ")" & vbCrLf
        End If
        If (dsmon And dsmbyp) Then
            N = Nint
            statstring += "Mode: Integer (N=" & N & ")" & " - Fractional on in background w/ Nfrac=" & Nfrac & vbCrLf
        End If
        If (Not dsmon And dsmbyp) Then
            N = Nint
            statstring += "Mode: Integer (N=" & N & ")" & vbCrLf
        End If

        If (xtal_estimate = 0.0) Then
            statstring += "Synth Freq:  Unavailable (Xtal unspecified)" & vbCrLf
            statstring += "Ref   Freq:  Unavailable (Xtal unspecified)" & vbCrLf
        Else
            ' Synth frequency is N * xtal / R, expressed in MHz. For example, a 10000000 Hz
            ' crystal with R = 1 and N = 100.5 gives 1005.000MHz and a PFD frequency of 10.000MHz.
            ' The division is floating-point, so R = 0 yields an infinite value rather than an
            ' exception.
            Dim synthfreq As Double = N * xtal_estimate / Rint / 1000000
            Dim pfdfreq As Double = xtal_estimate / Rint / 1000000

            statstring += "Synth Freq:  " & Format(synthfreq, "0.000") & "MHz " & vbCrLf
            statstring += "PFD   Freq:  " & Format(pfdfreq, "0.000") & "MHz " & vbCrLf
        End If

        ' Lock status is read last and reported as a warning line when bit 0 of register 15 is
        ' clear.
        get_lockstatus(lockstatus)
        If (lockstatus) Then
            statstring += "Lock: Detected" & vbCrLf
        Else
            statstring += "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If

        get_chipsummary = statstring

    End Function

    ''' <summary>
    ''' Returns originalbits with the popwidth-bit field starting at bit popoffset replaced by the
    ''' low popwidth bits of popbits; all other bits are kept. Example: original 255, offset 2,
    ''' width 3, popbits 5. The field mask 7 moved to bit 2 is 28, and And Not 28 clears it, giving
    ''' 227. Then 5 moved to bit 2 is 20, and 227 Or 20 is 247.
    ''' </summary>
    Private Function readmodwr_bitstr(originalbits As Long, popoffset As Integer, popwidth As Integer, popbits As Long) As Long

        Dim bitstoload As Long
        bitstoload = 2 ^ popwidth - 1
        bitstoload = shl(bitstoload, popoffset)
        bitstoload = Not bitstoload
        Dim trimmedorigbits As Long = originalbits And bitstoload
        bitstoload = 2 ^ popwidth - 1
        ' Masking popbits to the field width stops large or negative values from spilling into
        ' neighbouring bits; -1 (True) becomes all ones in the field.
        Dim popbitstotrim As Long = popbits And bitstoload

        Dim outputbits As Long = trimmedorigbits Or (shl(popbitstotrim, popoffset))
        readmodwr_bitstr = outputbits


    End Function

    ''' <summary>
    ''' Reads register REGADDR and returns True when any bit of the BITWIDTH-wide field at BITOFFSET
    ''' is set. Callers here use width 1, which makes it a single-bit test. bitval is set from
    ''' readback regardless of the read's result.
    ''' </summary>
    Private Function getbit(REGADDR As Long, BITWIDTH As Long, BITOFFSET As Long, ByRef bitval As Boolean)

        Dim noerrors As Boolean = True

        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(REGADDR, readback, "readbit Read ")
        End If


        Dim bitlims As Long
        bitlims = 2 ^ BITWIDTH - 1
        bitlims = shl(bitlims, BITOFFSET)

        bitval = (shr(CLng(readback) And bitlims, BITOFFSET) <> 0)
        getbit = noerrors

    End Function

    ''' <summary>
    ''' Boolean counterpart of setlng, without a range check: True arrives as -1 and is masked to
    ''' all ones in the field, and False to zero.
    ''' </summary>
    Private Function setbit(REGADDR As Long, BITWIDTH As Long, BITBASE As Long, bitval As Boolean)

        Dim noerrors As Boolean = True

        'bitmode
        Dim readback As Long
        If (noerrors) Then
            noerrors = ReadRegister(REGADDR, readback, "setbit Read ")
        End If

        Dim writeback As Long
        writeback = readmodwr_bitstr(readback, BITBASE, BITWIDTH, bitval)

        If (noerrors) Then
            noerrors = WriteRegister(REGADDR, writeback, "setbit Write ")
        End If
        setbit = noerrors

    End Function

    ''' <summary>
    ''' Uses bit 0 of register 5, through setbit and getbit.
    ''' </summary>
    Public Function set_pfd_invert(invert As Boolean) As Boolean
        set_pfd_invert = setbit(5, 1, 0, invert)
    End Function

    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean
        get_pfd_invert = getbit(5, 1, 0, invert)
    End Function

    ''' <summary>
    ''' Sets the 4-bit field at bits 0-3 of register 8 through setlng. Values up to 15 are accepted
    ''' and -1 selects 15.
    ''' </summary>
    Public Function set_uptrim(setting As Integer) As Boolean

        set_uptrim = setlng(8, 4, 0, 15, setting)

        'Result of the register write
        Return set_uptrim
    End Function

    ''' <summary>
    ''' Same as set_uptrim, for bits 4-7 of register 8.
    ''' </summary>
    Public Function set_dntrim(setting As Integer) As Boolean

        set_dntrim = setlng(8, 4, 4, 15, setting)

        'Result of the register write
        Return set_dntrim
    End Function

    ''' <summary>
    ''' Sets bit 0 of register 9 to en_disb and bit 1 to True; set_pfd_upforce differs only in
    ''' writing False to bit 1. These are two separate read-modify-write cycles. Both run even if
    ''' the first fails, and between them bit 0 already holds its new value next to the old bit 1.
    ''' </summary>
    Public Function set_pfd_dnforce(en_disb As Boolean) As Boolean

        Dim writeback1 As Boolean = setbit(9, 1, 0, en_disb)
        Dim writeback2 As Boolean = setbit(9, 1, 1, True)

        ' Both writes have already happened by this point; the result is True only if both
        ' succeeded.
        set_pfd_dnforce = writeback1 And writeback2

        'Result of both register writes
        Return set_pfd_dnforce
    End Function

    ''' <summary>
    ''' Same as set_pfd_dnforce, except that bit 1 is written False.
    ''' </summary>
    Public Function set_pfd_upforce(en_disb As Boolean) As Boolean

        Dim writeback1 As Boolean = setbit(9, 1, 0, en_disb)
        Dim writeback2 As Boolean = setbit(9, 1, 1, False)

        set_pfd_upforce = writeback1 And writeback2

        'Result of both register writes
        Return set_pfd_upforce
    End Function

    ''' <summary>
    ''' Sets or clears bit 10 (value 1024) of register 7 directly with Or or And Not instead of
    ''' readmodwr_bitstr. The access is bracketed by BEGIN and END text passed to
    ''' ReadWriteRegister_Comment, and the END text carries the success flag. The write is skipped
    ''' if the read fails.
    ''' </summary>
    Public Function set_lockdet_en(Optional setting As Boolean = True) As Boolean

        ReadWriteRegister_Comment("REGSET_700 set_lockdet_en " & setting & " -- BEGIN --")

        Dim noerrors As Boolean
        Dim tmpval As Long

        noerrors = ReadRegister(7, tmpval)
        If (setting) Then
            tmpval = tmpval Or 1024
        Else
            ' And Not 1024 clears only bit 10; the other bits that were read back are written
            ' unchanged.
            tmpval = tmpval And Not 1024
        End If
        If (noerrors) Then
            noerrors = WriteRegister(7, tmpval)
        End If

        ReadWriteRegister_Comment("REGSET_700 set_lockdet_en " & setting & " -- END -- okay " & noerrors)

        set_lockdet_en = noerrors
        Exit Function

    End Function

    ''' <summary>
    ''' Tests bit 10 of register 7. Unlike the other getters, this one forces setting to False when
    ''' the read fails.
    ''' </summary>
    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean

        Dim noerrors As Boolean, tmpval As Long

        noerrors = ReadRegister(7, tmpval, "REGSET_700 get_lockdet_en") 'input parameter name to make debugging easier
        tmpval = tmpval And 1024
        setting = (tmpval <> 0) And noerrors

        get_lockdet_en = noerrors

    End Function

    Public Function set_frac_register(frac As Long) As Boolean
        ' Raw 24-bit write to register 4. A value wider than 24 bits is not written, and the
        ' result of the write is returned.
        If (frac > 16777215) Then
            MsgBox("wrong frac register value")
            Return False
        End If
        Return WriteRegister(4, frac, "REGSET_700 set_frac_register")
    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean
        ' Raw, unmasked read of register 4. This returns the result of the read.
        Return ReadRegister(4, frac, "REGSET_700 get_frac_register")
    End Function

    Public Function set_intg_register(intg As Long) As Boolean
        ' Raw write to register 3; this returns the result of the write.
        Return WriteRegister(3, intg, "REGSET_700 set_intg_register")
    End Function

    ''' <summary>
    ''' Raw, unmasked read of register 3, unlike get_Nint, which keeps only the low 24 bits.
    ''' </summary>
    Public Function get_intg_register(ByRef intg As Long) As Boolean
        Return ReadRegister(3, intg, "REGSET_700 get_intg_register")
    End Function

    ''' <summary>
    ''' Reports the frac register address 4, the same address that set_Nfrac, get_Nfrac and the raw
    ''' frac functions use; this function cannot fail.
    ''' </summary>
    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        addr = 4
        Return True
    End Function

End Module
