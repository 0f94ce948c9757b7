Public Module Mod_REGSET_87797
    Public USBSERNO As String
    Const MODULE_NAME = "REGSET_87797"
    Dim leak_auto As Boolean
    Dim leak_auto_cycles As Double

'***************************************************************************************************
'PHASE DELAY/LEAKAGE PARAMS FOR sBAND (frac) CHIP....
'***************************************************************************************************
    Public Function set_leak_auto(ByVal on_offb As Boolean, ByVal VCOcycles As Double) As Object 'can call with 0 to disable
        leak_auto = on_offb 'param is actually the knob setting
        leak_auto_cycles = VCOcycles
        ' While leak_auto is True, set_leak ignores the 0 passed in and computes the value from
        ' the dividers and currents. Turning auto off leaves whatever leakage was last written in
        ' register 9.
        If on_offb Then 'turning it on immediately trigs a change
            set_leak(0) 'make sure offset off first
        End If
        set_leak_auto = True
    End Function
    Public Function get_leak_auto(ByRef on_offb As Boolean, ByRef VCOcycles As Double) As Object 'can call with 0 to disable
        on_offb = leak_auto  'param is actually the knob setting
        VCOcycles = leak_auto_cycles
        get_leak_auto = True
    End Function

    Public Function set_leak(ByVal leakage As Integer) As Boolean
        Dim leakt As Integer
        leakt = leakage
        'throw the current leakage through the current automatic calibration routine
        If leak_auto Then
            ' This local shadows the module field of the same name, so the module-qualified name
            ' is needed to read the stored setting. The clamp below changes only this copy, and
            ' the stored cycle count stays as the user set it.
            Dim leak_auto_cycles As Double, Nfrac As Double, Nint As Long, dsm_on As Boolean
            Dim upIstr As Integer

            leak_auto_cycles = Mod_REGSET_87797.leak_auto_cycles
            Mod_REGSET_87797.get_Nfrac(Nfrac)
            Mod_REGSET_87797.get_Nint(Nint)
            Mod_REGSET_87797.get_dsm_on(dsm_on)

            ' Auto leakage applies only with the sigma-delta modulator on; in integer mode the
            ' offset is cleared.
            If dsm_on = False Then
                'if auto-leakage is enabled, set to zero in this mode...
                leakt = 0
            Else
                If leak_auto_cycles > 0 Then Mod_REGSET_87797.get_dnI(upIstr) Else Mod_REGSET_87797.get_upI(upIstr)
                ' Leakage is scaled from the VCO-cycle target by the pump current and the total
                ' divider. For example, 2 cycles with a current setting of 64 and N = 100.5 gives
                ' 2*64*4/100.5 = 5.09, which rounds to 5. The sign follows the cycle count, and
                ' the down current is used for positive targets and the up current for negative
                ' ones.
                leakt = Math.Round(leak_auto_cycles * upIstr * 4 / (Nint + Nfrac), 0)
                If Math.Abs(leakt) > 127 Then 'limit leakage to the max of 127 positive or negative
                    ' Inverts the formula above at the 127 limit, so the message reports the cycle
                    ' count that the maximum setting actually reaches.
                    leak_auto_cycles = (Nint + Nfrac) * 127 / (4 * upIstr) 'get a consistent value for info
                    MsgBox("Cannot achieve a high enough leakage offset with this current setting. " _
                    & "Setting leakage to max of 127, or " & leak_auto_cycles & " cycles.")
                    If leakt > 0 Then
                        leakt = 127
                    Else
                        leakt = -127
                    End If
                End If
            End If

        End If
        Dim err_happened = True

        'do some error checking in case someone lets mega level of leakage.
        Dim tempabs As Integer = Math.Abs(leakt)
        If tempabs >= 128 Then
            MsgBox("set_leak: Requested leakage of " & leakt & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        Dim regwrd As Long, regwrd2 As Long

        ' err_happened holds success, not failure. It stays True until a range check or a register
        ' access fails. If the check fails, no read is done and the write below is skipped.
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(9, regwrd, "set_leak Read ")
        End If

        ' Register 9 also holds the down current in bits 0-6 and the up current in bits 7-13. The
        ' magnitude goes in bits 14-20 and the direction in bits 21-22 (0 off, 1 positive, 2
        ' negative), so the register must be read and modified rather than overwritten.
        regwrd2 = readmodwr_bitstr(regwrd, 14, 7, tempabs)

        If leakt = 0 Then
            regwrd2 = readmodwr_bitstr(regwrd2, 21, 2, 0)
        ElseIf leakt > 0 Then
            regwrd2 = readmodwr_bitstr(regwrd2, 21, 2, 1)
        Else
            regwrd2 = readmodwr_bitstr(regwrd2, 21, 2, 2)
        End If

        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(9, regwrd2, "set_leak Write ")
        End If
        set_leak = err_happened
    End Function

    Public Function set_upI(ByVal setting As Integer) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, regwrd2 As Long

        If setting > 127 Then
            MsgBox("set_upI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        ' -1 is a shorthand for full scale, 127. The check above rejects only values over 127.
        If setting = -1 Then setting = 127
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(9, regwrd, "set_upI Read ")
        End If
        regwrd2 = readmodwr_bitstr(regwrd, 7, 7, setting)

        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(9, regwrd2, "set_upI Write ")
        End If
        set_upI = err_happened
    End Function

    Public Function get_upI(ByRef setting As Integer) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, temp2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(9, regwrd, "get_upI Read ")
        End If
        temp2 = &H7F
        temp2 = shl(temp2, 7)

        ' The up current is bits 7-13 of register 9.
        setting = shr((regwrd And temp2), 7)
        get_upI = err_happened

    End Function

    Public Function set_dnI(ByVal setting As Integer) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, regwrd2 As Long


        If setting > 127 Then
            MsgBox("set_dnI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        If setting = -1 Then setting = 127
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(9, regwrd, "set_dnI Read ")
        End If
        regwrd2 = readmodwr_bitstr(regwrd, 0, 7, setting)
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(9, regwrd2, "set_dnI Write ")
        End If
        set_dnI = err_happened
    End Function

    Public Function get_dnI(ByRef setting As Integer) As Boolean

        Dim err_happened = True
        Dim regwrd As Long, temp2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(9, regwrd, "get_upI Read ")
        End If
        temp2 = &H7F
        temp2 = shl(temp2, 0)

        ' The down current is bits 0-6 of register 9.
        setting = shr((regwrd And temp2), 0)
        get_dnI = err_happened
    End Function

    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, regwrd2 As Long
        If setting > 7 Then
            MsgBox("set_pfd_dly : Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(11, regwrd, "set_pfd_dly Read ")
        End If
        ' PFD delay is bits 0-2 of register 11, values 0-7. Register 11 also holds invert at bit
        ' 4, up enable at bit 5, down enable at bit 6, up force at bit 9 and down force at bit 10.
        regwrd2 = readmodwr_bitstr(regwrd, 0, 3, setting)
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(11, regwrd2, "set_pfd_dly Write ")
        End If
        set_pfd_dly = err_happened
    End Function

    Public Function set_pfd_upen(ByVal en_disb As Boolean) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, regwrd2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(11, regwrd, "set_pfd_upen Read ")
        End If
        regwrd2 = readmodwr_bitstr(regwrd, 5, 1, CLng(en_disb))
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(11, regwrd2, "set_pfd_upen Write ")
        End If
        set_pfd_upen = err_happened
    End Function

    Public Function set_pfd_dnen(ByVal en_disb As Boolean) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, regwrd2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(11, regwrd, "set_pfd_dnen Read ")
        End If
        regwrd2 = readmodwr_bitstr(regwrd, 6, 1, CLng(en_disb))
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(11, regwrd2, "set_pfd_dnen Write ")
        End If
        set_pfd_dnen = err_happened
    End Function

    Public Function set_Nint(ByVal Nint As Long) As Boolean
        Dim err_happened = True
        ' Valid integer dividers are 16 to 2^24 - 1 inclusive. The value fills register 3 with no
        ' read-modify-write.
        If Nint >= 2 ^ 24 Or Nint < 16 Then
            MsgBox("set_Nint : Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(3, Nint, "set_Nint Write ")
        End If
        set_Nint = err_happened
    End Function

    Public Function get_Nint(ByRef setting As Long) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, temp2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(3, regwrd, "get_Nint Read ")
        End If
        temp2 = &HFFFFFF
        temp2 = shl(temp2, 0)

        setting = shr((regwrd And temp2), 0)
        get_Nint = err_happened
    End Function

    Public Function get_chipID(ByRef setting As Long) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, temp2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(0, regwrd, "get_Nint Read ")
        End If
        temp2 = &HFFFFFF
        temp2 = shl(temp2, 0)

        setting = shr((regwrd And temp2), 0)
        get_chipID = err_happened
    End Function

    Public Function set_Nfrac(ByVal frac As Double) As Boolean 'double is fine as no digits lost down to psteps
        Dim err_happened = True
        If frac >= 1.0 Or frac < 0.0 Then
            MsgBox("set_Nfrac : Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        ' Assigning a Double to a Long rounds to nearest. For example, 0.25 becomes &H400000. A
        ' fraction within half a step of 1 rounds to 2^24, which is what the check below catches,
        ' and the write is then skipped.
        Dim fracwrd As Long = 2 ^ 24 * frac
        If fracwrd >= 2 ^ 24 Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            err_happened = False
        End If
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(4, fracwrd, "set_Nfrac Write ")
        End If
        ' Auto leakage depends on Nint + Nfrac, so a new fraction recomputes it.
        If leak_auto Then
            set_leak(0)
        End If
        set_Nfrac = err_happened
    End Function

    Public Function get_Nfrac(ByRef frac As Double) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, temp2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(4, regwrd, "get_Nfrac Read ")
        End If
        temp2 = &HFFFFFF
        temp2 = shl(temp2, 0)

        Dim temp3 As Long
        temp3 = shr((regwrd And temp2), 0)
        'need to convert to real in hz...
        frac = temp3 / (2 ^ 24)
        get_Nfrac = err_happened

    End Function

    Public Function set_Ndutyext(ByVal on_offb As Boolean) As Boolean
        Dim err_happened = True
        Dim regwrd As Long, regwrd2 As Long
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(6, regwrd, "set_Ndutyext Read ")
        End If
        regwrd2 = readmodwr_bitstr(regwrd, 13, 1, CLng(on_offb))
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(6, regwrd2, "set_Ndutyext Write ")
        End If
        set_Ndutyext = err_happened
    End Function

'the following flips between frac and int modes
    Public Function set_dsm_on(ByVal on_offb As Boolean) As Boolean
        ' Register 6 bit 11 is the modulator enable. Register 6 also holds the bypass at bit 7,
        ' the type at bits 2-3 and the duty extension at bit 13.
        set_dsm_on = setbit(6, 1, 11, on_offb)
        ' Integer mode has no auto leakage offset. With dsm off, set_leak computes 0 whatever
        ' value it is given.
        If leak_auto = True Then 'if auto leakage is enabled, recompute it for this mode
            set_leak(0)
        End If


    End Function

    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean
        get_dsm_on = getbit(6, 1, 11, setting)
    End Function

'applies when dsm is on
    Public Function set_dsm_byp(ByVal byp As Boolean) As Boolean
        set_dsm_byp = setbit(6, 1, 7, byp)
    End Function

    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean
        get_dsm_byp = getbit(6, 1, 7, setting)

    End Function

    Public Function set_dsm_type(ByVal dsmtype As Integer) As Boolean
        ' The modulator type is a 2-bit field at bits 2-3 of register 6, values 0-3.
        set_dsm_type = setlng(6, 2, 2, 3, dsmtype)
    End Function

    Public Function get_dsm_type(ByRef setting As Integer) As Boolean
        Dim retlng As Long
        get_dsm_type = getlng(6, 2, 2, retlng)
        setting = retlng
    End Function

    Public Function set_RdivAndUseOrNot(ByVal Rint As Long) As Boolean
        Return setlng(2, 24, 0, (2 ^ 14 - 1), Rint)
    End Function
    Public Function get_Rint(ByRef setting As Long) As Boolean
        Return getlng(2, 19, 0, setting)
    End Function
    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean
        ' Lock status is bit 1 of register 18.
        Return getbit(18, 1, 1, locked)
    End Function




    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0.0) As String
        Dim temp As Boolean, n_min_m As Boolean, n_div_m As Boolean
        Dim Math_n_min_m As Double, Nfrac As Double
        Dim Nint As Long, Rint As Long, retstr As String, chipID As Long
        get_chipID(chipID)
        Mod_REGSET_87797.get_dsm_on(n_min_m)
        Mod_REGSET_87797.get_dsm_byp(n_div_m)

        Mod_REGSET_87797.get_Nint(Nint)
        Mod_REGSET_87797.get_Nfrac(Nfrac)
        Mod_REGSET_87797.get_Rint(Rint)

        retstr = ""
        retstr = retstr & "Chip ID: " & Hex$(chipID) & vbCrLf

        ' The mode line depends on the dsm enable and bypass bits. With both clear, no mode line
        ' is added and N stays 0 for the frequency lines.
        If n_min_m And Not n_div_m Then
            Math_n_min_m = Nint + Nfrac
            retstr = retstr & "Mode: Fractional (N=" & Math_n_min_m & ")" & vbCrLf
        End If
        If n_min_m And n_div_m Then
            Math_n_min_m = Nint
            retstr = retstr & "Mode: Integer (N=" & Math_n_min_m & ") - Fractional on in background w/ Nfrac=" & Nfrac & vbCrLf
        End If
        If Not n_min_m And n_div_m Then
            Math_n_min_m = Nint
            retstr = retstr & "Mode: Integer (N=" & Math_n_min_m & ")" & vbCrLf
        End If

        ' A crystal value of 0 means unknown, so no frequencies are computed.
        If xtal_estimate = 0 Then
            retstr = retstr & "Synth Freq:  Unavailable (Xtal unspecified)" & vbCrLf
            retstr = retstr & "Ref   Freq:  Unavailable (Xtal unspecified)" & vbCrLf
        Else
            ' Synth frequency is N*xtal/R and PFD is xtal/R. For example, a 50 MHz crystal with R
            ' = 1 and N = 100.5 gives 5025.000 MHz and 50.000 MHz.
            retstr = retstr & "Synth Freq:  " & Format$((Math_n_min_m * xtal_estimate / Rint / 1E6), "0.000") & "MHz " & vbCrLf
            retstr = retstr & "PFD   Freq:  " & Format$((xtal_estimate / Rint / 1E6), "0.000") & "MHz " & vbCrLf
        End If

        Call get_lockstatus(temp)
        If temp Then
            retstr = retstr & "Lock: Detected" & vbCrLf
        Else
            retstr = retstr & "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If

        get_chipsummary = retstr

    End Function

    Private Function readmodwr_bitstr(ByVal originalbits As Long, ByVal popoffset As Integer, ByVal popwidth As Integer, ByVal popbits As Long) As Long
        ' This function replaces a portion of the address/data stream with bits from a provided long integer
        '
        ' INPUT: originalbits, the full stream of bits to be modified
        '        popoffset, the base index where the new bits are inserted, pLSB as index 0
        '        popwidth, the bit width of the parameter being added
        '        popbits, the parameter being added - only the lower portion as per popwidth will be added.
        '
        ' OUTPUT: The function will return the modified bitstream

        'be careful as VB2005 interprets Longs as Int64's
        Dim mask1 As Long
        ' Worked example: original &HFFFF, offset 7, width 7, value 5. The mask is &H3F80,
        ' clearing gives &HC07F, and ORing in 5<<7 = &H280 gives &HC2FF. Bits of popbits above
        ' popwidth are dropped, so 200 at width 7 becomes 72.
        mask1 = 2 ^ popwidth - 1            '1's in every position we're ready to use...
        mask1 = shl(mask1, popoffset)       'a hole in "1 space" where bits will be installed
        mask1 = Not mask1                   '0's in the position where the bits will be installed
        Dim stickmask1 = originalbits And mask1 '0's in the place where the bits will go ONLY

        mask1 = 2 ^ popwidth - 1                    '1's in every position we're ready to use...
        Dim stickbits = popbits And mask1        'popbits trimmed to the number of popwidth bits

        Return stickmask1 Or shl(stickbits, popoffset)
    End Function

    Public Function set_uptrim(ByVal setting As Integer) As Boolean
        MsgBox("set_uptrim Not available in this model of chip.")
    End Function


    Public Function set_dntrim(ByVal setting As Integer) As Boolean
        MsgBox("set_dntrim Not available in this model of chip.")
    End Function

    Public Function set_pfd_dnforce(ByVal en_disb As Boolean) As Boolean
        set_pfd_dnforce = setbit(11, 1, 10, en_disb)
    End Function

    Public Function set_pfd_upforce(ByVal en_disb As Boolean) As Boolean
        set_pfd_upforce = setbit(11, 1, 9, en_disb)
    End Function

    Public Function set_pfd_invert(ByVal invert As Boolean) As Boolean
        set_pfd_invert = setbit(11, 1, 4, invert)
    End Function

    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean
        get_pfd_invert = getbit(11, 1, 4, invert)
    End Function

    Public Function getbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef bitval As Boolean)
        Dim err_happened As Boolean, regwrd As Long, temp2 As Long
        err_happened = True
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(REGADDR, regwrd, "readbit Read ")
        End If
        temp2 = 2 ^ BITWIDTH - 1
        temp2 = shl(temp2, BITOFFSET)
        Dim temp3 As Long
        temp3 = shr((regwrd And temp2), BITOFFSET)
        ' Any nonzero field value becomes True, so this is only meaningful as a flag for width-1
        ' fields.
        bitval = CBool(temp3)
        getbit = err_happened
    End Function

    Private Function setbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal bitval As Boolean)
        'set bit within register. Input arguments are the register and bit position within register.
        'Also, the value to be written is also input into f.
        Dim err_happened As Boolean, regwrd As Long, regwrd2 As Long
        err_happened = True
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(REGADDR, regwrd, "setbit Read ")
        End If
        ' CLng(True) is -1, and masking to the field width leaves all ones. A 1-bit field
        ' therefore receives 1.
        regwrd2 = readmodwr_bitstr(regwrd, BITBASE, BITWIDTH, CLng(bitval))
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(REGADDR, regwrd2, "setbit Write ")
        End If
        setbit = err_happened

    End Function


    Private Function getlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef longval As Long)
        Dim err_happened As Boolean, regwrd As Long, temp2 As Long
        err_happened = True
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(REGADDR, regwrd, "readlng Read ")
        End If
        temp2 = 2 ^ BITWIDTH - 1
        temp2 = shl(temp2, BITOFFSET)
        longval = shr((regwrd And temp2), BITOFFSET)
        getlng = err_happened
    End Function

    Private Function setlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal MAXVAL As Long, ByVal setting As Long)
        Dim err_happened As Boolean, regwrd As Long, regwrd2 As Long
        err_happened = True
        If setting > MAXVAL Then
            MsgBox("set_dntrim : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            err_happened = False
        End If
        ' -1 is a shorthand for the field maximum. Only the upper bound is range-checked.
        If setting = -1 Then setting = MAXVAL
        If err_happened Then    'only do the write if we have to...
            err_happened = ReadRegister(REGADDR, regwrd, "setlng Read ")
        End If
        regwrd2 = (readmodwr_bitstr(regwrd, BITBASE, BITWIDTH, setting))

        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(REGADDR, regwrd2, "setlng Write ")
        End If
        setlng = err_happened
    End Function

    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean
        ' These log lines bracket the read-modify-write in the register trace.
        ReadWriteRegister_Comment("REGSET_87797 set_lockdet_en " & setting & " -- BEGIN --")
        Dim err_happened As Boolean
        Dim regwrd As Long
        err_happened = ReadRegister(7, regwrd, "")
        If setting Then
            ' Lock-detect enable is bit 3 of register 7. The other bits are kept.
            regwrd = regwrd Or &H8
        Else
            regwrd = regwrd And Not (&H8)
        End If
        If err_happened Then    'only do the write if we have to...
            err_happened = WriteRegister(7, regwrd, "")
        End If
        ReadWriteRegister_Comment("REGSET_87797 set_lockdet_en " & setting & " -- END -- okay " & err_happened)
        set_lockdet_en = err_happened
    End Function

    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean
        Dim err_happened As Boolean
        Dim regwrd As Long
        err_happened = ReadRegister(7, regwrd, "REGSET_87797 get_lockdet_en")
        regwrd = regwrd And &H8
        ' Reports False when the read failed, whatever the register held.
        setting = (regwrd <> 0) And err_happened
        get_lockdet_en = err_happened
    End Function

    Public Function set_frac_register(ByVal frac As Long) As Boolean
        'does assume fixed point register value
        If frac > &HFFFFFF Then
            MsgBox("wrong frac register value")
            Return False
        End If
        ' Every fraction write is preceded by writing VCO sub-register 0 with cap 0 and open loop
        ' off.
        Call vco_setcap(0, False)
        If Not WriteRegister(4, frac, "REGSET_87797 set_frac_register") Then Return False
        If leak_auto Then
            set_leak(0)
        End If

        set_frac_register = True
    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean
        'does assume register value
        get_frac_register = ReadRegister(4, frac, "REGSET_87797 get_frac_register")
    End Function
    Public Function set_intg_register(ByVal intg As Long) As Boolean
        'does assume register value
        set_intg_register = WriteRegister(3, intg, "REGSET_87797 set_intg_register")
    End Function

    Public Function get_intg_register(ByRef intg As Long) As Boolean
        'does assume register value
        get_intg_register = ReadRegister(3, intg, "REGSET_87797 get_intg_register")
    End Function


    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        addr = 4
        get_frac_regaddr = True
    End Function

    Private Function get_vco_chipaddr(ByRef chipaddr As Long) As Boolean
        Dim err_happened As Boolean
        err_happened = True
        ' The VCO chip address is bits 0-2 of register 5.
        If err_happened Then err_happened = getlng(&H5, 3, 0, chipaddr)
        get_vco_chipaddr = err_happened
    End Function

    Public Function vco_write(ByVal val As Long, ByVal reg As Long, Optional ByVal chipaddr As Long = 99) As Boolean
        'ASSUMING here that this operation needs a shadow register,
        '       cuz it's relatively infrequent and may not require
        '       a lol of time to do a read here
        Dim wrd As Long, chipa As Long
        ' 99 means "not given": the chip address is then read from bits 0-2 of register 5.
        If chipaddr = 99 Then
            Call get_vco_chipaddr(chipa)
        Else
            chipa = chipaddr
        End If
        wrd = val
        ' Word layout: data from bit 7, sub-register in bits 3-6, chip address in bits 0-2. For
        ' example, val 5 and reg 2 at chip 0 give ((5<<4)+2)<<3 = 656. The fields are added, not
        ' ORed, so reg above 15 or chipa above 7 carries into the neighbouring field.
        wrd = shl(wrd, 4) + reg
        wrd = shl(wrd, 3) + chipa
        vco_write = WriteRegister(5, wrd, "REGSET_87797 vco_write")

    End Function
    Public Function vco_setcap(ByVal capsetting As Integer, ByVal openloop As Boolean, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim wrd As Long, chipa As Long
        If chipaddr = 99 Then
            Call get_vco_chipaddr(chipa)
        Else
            chipa = chipaddr
        End If
        If openloop Then
            ' Sub-register 0: bit 0 of the data selects open loop, and the cap setting sits above
            ' it.
            wrd = capsetting * 2 + 1
        Else
            wrd = capsetting * 2 + 0
        End If
        wrd = shl(wrd, 4) + 0
        wrd = shl(wrd, 3) + chipa
        vco_setcap = WriteRegister(5, wrd, "REGSET_87797 vco_setcap")
    End Function

    Public Function get_vco_to_ps_divider(ByRef val As Double) As Boolean
        Dim divby2 As Integer
        ' divby2 is an Integer passed to a Boolean ByRef parameter. The converted value comes back
        ' as -1 for True and 0 for False, and the If below treats both correctly.
        get_vco_to_ps_divider = getbit(8, 1, 19, divby2)
        If divby2 Then
            val = 2
        Else
            val = 1
        End If
    End Function

    Public Function set_vco_to_ps_divider(ByRef val As Double) As Boolean
        If val = 2 Then
            set_vco_to_ps_divider = setbit(8, 1, 19, True)
        ElseIf val = 1 Then
            set_vco_to_ps_divider = setbit(8, 1, 19, False)
        Else
            MsgBox("Requested internal divide value is not supported in this chip")
            set_vco_to_ps_divider = False
        End If
    End Function

    Public Function set_vco_to_out_divider(ByVal div As Double, ByVal div_boost As CheckBox, ByVal ComboBox_rf_pow_boos As ComboBox, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim wrd As Long, chipa As Long
        Dim pow_boost As String
        If chipaddr = 99 Then
            Call get_vco_chipaddr(chipa)
        Else
            chipa = chipaddr
        End If
        ' SelectedIndex is stored as a String, and the comparisons below convert it back to a
        ' number.
        pow_boost = ComboBox_rf_pow_boos.SelectedIndex
        ' A divider of 0.5 is encoded as 1, the same code as a divider of 1.
        If div = 0.5 Then
            wrd = shl(1, 4) + 2
        Else
            wrd = shl(CLng(div), 4) + 2
        End If
        ' The power field starts at data bit 10. It holds the combo index 0-3, plus 4 when the
        ' boost box is checked; for example, index 2 with boost gives 6. An index of -1 matches no
        ' branch and adds no power bits.
        If div_boost.Checked And pow_boost = 3 Then
            wrd = wrd + shl(7, 10)
        ElseIf Not div_boost.Checked And pow_boost = 3 Then
            wrd = wrd + shl(3, 10)
        ElseIf div_boost.Checked And pow_boost = 2 Then
            wrd = wrd + shl(6, 10)
        ElseIf Not div_boost.Checked And pow_boost = 2 Then
            wrd = wrd + shl(2, 10)
        ElseIf div_boost.Checked And pow_boost = 1 Then
            wrd = wrd + shl(5, 10)
        ElseIf Not div_boost.Checked And pow_boost = 1 Then
            wrd = wrd + shl(1, 10)
        ElseIf div_boost.Checked And pow_boost = 0 Then
            wrd = wrd + shl(4, 10)
        ElseIf Not div_boost.Checked And pow_boost = 0 Then
            wrd = wrd + shl(0, 10)
        End If
        wrd = shl(wrd, 3) + chipa
        set_vco_to_out_divider = WriteRegister(5, wrd, "REGSET_87797 set_vco_to_out_divider")
        ' Only RF-class chips get the follow-up sub-system write.
        If Mod_Global_Declaration.CURRENT_CHIP_INFO.PROD_CLASS = Chip_ID_LUTs.PROD_CLASS_RF Then
            set_vco_subsystem()
        End If
    End Function

    Public Function set_vco_subsystem() As Boolean
        Dim reg16 As Long = 0
        Dim wrd As Long = 0
        ReadRegister(16, reg16, "")
        Put_Bit_Slice(wrd, 0, 7, 0)
        Put_Bit_Slice(wrd, reg16, 15, 8)
        WriteRegister(5, wrd, "")
    End Function

    Public Function set_exact_freq_mode(ByVal channels_per_bnd As Object) As Boolean
        Dim wrd As Long
        ' Counts above the 14-bit maximum of 16383 write 0 to register 13 and return False.
        ' Smaller counts go to register 12.
        If channels_per_bnd > 2 ^ 14 - 1 Then
            set_exact_freq_mode = False
            wrd = 0
            WriteRegister(13, wrd, "REGSET_87797 set_exact_freq_mode")
        Else
            wrd = channels_per_bnd
            set_exact_freq_mode = WriteRegister(12, wrd, "REGSET_87797 set_exact_freq_mode")
        End If
    End Function

    Public Function get_exact_freq_mode(ByRef channels_per_bnd As Long) As Boolean
        get_exact_freq_mode = getlng(12, 14, 0, channels_per_bnd)
    End Function

    Public Function vco_SE(ByVal SE As Boolean, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim wrd As Long, chipa As Long
        If chipaddr = 99 Then
            Call get_vco_chipaddr(chipa)
        End If
        ' The global flag is set before the register writes, so it changes even if they fail.
        Mod_Global_Declaration.SINGLE_ENDED_WIDE_BAND = SE
        If SE Then
            wrd = &H2898
        Else
            wrd = &H2018
        End If
        WriteRegister(5, wrd, "")
        WriteRegister(5, 0, "REGSET_87797 vco_SE")
    End Function


End Module
