' Reads and writes the bit fields of a PLL synthesiser's numbered registers through ReadRegister
' and WriteRegister, and each public call returns True only when its register accesses and range
' checks succeed. Most setters read the whole register, splice the new field in with
' readmodwr_bitstr (directly or through setbit and setlng), and write it back, so the fields
' around it are kept. A few calls write a register whole and clear everything else in it. When
' automatic leakage is on, the module-level leak_auto state makes set_Nfrac, set_frac_register,
' set_dsm_on and set_leak_auto call set_leak again, which recomputes the leakage from the current
' divider, modulator and charge-pump settings. get_chipsummary only reads, and turns the readings
' into a text report.
Imports System.Math

Module Mod_REGSET_E9301

    Public USBSERNO As String
    ''' <summary>
    ''' Used as a prefix on the log labels passed to the register calls and on the set_lockdet_en
    ''' trace lines.
    ''' </summary>
    Const MODULE_NAME = "REGSET_C1201"

    ''' <summary>
    ''' When True, set_leak ignores its argument and derives the leakage from leak_auto_cycles; the
    ''' sign of leak_auto_cycles picks the direction.
    ''' </summary>
    Dim leak_auto As Boolean
    Dim leak_auto_cycles As Double
    ''' <summary>
    ''' Always returns True. Turning the mode on recomputes the register 9 leakage at once; turning
    ''' it off leaves whatever leakage is already programmed.
    ''' </summary>
    Function set_leak_auto(on_offb As Boolean, VCOcycles As Double)
        leak_auto = on_offb
        leak_auto_cycles = VCOcycles
        If on_offb = True Then set_leak(0)
        Return True
    End Function
    Function get_leak_auto(ByRef on_offb As Boolean, ByRef VCOcycles As Double)
        on_offb = leak_auto
        VCOcycles = leak_auto_cycles

        Return True
    End Function

    'Leakage setting of 1 is the smallest allowed amount in this PLL
    Public Function set_leak(ByVal leakage As Integer) As Boolean
        Dim okay As Boolean
        Dim cur_dnI As Integer
        Dim cur_Nint As Long
        Dim cur_Nfrac As Double
        Dim cur_dsm_on As Boolean

        ' In automatic mode the caller's leakage is replaced: it is forced to 0 while the
        ' modulator is off, and otherwise it is scaled from the target cycle count.
        If leak_auto = True Then
            Dim leak_cycles As Double
            leak_cycles = leak_auto_cycles
            get_Nfrac(cur_Nfrac)
            get_Nint(cur_Nint)
            get_dsm_on(cur_dsm_on)
            If cur_dsm_on = False Then
                leakage = 0
            Else


                ' A positive cycle target scales by the down current and a zero or negative one by
                ' the up current. A target of 0 therefore always gives leakage 0.
                If leak_cycles > 0 Then
                    get_dnI(cur_dnI)
                Else
                    get_upI(cur_dnI)
                End If



                ' leakage = cycles * current * 4 / (Nint + Nfrac), rounded half to even. Example:
                ' 2 cycles, dnI 64, N 100.5 gives 512 / 100.5 = 5.09, so the leakage is 5.
                leakage = Round(leak_cycles * cur_dnI * 4 / (cur_Nint + cur_Nfrac), 0)

                ' The magnitude field holds at most 127. Example: 40 cycles, dnI 100, N 100 would
                ' give 160, so leak_cycles is cut to 100 * 127 / 400 = 31.75 and the leakage
                ' becomes 127 with the original sign.
                If Abs(leakage) > 127 Then
                    leak_cycles = Sign(leak_cycles) * (cur_Nint + cur_Nfrac) * 127 / (4 * cur_dnI) 'This is the maximum number of accumulated cycles based on the current Nfrac and dnI

                    MsgBox("Cannot achieve a high enough leakage offset with this current setting. Setting leakage to max of 127, or " & leak_cycles & " cycles.")
                    If leak_cycles > 0 Then
                        leakage = 127
                    Else
                        leakage = -127
                    End If
                End If
            End If
        End If

        okay = True
        Dim mag_leak As Integer
        Dim dir_leak As Integer
        Dim temp_long As Long
        mag_leak = Math.Abs(leakage)

        ' A magnitude of 128 or more (only reachable through an explicit argument) stops the
        ' write. The register image is still built, but it is never sent.
        If mag_leak >= 128 Then
            MsgBox("set_leak: Requested leakage of " & leakage & " is outside the available settings for this synthesiser.")
            okay = False
        End If

        If okay Then
            okay = ReadRegister(9, temp_long, "set_leak Read ") 'read reg addr 9
        End If

        ' Register 9 bits 14 to 20 hold the leakage magnitude.
        temp_long = readmodwr_bitstr(temp_long, 14, 7, mag_leak)
        ' Bits 21 and 22 hold the direction: 0 for none, 1 for positive, 2 for negative.
        If leakage = 0 Then
            temp_long = readmodwr_bitstr(temp_long, 21, 2, 0)
        ElseIf leakage > 0 Then
            temp_long = readmodwr_bitstr(temp_long, 21, 2, 1)
        Else
            temp_long = readmodwr_bitstr(temp_long, 21, 2, 2)
        End If


        If okay Then
            okay = WriteRegister(9, temp_long, "set_leak Write ")
        End If
        set_leak = okay
    End Function

    ''' <summary>
    ''' Sets the up current in register 9 bits 7 to 13. The value is range-checked before the read,
    ''' and the write happens only if both the check and the read succeeded.
    ''' </summary>
    Public Function set_upI(ByVal setting As Integer) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long

        okay = True

        If setting > 127 Then
            MsgBox("set_upI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            okay = False
        End If

        ' -1 selects the maximum current of 127. The check above only rejects values that are too
        ' large.
        If setting = -1 Then setting = 127

        If okay Then
            okay = ReadRegister(9, temp_long, "set_upI Read ") 'read reg addr 9
        End If

        temp_long = readmodwr_bitstr(temp_long, 7, 7, setting)
        If okay Then
            okay = WriteRegister(9, temp_long, "set_upI Write ")
        End If
        set_upI = okay
    End Function
    Public Function get_upI(ByRef setting As Integer) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long
        Dim mask As Long


        okay = True

        If okay Then
            okay = ReadRegister(9, temp_long, "get_upI Read ") 'read reg addr 9
        End If

        ' The mask 127 shifted by 7 isolates bits 7 to 13, the same field that set_upI writes and
        ' that set_leak reads for negative cycle targets.
        mask = Shl(127, 7)
        setting = Shr(temp_long And mask, 7)

        get_upI = okay
    End Function

    ''' <summary>
    ''' Sets the down current in register 9 bits 0 to 6; -1 means 127, as in set_upI.
    ''' </summary>
    Public Function set_dnI(ByVal setting As Integer) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long

        okay = True

        If setting > 127 Then
            MsgBox("set_dnI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            okay = False
        End If

        If setting = -1 Then setting = 127

        If okay Then
            okay = ReadRegister(9, temp_long, "set_dnI Read ") 'read reg addr 9
        End If

        temp_long = readmodwr_bitstr(temp_long, 0, 7, setting)

        If okay Then
            okay = WriteRegister(9, temp_long, "set_dnI Write ")
        End If
        set_dnI = okay
    End Function
    ''' <summary>
    ''' Returns register 9 bits 0 to 6, the down current that set_leak uses for positive cycle
    ''' targets.
    ''' </summary>
    Public Function get_dnI(ByRef setting As Integer) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long
        Dim mask As Long

        okay = True

        If okay Then
            okay = ReadRegister(9, temp_long, "get_upI Read ") 'read reg addr 9
        End If

        mask = Shl(127, 0)
        setting = Shr(temp_long And mask, 0)

        get_dnI = okay
    End Function

    ''' <summary>
    ''' PFD delay lives in register 11 bits 0 to 2, so 0 to 7 are accepted.
    ''' </summary>
    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long

        okay = True

        If setting > 7 Then
            MsgBox("set_pfd_dly : Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            okay = False
        End If

        If okay Then
            okay = ReadRegister(11, temp_long, "set_pfd_dly Read ") 'read reg addr 11
        End If

        temp_long = readmodwr_bitstr(temp_long, 0, 3, setting)

        If okay Then
            okay = WriteRegister(11, temp_long, "set_pfd_dly Write ")
        End If
        set_pfd_dly = okay
    End Function

    ''' <summary>
    ''' Register 11 bit 5. CInt(True) is -1, and readmodwr_bitstr masks it to 1 bit, which gives 1.
    ''' </summary>
    Public Function set_pfd_upen(ByVal en_disb As Boolean) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long

        okay = True

        If okay Then
            okay = ReadRegister(11, temp_long, "set_pfd_upen Read ") 'read reg addr 11
        End If

        temp_long = readmodwr_bitstr(temp_long, 5, 1, CInt(en_disb))

        If okay Then
            okay = WriteRegister(11, temp_long, "set_pfd_upen Write ")
        End If
        set_pfd_upen = okay
    End Function

    ''' <summary>
    ''' Register 11 bit 6, written the same way as set_pfd_upen.
    ''' </summary>
    Public Function set_pfd_dnen(ByVal en_disb As Boolean) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long

        okay = True

        If okay Then
            okay = ReadRegister(11, temp_long, "set_pfd_dnen Read ") 'read reg addr 11
        End If

        temp_long = readmodwr_bitstr(temp_long, 6, 1, CInt(en_disb))

        If okay Then
            okay = WriteRegister(11, temp_long, "set_pfd_dnen Write ")
        End If
        set_pfd_dnen = okay
    End Function


    ''' <summary>
    ''' Writes the integer divider as the whole of register 3, with no read first. Unlike set_Nfrac
    ''' it does not trigger an automatic leakage update, even though set_leak divides by Nint +
    ''' Nfrac.
    ''' </summary>
    Public Function set_Nint(ByVal Nint As Long) As Boolean
        Dim okay As Boolean

        okay = True

        If Nint > 16777215 Or Nint < 16 Then
            MsgBox("set_Nint : Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            okay = False
        End If


        If okay Then
            okay = WriteRegister(3, Nint, "set_Nint Write ")
        End If
        set_Nint = okay
    End Function
    ''' <summary>
    ''' Returns the low 24 bits of register 3, which is the range set_Nint accepts.
    ''' </summary>
    Public Function get_Nint(ByRef setting As Long) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long
        Dim mask As Long

        okay = True

        If okay Then
            okay = ReadRegister(3, temp_long, "get_Nint Read ") 'read reg addr 3
        End If

        mask = Shl(16777215, 0)
        setting = Shr(temp_long And mask, 0)

        get_Nint = okay
    End Function

    ''' <summary>
    ''' Returns the low 24 bits of register 0, which get_chipsummary prints in hex.
    ''' </summary>
    Public Function get_chipID(ByRef setting As Long) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long
        Dim mask As Long

        okay = True

        If okay Then
            okay = ReadRegister(0, temp_long, "get_Nint Read ") 'read reg addr 0
        End If

        mask = Shl(16777215, 0)
        setting = Shr(temp_long And mask, 0)

        get_chipID = okay
    End Function

    ''' <summary>
    ''' Converts a fraction in [0, 1) to a 24-bit fixed-point value and writes it as the whole of
    ''' register 4.
    ''' </summary>
    Public Function set_Nfrac(ByVal frac As Double) As Boolean
        Dim okay As Boolean
        Dim fixpt_frac As Long
        okay = True

        If frac >= 1 Or frac < 0 Then
            MsgBox("set_Nfrac : Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            okay = False
        End If

        ' Assigning a Double to a Long rounds it. 0.25 becomes 4194304, but 0.99999999 rounds up
        ' to 16777216 and is caught by the second check.
        fixpt_frac = 16777216 * frac
        If fixpt_frac >= 16777216 Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            okay = False
        End If

        If okay Then
            okay = WriteRegister(4, fixpt_frac, "set_Nfrac Write ")
        End If

        ' The leakage is recomputed after the divider changes because it depends on Nint + Nfrac.
        If leak_auto = True Then set_leak(0)

        set_Nfrac = okay
    End Function

    ''' <summary>
    ''' Reverses set_Nfrac: the low 24 bits of register 4 are divided by 2^24, so 4194304 reads back
    ''' as 0.25.
    ''' </summary>
    Public Function get_Nfrac(ByRef frac As Double) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long
        Dim fixpt_frac As Long
        Dim mask As Long


        okay = True

        If okay Then
            okay = ReadRegister(4, temp_long, "get_Nfrac Read ") 'read reg addr 4
        End If

        mask = Shl(16777215, 0)
        fixpt_frac = Shr(temp_long And mask, 0)
        frac = fixpt_frac / 16777216

        get_Nfrac = okay
    End Function

    ''' <summary>
    ''' Register 6 bit 13.
    ''' </summary>
    Public Function set_Ndutyext(ByVal on_offb As Boolean) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long

        okay = True

        If okay Then
            okay = ReadRegister(6, temp_long, "set_Ndutyext Read ") 'read reg addr 6
        End If

        temp_long = readmodwr_bitstr(temp_long, 13, 1, CInt(on_offb))
        If okay Then
            okay = WriteRegister(6, temp_long, "set_Ndutyext Write ")
        End If
        set_Ndutyext = okay
    End Function

    ''' <summary>
    ''' Modulator enable is register 6 bit 11.
    ''' </summary>
    Public Function set_dsm_on(ByVal on_offb As Boolean) As Boolean
        set_dsm_on = setbit(6, 1, 11, on_offb)
        ' The modulator bit is written first, so set_leak reads the new state and writes zero
        ' leakage when it is off.
        If leak_auto = True Then set_leak(0)
    End Function

    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean
        get_dsm_on = getbit(6, 1, 11, setting)
    End Function

    ''' <summary>
    ''' Modulator bypass is register 6 bit 7. get_chipsummary combines it with the enable bit to
    ''' decide the mode.
    ''' </summary>
    Public Function set_dsm_byp(ByVal byp As Boolean) As Boolean
        set_dsm_byp = setbit(6, 1, 7, byp)
    End Function
    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean
        get_dsm_byp = getbit(6, 1, 7, setting)
    End Function

    ''' <summary>
    ''' Modulator type is the 2-bit field at register 6 bits 2 to 3, so values 0 to 3 are accepted
    ''' and -1 selects 3.
    ''' </summary>
    Public Function set_dsm_type(ByVal dsmtype As Integer) As Boolean
        set_dsm_type = setlng(6, 2, 2, 3, dsmtype)
    End Function

    Public Function get_dsm_type(ByRef setting As Integer) As Boolean
        Dim temp_long As Long
        get_dsm_type = getlng(6, 2, 2, temp_long)
        setting = temp_long
    End Function

    ''' <summary>
    ''' Writes a 24-bit field at register 2 bit 0 and accepts values up to 16383.
    ''' </summary>
    Public Function set_RdivAndUseOrNot(ByVal Rint As Long) As Boolean
        set_RdivAndUseOrNot = setlng(2, 24, 0, 16383, Rint)
    End Function
    ''' <summary>
    ''' Register 20 bits 7 to 10, maximum 15.
    ''' </summary>
    Public Function set_RefPresclaer(ByVal Ref_Prescaler As Long) As Boolean
        set_RefPresclaer = setlng(20, 4, 7, 15, Ref_Prescaler)
    End Function

    ''' <summary>
    ''' Reads the low 19 bits of register 2.
    ''' </summary>
    Public Function get_Rint(ByRef setting As Long) As Boolean
        get_Rint = getlng(2, 19, 0, setting)
    End Function

    Public Function get_Ref_Prescaler(ByRef setting As Long) As Boolean
        get_Ref_Prescaler = getlng(20, 4, 7, setting)
    End Function

    ''' <summary>
    ''' Register 18 bit 1 is reported as the lock flag.
    ''' </summary>
    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean
        get_lockstatus = getbit(18, 1, 1, locked)
    End Function

    ''' <summary>
    ''' Builds a multi-line report from fresh register reads. xtal_estimate is in Hz, and 0 means it
    ''' is unknown.
    ''' </summary>
    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0) As String
        Dim locked As Boolean
        Dim dsm_on, dsm_byp As Boolean
        Dim Nfrac As Double
        Dim Nint As Long
        Dim calcNmain As Double
        Dim Rint As Long
        Dim chipID As Long

        get_chipID(chipID)
        get_dsm_on(dsm_on)
        get_dsm_byp(dsm_byp)
        get_Nint(Nint)
        get_Nfrac(Nfrac)
        get_Rint(Rint)

        get_chipsummary = ""
        get_chipsummary = get_chipsummary & "Chip ID: " & Hex(chipID) & vbCrLf

        ' The mode is chosen from the enable and bypass bits. The case where both are off matches
        ' no branch, so no Mode line is written and calcNmain stays 0.
        If dsm_on = True And dsm_byp = False Then
            calcNmain = Nint + Nfrac
            get_chipsummary = get_chipsummary & "Mode: Fractional (N=" & calcNmain & ")" & vbCrLf
        End If

        If dsm_on = True And dsm_byp = True Then
            calcNmain = Nint
            get_chipsummary = get_chipsummary & "Mode: Integer (N=" & calcNmain & ") - Fractional on in background w/ Nfrac=" & Nfrac & vbCrLf
        End If


        If dsm_on = False And dsm_byp = True Then
            calcNmain = Nint
            get_chipsummary = get_chipsummary & "Mode: Integer (N=" & calcNmain & ")" & vbCrLf
        End If

        If xtal_estimate = 0 Then
            get_chipsummary = get_chipsummary & "Synth Freq:  " & "Unavailable (Xtal unspecified)" & vbCrLf
            get_chipsummary = get_chipsummary & "Ref   Freq:  " & "Unavailable (Xtal unspecified)" & vbCrLf
        Else
            ' Frequency = N * xtal / Rint, shown in MHz. Example: N 100.5, xtal 10 MHz and Rint 1
            ' give 1005.000MHz, and the PFD line gives 10.000MHz.
            get_chipsummary = get_chipsummary & "Synth Freq:  " & Format(calcNmain * xtal_estimate / Rint / 1000000, "0.000") & "MHz " & vbCrLf
            get_chipsummary = get_chipsummary & "PFD   Freq:  " & Format(xtal_estimate / Rint / 1000000, "0.000") & "MHz " & vbCrLf
        End If

        Call get_lockstatus(locked)
        If locked = True Then
            get_chipsummary = get_chipsummary & "Lock: " & "Detected" & vbCrLf
        Else
            get_chipsummary = get_chipsummary & "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If

    End Function


    ''' <summary>
    ''' Replaces popwidth bits starting at bit popoffset and leaves every other bit as it was.
    ''' Example: original &amp;HFF, offset 4, width 2, value 1 first clears bits 4 and 5 (giving
    ''' &amp;HCF), then ORs in &amp;H10, which gives &amp;HDF.
    ''' </summary>
    Private Function readmodwr_bitstr(ByVal originalbits As Long, ByVal popoffset As Integer, ByVal popwidth As Integer, ByVal popbits As Long) As Long
        Dim mask As Long

        mask = 2 ^ (popwidth) - 1
        mask = Shl(mask, popoffset)
        mask = Not mask
        readmodwr_bitstr = originalbits And mask ' clear set field
        mask = 2 ^ (popwidth) - 1
        ' Masking to the field width keeps out-of-range values from reaching nearby fields. A
        ' Boolean True (-1) in a 1-bit field becomes 1.
        popbits = popbits And mask 'clear all but operational part
        readmodwr_bitstr = readmodwr_bitstr Or Shl(popbits, popoffset) ' "insert" the operational bits
    End Function

    ''' <summary>
    ''' Shows a message and returns the default False, so callers see a failure.
    ''' </summary>
    Public Function set_uptrim(ByVal setting As Integer) As Boolean
        MsgBox("set_uptrim Not available in this model of chip.")
    End Function

    Public Function set_dntrim(ByVal setting As Integer) As Boolean
        MsgBox("set_dntrim Not available in this model of chip.")
    End Function

    ''' <summary>
    ''' Register 11 bit 10.
    ''' </summary>
    Public Function set_pfd_dnforce(ByVal en_disb As Boolean) As Boolean
        set_pfd_dnforce = setbit(11, 1, 10, en_disb)
    End Function

    ''' <summary>
    ''' Register 11 bit 9.
    ''' </summary>
    Public Function set_pfd_upforce(ByVal en_disb As Boolean) As Boolean
        set_pfd_upforce = setbit(11, 1, 9, en_disb)
    End Function

    ''' <summary>
    ''' Register 11 bit 4.
    ''' </summary>
    Public Function set_pfd_invert(ByVal invert As Boolean) As Boolean
        set_pfd_invert = setbit(11, 1, 4, invert)
    End Function

    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean
        get_pfd_invert = getbit(11, 1, 4, invert)
    End Function


    ''' <summary>
    ''' Public generic field read. Any nonzero field value converts to True in bitval, so it is only
    ''' meaningful for width-1 fields.
    ''' </summary>
    Public Function getbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef bitval As Boolean)
        Dim okay As Boolean
        Dim temp_long As Long
        Dim mask As Long
        okay = True

        If okay Then
            okay = ReadRegister(REGADDR, temp_long, "readbit Read ")
        End If

        mask = 2 ^ (BITWIDTH) - 1
        mask = Shl(mask, BITOFFSET)
        bitval = Shr(temp_long And mask, BITOFFSET)
        getbit = okay
    End Function

    ''' <summary>
    ''' Generic read-modify-write of a single-bit field. False becomes 0 and True becomes 1 after
    ''' masking.
    ''' </summary>
    Private Function setbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal bitval As Boolean)
        Dim okay As Boolean
        Dim temp_long As Long
        okay = True
        If okay Then
            okay = ReadRegister(REGADDR, temp_long, "setbit Read ") 'read reg
        End If

        temp_long = readmodwr_bitstr(temp_long, BITBASE, BITWIDTH, CInt(bitval))
        If okay Then
            okay = WriteRegister(REGADDR, temp_long, "setbit Write ")
        End If
        setbit = okay
    End Function

    ''' <summary>
    ''' Generic field read: the value is masked to BITWIDTH bits at BITOFFSET and shifted down to
    ''' bit 0.
    ''' </summary>
    Private Function getlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef longval As Long)
        Dim okay As Boolean
        Dim temp_long As Long
        Dim mask As Long
        okay = True

        If okay Then
            okay = ReadRegister(REGADDR, temp_long, "readlng Read ")
        End If

        mask = 2 ^ (BITWIDTH) - 1
        mask = Shl(mask, BITOFFSET)
        longval = Shr(temp_long And mask, BITOFFSET)

        getlng = okay
    End Function

    ''' <summary>
    ''' Generic range-checked field write. -1 is replaced by MAXVAL after the check, and the value
    ''' is masked to BITWIDTH, so a MAXVAL wider than the field still cannot spill into other bits.
    ''' </summary>
    Private Function setlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal MAXVAL As Long, ByVal setting As Long)
        Dim okay As Boolean

        okay = True

        If setting > MAXVAL Then
            MsgBox("set_dntrim : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            okay = False
        End If

        If setting = -1 Then setting = MAXVAL

        Dim temp_long As Long
        If okay Then
            okay = ReadRegister(REGADDR, temp_long, "setlng Read ")
        End If
        Dim temp_long2 As Long
        temp_long2 = readmodwr_bitstr(temp_long, BITBASE, BITWIDTH, setting)
        If okay Then
            okay = WriteRegister(REGADDR, temp_long2, "setlng Write ")
        End If
        setlng = okay
    End Function

    ''' <summary>
    ''' Sets or clears register 7 bit 3 (value 8) and brackets the access with BEGIN and END trace
    ''' lines. The write is skipped if the read failed.
    ''' </summary>
    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean
        ReadWriteRegister_Comment(MODULE_NAME + " set_lockdet_en " & setting & " -- BEGIN --")
        Dim okay As Boolean
        Dim temp_long As Long
        okay = ReadRegister(7, temp_long, "")
        If setting Then
            temp_long = temp_long Or 8
        Else
            temp_long = temp_long And Not 8
        End If
        If okay Then okay = WriteRegister(7, temp_long, "")
        ReadWriteRegister_Comment(MODULE_NAME + " set_lockdet_en " & setting & " -- END -- okay " & okay)

        set_lockdet_en = okay
    End Function


    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean
        Dim okay As Boolean
        Dim temp_long As Long
        okay = ReadRegister(7, temp_long, MODULE_NAME + " get_lockdet_en")
        temp_long = temp_long And &H8
        ' If the read failed, the reported setting is False no matter what the register holds.
        setting = (temp_long <> 0) And okay
        get_lockdet_en = okay
    End Function

    ''' <summary>
    ''' Writes a raw 24-bit fraction word to register 4, bypassing set_Nfrac's conversion from a
    ''' Double.
    ''' </summary>
    Public Function set_frac_register(ByVal frac As Long) As Boolean
        If frac > &HFFFFFF Then
            MsgBox("wrong frac register value")
            Return False
        End If
        ' Before the fraction changes, cap 0 in closed loop is sent to the VCO at the address
        ' currently held in register 5 bits 0 to 2.
        vco_setcap(0, 0, 99)
        set_frac_register = WriteRegister(4, frac, MODULE_NAME + " set_frac_register")
        If leak_auto = True Then
            set_leak(0)
        End If
    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean
        get_frac_register = ReadRegister(4, frac, MODULE_NAME + " get_frac_register")
    End Function

    ''' <summary>
    ''' Raw write of register 3 with no range check, unlike set_Nint.
    ''' </summary>
    Public Function set_intg_register(ByVal intg As Long) As Boolean
        set_intg_register = WriteRegister(3, intg, MODULE_NAME + " set_intg_register")
    End Function

    Public Function get_intg_register(ByRef intg As Long) As Boolean
        get_intg_register = ReadRegister(3, intg, MODULE_NAME + " get_intg_register")
    End Function

    ''' <summary>
    ''' Always returns 4, the register that set_Nfrac and set_frac_register write.
    ''' </summary>
    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        addr = 4 'This is the register over which FM modulation is implemented
        get_frac_regaddr = True
    End Function

    ''' <summary>
    ''' The VCO chip address is taken from register 5 bits 0 to 2, which is also where vco_write and
    ''' vco_setcap place it.
    ''' </summary>
    Private Function get_vco_chipaddr(ByRef chipaddr As Long) As Boolean
        Dim okay As Boolean
        okay = True
        If okay Then
            okay = getlng(5, 3, 0, chipaddr)
        End If

        get_vco_chipaddr = okay
    End Function

    ''' <summary>
    ''' Packs val, reg and chip address into one word for register 5: val above bit 7, reg in bits 3
    ''' to 6, address in bits 0 to 2. The default 99 means reuse the address already in register 5.
    ''' </summary>
    Public Function vco_write(ByVal val As Long, ByVal reg As Long, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim vcosetting As Long
        Dim ochipaddr As Long
        If chipaddr = 99 Then
            get_vco_chipaddr(ochipaddr)
            chipaddr = ochipaddr
        End If

        vcosetting = val
        vcosetting = Shl(vcosetting, 4) + reg
        ' The fields are added, not masked. A reg above 15 or an address above 7 carries into the
        ' field above it. Example: val 5, reg 2, address 1 give (5*16 + 2)*8 + 1 = 657.
        vcosetting = Shl(vcosetting, 3) + chipaddr

        vco_write = WriteRegister(5, vcosetting, MODULE_NAME + " vco_write")
    End Function

    Public Function vco_setcap(ByVal capsetting As Integer, ByVal openloop As Boolean, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim vcosetting As Long
        Dim ochipaddr As Long
        If chipaddr = 99 Then
            get_vco_chipaddr(ochipaddr)
        Else
            ochipaddr = chipaddr
        End If

        ' The open-loop flag goes in the lowest bit of the value and the cap setting above it.
        ' Example: cap 3 in open loop gives 7.
        If openloop = True Then
            vcosetting = capsetting * 2 + 1
        Else
            vcosetting = capsetting * 2 + 0
        End If

        ' The register field is fixed at 0. Example: 7 becomes (7*16)*8 + address = 896 + address.
        vcosetting = Shl(vcosetting, 4) + 0
        vcosetting = Shl(vcosetting, 3) + ochipaddr


        vco_setcap = WriteRegister(5, vcosetting, MODULE_NAME + " vco_setcap")
    End Function

    ''' <summary>
    ''' Register 8 bit 19 gives the prescaler divide ratio. Read into an Integer, a set bit comes
    ''' back as -1, which means divide by 2.
    ''' </summary>
    Public Function get_vco_to_ps_divider(ByRef val As Double) As Boolean
        Dim retval As Double
        Dim temp As Integer
        get_vco_to_ps_divider = getbit(8, 1, 19, temp)

        If temp = -1 Then
            val = 2                     '//divide by 2
        Else
            val = 1
        End If
    End Function ' divide using fraction part by default

    ''' <summary>
    ''' Only 1 and 2 are accepted. Any other value shows a message and returns False without
    ''' touching the register.
    ''' </summary>
    Public Function set_vco_to_ps_divider(ByRef val As Double) As Boolean
        If val = 2 Then
            set_vco_to_ps_divider = (setbit(8, 1, 19, True))
        ElseIf val = 1 Then
            set_vco_to_ps_divider = (setbit(8, 1, 19, False))
        Else
            MsgBox("Requested internal divide value is not supported in this chip")
            set_vco_to_ps_divider = False
        End If

    End Function

    ''' <summary>
    ''' Builds the whole of register 22 from the divider and the three form controls: divider in the
    ''' low bits, RF booster level (the combo index) times 64 in bits 6 and 7, boost checkbox at bit
    ''' 10 (1024), and the mixer power index in bits 8 and 9.
    ''' </summary>
    Public Function set_vco_to_out_divider(ByVal div As Integer, div_boost As CheckBox, ComboBox_rf_pow_boos As ComboBox, Combo_mixer_pow As ComboBox, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim div_cor As Long 'div corrected for 8 bit long
        Dim rf_p_boos_sel_str As String = Nothing
        Dim rf_p_boos_sel As Long = 0 'Defoult rf boosters OFF
        Dim mx_power_boos_sel As Long

        ReadRegister(22, rf_p_boos_sel, "")

        rf_p_boos_sel_str = CStr(ComboBox_rf_pow_boos.SelectedIndex)
        mx_power_boos_sel = CLng(CStr(Combo_mixer_pow.SelectedIndex))

        ' Comparing the string index with a number converts it to a number. Example: index 2 with
        ' boost checked gives 1152 + div, which is 1024 + 2*64 + div.
        If div_boost.Checked And rf_p_boos_sel_str = 3 Then 'Maximum RF power Boosters ON
            div_cor = 1216 + div 'Turn ON power boasters for RFoutA, RFoutB and Divider_4
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked = False And rf_p_boos_sel_str = 3 Then 'Maximum RF power Boosters ON
            div_cor = 192 + div 'Turn ON power boasters for RFoutA, RFoutB and Divider_4
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked And rf_p_boos_sel_str = 2 Then 'ECO RF power mode for RFoutA and RFoutB
            div_cor = 1152 + div
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked = False And rf_p_boos_sel_str = 2 Then 'ECO RF power mode for RFoutA only
            div_cor = 128 + div
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked And rf_p_boos_sel_str = 1 Then 'ECO RF power mode for RFoutA and RFoutB
            div_cor = 1088 + div
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked = False And rf_p_boos_sel_str = 1 Then 'ECO RF power mode for RFoutA only
            div_cor = 64 + div
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked And rf_p_boos_sel_str = 0 Then 'ECO RF power mode for RFoutA only
            div_cor = 1024 + div
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)

        ElseIf div_boost.Checked = False And rf_p_boos_sel_str = 0 Then 'ECO RF power mode for RFoutA only
            ' If the booster index is -1 or above 3, no branch matches and div_cor stays 0, so 0
            ' is written. div is added, so a value of 64 or more carries into the booster bits.
            div_cor = div
            Module_Bit_Utils.Put_Bit_Slice(div_cor, mx_power_boos_sel, 9, 8)
        End If

        ' The register is written whole, so any bit in register 22 that is not built above is
        ' cleared.
        set_vco_to_out_divider = WriteRegister(22, div_cor, MODULE_NAME + " set_vco_to_out_divider")

    End Function

    ''' <summary>
    ''' A count that fits in 24 bits is written whole to register 12. A larger count returns False
    ''' after writing zero to register 13.
    ''' </summary>
    Public Function set_exact_freq_mode(ByVal channels_per_bnd) As Boolean
        Dim okay As Boolean
        If channels_per_bnd > 2 ^ 24 - 1 Then
            set_exact_freq_mode = False
            Dim temp_long As Long
            temp_long = 0
            WriteRegister(13, temp_long, MODULE_NAME + " set_exact_freq_mode")
        Else
            Dim temp_long As Long
            temp_long = channels_per_bnd
            set_exact_freq_mode = WriteRegister(12, temp_long, MODULE_NAME + " set_exact_freq_mode")
        End If
    End Function
    ''' <summary>
    ''' Reads register 12 bits 0 to 23, the value set_exact_freq_mode writes.
    ''' </summary>
    Public Function get_exact_freq_mode(ByRef channels_per_bnd As Long) As Boolean
        get_exact_freq_mode = getlng(12, 24, 0, channels_per_bnd)
    End Function

    ''' <summary>
    ''' Reads register 22 bits 8 and 9, the field that set_vco_to_out_divider fills from the mixer
    ''' power selection.
    ''' </summary>
    Public Function get_mixer_buffer_gain(ByRef mixer_gain_bits As Long) As Boolean
        get_mixer_buffer_gain = getlng(22, 2, 8, mixer_gain_bits)
    End Function

End Module
