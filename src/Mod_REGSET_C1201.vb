' Reads and writes the numbered registers of a frequency synthesiser chip through ReadRegister and
' WriteRegister, with one public getter or setter for each register field. Most setters read the
' whole register, replace one bit field with readmodwr_bitstr, and write the result back only if
' the read succeeded, so the other fields in that register keep their values; setbit, getbit,
' setlng and getlng wrap this pattern for any field width. The module-level leak_auto state ties
' the divider and delta-sigma setters to set_leak: while automatic leakage is on, changing the
' fraction, the fraction register or the dsm enable recomputes the charge-pump leakage from the
' current divider and current settings. Most out-of-range requests are reported with MsgBox and
' return False without writing.
Option Strict Off
Option Explicit On

Module Mod_REGSET_C1201

    Public USBSERNO As String 'user must set if multiple BelnoDex's are plugged into the computer

    Private Const MODULE_NAME As String = "REGSET_C1201"

    ''' <summary>
    ''' leak_auto and leak_auto_cycles hold the automatic-leakage mode between calls; set_leak reads
    ''' both, and set_Nfrac, set_frac_register and set_dsm_on check leak_auto to decide whether to
    ''' call set_leak.
    ''' </summary>
    Private leak_auto As Boolean
    Private leak_auto_cycles As Double

    'assumes dsm is on
    Public Function set_leak_auto(ByVal on_offb As Boolean, _
                                  ByVal VCOcycles As Double) As Object

        Dim ret As Object = Nothing

        leak_auto = on_offb
        leak_auto_cycles = VCOcycles

        ' Enabling the mode writes the leakage at once; the 0 passed here is replaced inside
        ' set_leak because leak_auto is already True. Disabling the mode leaves whatever leakage
        ' was last written in register 9.
        If (on_offb) Then
            set_leak(0)
        End If

        ret = True

        set_leak_auto = ret

    End Function

    Public Function get_leak_auto(ByRef on_offb As Boolean, _
                                  ByRef VCOcycles As Double) As Object

        Dim ret As Object = Nothing

        on_offb = leak_auto
        VCOcycles = leak_auto_cycles

        ret = True

        get_leak_auto = ret

    End Function


    'chgsen by dsm (reg6)
    Public Function set_leak(ByVal leakage As Integer) As Boolean

        Dim lval As Long
        Dim leak_cycles As Double
        Dim dnI As Integer
        Dim Nf As Double
        Dim Ni As Long
        Dim dsmonoffb As Boolean

        ' In auto mode the leakage argument is ignored and recomputed. It is forced to 0 when the
        ' dsm is off; otherwise it is derived from the cycle count, the charge-pump current and
        ' the total divider Ni + Nf.
        If (leak_auto) Then 'then leakage specified in 'cycle' units
            leak_cycles = leak_auto_cycles
            Call get_Nfrac(Nf)
            Call get_Nint(Ni)

            Call get_dsm_on(dsmonoffb)
            If (Not dsmonoffb) Then
                leakage = 0
            Else
                ' A positive cycle count uses the down current from bits 0-6 and a negative one
                ' uses the up current from bits 7-13. Both land in dnI, so the sign of leak_cycles
                ' alone carries the direction into leakage.
                If (leak_cycles > 0) Then
                    Call get_dnI(dnI)
                Else
                    Call get_upI(dnI)
                End If

                'note using downcharge/discharge current only since we are pulling down from
                'the integrator voltage. 4=pfdout*icp, i.e. 2*0.5 (vco cycle for a 2* pfdout,
                'and divided by # cycles in period for per cycle = )

                leakage = Math.Round(leak_cycles * dnI * 4 / (Ni + Nf), 0)
                'convert leakage to an integer, or round up to nearest (unless we implement fractional leakage
                'below the cycle level accuracy)

                'leak = leak_cycle*(dn/#cycles per pfd period *4 (for 2 pfd cycles, and x2 for upleak/dnleak)

                If (Math.Abs(leakage) > 127) Then
                    ' Example: 20 cycles, dnI 127, Ni 50, Nf 0 gives 203.2, which rounds to 203
                    ' and exceeds 127, so the reachable count is reported as 50*127/508 = 12.5
                    ' cycles and leakage is clamped to 127 with its sign kept.
                    leak_cycles = (Ni + Nf) * 127 / (4 * dnI)
                    MsgBox("Cannot achieve a high enough leakage offset with this current setting. Setting leakage to max of 127, or " & leak_cycles & " cycles.")
                    If (leakage > 0) Then
                        leakage = 127
                    Else
                        leakage = -127
                    End If
                End If
            End If
        End If

        Dim ok As Boolean
        ok = True

        Dim absleak As Integer
        Dim CREG As Long

        ' Outside auto mode the caller's value is used as given; magnitudes of 128 or more set ok
        ' to False, which skips the read and the write.
        absleak = Math.Abs(leakage)
        If (absleak >= 128.0) Then
            MsgBox("set_leak: Requested leakage of " & leakage & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        If (ok) Then
            ok = ReadRegister(9, lval, "set_leak Read ")
        End If

        ' Register 9 holds the leakage magnitude in bits 14-20 and a two-bit direction code in
        ' bits 21-22: 0 for none, 1 for positive, 2 for negative.
        CREG = readmodwr_bitstr(lval, 14, 7, absleak)

        If (leakage = 0) Then
            CREG = readmodwr_bitstr(CREG, 21, 2, 0)
        ElseIf (leakage > 0) Then
            CREG = readmodwr_bitstr(CREG, 21, 2, 1)
        Else
            CREG = readmodwr_bitstr(CREG, 21, 2, 2)
        End If

        ' The write goes ahead only if both the range check and the read succeeded, so a failed
        ' read never writes the value that was composed from it.
        If (ok) Then
            ok = WriteRegister(9, CREG, "set_leak Write ")
        End If

        set_leak = ok
    End Function


    Public Function set_upI(ByVal setting As Integer) As Boolean

        Dim lval As Long
        Dim ok As Boolean
        Dim CREG As Long

        ok = True

        ' The range check runs before -1 is mapped to 127, so -1 means the maximum setting of the
        ' 7-bit up-current field in bits 7-13 of register 9.
        If (setting > 127) Then
            MsgBox("set_upI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        If (setting = -1) Then setting = 127

        If (ok) Then
            ok = ReadRegister(9, lval, "set_upI Read ")
        End If

        ' readmodwr_bitstr keeps only the low seven bits of setting, so the down current and
        ' leakage fields in the same register keep their values.
        CREG = readmodwr_bitstr(lval, 7, 7, setting)

        If (ok) Then
            ok = WriteRegister(9, CREG, "set_upI Write ")
        End If

        set_upI = ok

    End Function

    Public Function get_upI(ByRef setting As Integer) As Boolean

        Dim lval As Long
        Dim CREG As Long
        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(9, CREG, "get_upI Read ")
        End If

        ' The mask is 127 shifted to bits 7-13, the field that set_upI writes; shifting back down
        ' gives a value from 0 to 127.
        Dim mask As Long
        mask = 127
        mask = shl(mask, 7)

        lval = shr(CREG And mask, 7)

        setting = lval
        get_upI = ok

    End Function

    Public Function set_dnI(ByVal setting As Integer) As Boolean

        Dim lval As Long
        Dim ok As Boolean
        Dim CREG As Long

        ok = True

        If (setting > 127) Then
            MsgBox("set_dnI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        ' The down current uses bits 0-6 of register 9, with the same -1 to 127 mapping and the
        ' same upper limit as set_upI.
        If (setting = -1) Then setting = 127

        If (ok) Then
            ok = ReadRegister(9, lval, "set_dnI Read ")
        End If

        CREG = readmodwr_bitstr(lval, 0, 7, setting)

        If (ok) Then
            ok = WriteRegister(9, CREG, "set_dnI Write ")
        End If

        set_dnI = ok

    End Function

    Public Function get_dnI(ByRef setting As Integer) As Boolean

        Dim lval As Long
        Dim CREG As Long
        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(9, CREG, "get_upI Read ")
        End If

        ' A shift of 0 leaves mask at 127, so the result is the low seven bits of register 9.
        Dim mask As Long
        mask = 127
        mask = shl(mask, 0)

        lval = shr(CREG And mask, 0)

        setting = lval
        get_dnI = ok

    End Function

    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean

        Dim lval As Long
        Dim ok As Boolean
        Dim CREG As Long

        ok = True

        ' The PFD delay occupies bits 0-2 of register 11, giving settings 0 to 7.
        If (setting > 7) Then
            MsgBox("set_pfd_dly : Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        If (ok) Then
            ok = ReadRegister(11, lval, "set_pfd_dly Read ")
        End If

        CREG = readmodwr_bitstr(lval, 0, 3, setting)

        If (ok) Then
            ok = WriteRegister(11, CREG, "set_pfd_dly Write ")
        End If

        set_pfd_dly = ok

    End Function

    Public Function set_pfd_upen(ByVal en_disb As Boolean) As Boolean

        Dim lval As Long
        Dim ok As Boolean
        Dim CREG As Long

        ok = True

        If (ok) Then
            ok = ReadRegister(11, lval, "set_pfd_upen Read ")
        End If

        ' With Option Strict Off, True converts to -1 as a Long; readmodwr_bitstr masks it to the
        ' single bit 5, so True sets the bit and False clears it.
        CREG = readmodwr_bitstr(lval, 5, 1, en_disb)

        If (ok) Then
            ok = WriteRegister(11, CREG, "set_pfd_upen Write ")
        End If

        set_pfd_upen = ok

    End Function

    Public Function set_pfd_dnen(ByVal en_disb As Boolean) As Boolean

        Dim lval As Long
        Dim ok As Boolean
        Dim CREG As Long

        ok = True

        If (ok) Then
            ok = ReadRegister(11, lval, "set_pfd_dnen Read ")
        End If

        ' Same pattern as set_pfd_upen, but on bit 6 of register 11.
        CREG = readmodwr_bitstr(lval, 6, 1, en_disb)

        If (ok) Then
            ok = WriteRegister(11, CREG, "set_pfd_dnen Write ")
        End If

        set_pfd_dnen = ok

    End Function


    'chgsen by dsm (reg6)
    Public Function set_Nint(ByVal Nint As Long) As Boolean

        Dim ok As Boolean
        ok = True

        ' The accepted range is 16 to 2^24 - 1 inclusive. The whole of register 3 is overwritten, not
        ' read and modified.
        If (Nint >= 2 ^ 24) Or (Nint < 16) Then
            MsgBox("set_Nint : Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        If (ok) Then
            ok = WriteRegister(3, Nint, "set_Nint Write ")
        End If

        set_Nint = ok

    End Function

    Public Function get_Nint(ByRef setting As Long) As Boolean

        Dim lval As Long
        Dim CREG As Long
        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(3, CREG, "get_Nint Read ")
        End If

        Dim mask As Long
        ' 16777215 is 2^24 - 1, so the integer divider is read from the low 24 bits of register 3.
        mask = 16777215
        mask = shl(mask, 0)

        lval = shr(CREG And mask, 0)

        setting = lval
        get_Nint = ok

    End Function

    Public Function get_chipID(ByRef setting As Long) As Boolean

        Dim lval As Long
        Dim CREG As Long
        Dim ok As Boolean
        ok = True

        If (ok) Then
            ' Register 0 is read in the same way, and its low 24 bits are returned as the chip ID.
            ok = ReadRegister(0, CREG, "get_Nint Read ")
        End If

        Dim mask As Long
        mask = 16777215
        mask = shl(mask, 0)

        lval = shr(CREG And mask, 0)

        setting = lval
        get_chipID = ok

    End Function

    'chgsen by dsm
    Public Function set_Nfrac(ByVal frac As Double) As Boolean

        Dim ok As Boolean
        ok = True

        If (frac >= 1.0) Or (frac < 0.0) Then
            MsgBox("set_Nfrac : Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        Dim f As Long
        ' The fraction becomes a 24-bit fixed-point value, and CLng rounds to the nearest integer.
        ' Example: 0.25 gives 4194304.
        f = CLng(2 ^ 24 * frac)

        ' A fraction just below 1, such as 0.99999999, rounds up to exactly 2^24, which passes the
        ' first check but would not fit in 24 bits, so it is caught here.
        If (f >= 2 ^ 24) Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            ok = False
        End If

        If (ok) Then
            ok = WriteRegister(4, f, "set_Nfrac Write ")
        End If

        ' set_leak runs after the write so that its get_Nfrac call reads the new fraction.
        If (leak_auto) Then
            Call set_leak(0)
        End If

        set_Nfrac = ok

    End Function

    Public Function get_Nfrac(ByRef frac As Double) As Boolean

        Dim lval As Long
        Dim CREG As Long
        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(4, CREG, "get_Nfrac Read ")
        End If

        Dim mask As Long
        mask = 16777215
        mask = shl(mask, 0)

        lval = shr(CREG And mask, 0)

        ' The register value is scaled back by 2^24. Example: 8388608 gives 0.5.
        frac = lval / 2 ^ 24
        get_Nfrac = ok

    End Function

    Public Function set_Ndutyext(ByVal on_offb As Boolean) As Boolean

        Dim lval As Long
        Dim ok As Boolean
        Dim CREG As Long

        ok = True

        If (ok) Then
            ok = ReadRegister(6, lval, "set_Ndutyext Read ")
        End If

        ' Bit 13 of register 6 holds this flag; the same register also carries the dsm enable,
        ' bypass and type fields.
        CREG = readmodwr_bitstr(lval, 13, 1, on_offb)

        If (ok) Then
            ok = WriteRegister(6, CREG, "set_Ndutyext Write ")
        End If

        set_Ndutyext = ok

    End Function

    'chgsen by dsm
    Public Function set_dsm_on(ByVal on_offb As Boolean) As Boolean

        ' The dsm enable is bit 11 of register 6.
        set_dsm_on = CBool(setbit(6, 1, 11, on_offb))

        ' The bit is written first so that set_leak sees the new state and writes zero leakage
        ' when it is off.
        If (leak_auto) Then
            Call set_leak(0)
        End If

    End Function

    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean

        get_dsm_on = CBool(getbit(6, 1, 11, setting))

    End Function

    'chgsen by dsm
    Public Function set_dsm_byp(ByVal byp As Boolean) As Boolean

        ' The dsm bypass is bit 7 of register 6.
        set_dsm_byp = CBool(setbit(6, 1, 7, byp))

    End Function

    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean

        get_dsm_byp = CBool(getbit(6, 1, 7, setting))

    End Function

    'chgsen by dsm
    Public Function set_dsm_type(ByVal dsmtype As Integer) As Boolean

        ' The dsm type is the two-bit field in bits 2-3 of register 6, limited to 0 to 3; -1
        ' selects 3.
        set_dsm_type = CBool(setlng(6, 2, 2, 3, dsmtype))

    End Function

    Public Function get_dsm_type(ByRef setting As Integer) As Boolean

        Dim lsetting As Long

        ' getlng fills a Long, which is then narrowed into the Integer argument.
        get_dsm_type = CBool(getlng(6, 2, 2, lsetting))

        setting = lsetting

    End Function


    Public Function set_RdivAndUseOrNot(ByVal Rint As Long) As Boolean

        'NOTE: Method name refers to legacy code naming convention for differentiating about
        'applications/chips which use a divider on the output to reduce the vco frequency
        'in the output before feedback to the integer divider or not.

        set_RdivAndUseOrNot = CBool(setlng(2, 24, 0, 16383, Rint))

    End Function

    Public Function get_Rint(ByRef setting As Long) As Boolean

        ' Reads only the low 19 bits of register 2.
        get_Rint = CBool(getlng(2, 19, 0, setting))

    End Function

    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean

        ' The lock indicator is bit 1 of register 18.
        get_lockstatus = CBool(getbit(18, 1, 1, locked))

    End Function

    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0.0) As String

        Dim s As String
        Dim f1 As Boolean, f2 As Boolean, f3 As Boolean
        Dim div As Double, frac As Double
        Dim lock2 As Long, lock1 As Long, chipid As Long

        ' Return values are ignored, so a failed read leaves that value at its default of 0 or
        ' False.
        Call get_chipID(chipid)

        Call get_dsm_on(f2)
        Call get_dsm_byp(f3)


        Call get_Nint(lock1)
        Call get_Nfrac(frac)
        Call get_Rint(lock2)


        s = ""
        s = s & "Chip ID: " & Hex(chipid) & vbCrLf

        ' f2 is dsm on and f3 is bypass. When both are off, none of the three mode branches runs,
        ' no mode line is added, and div stays 0.
        If (f2 And (Not f3)) Then
            div = lock1 + frac
            s = s & "Mode: Fractional (N=" & div & ")" & vbCrLf

        End If

        If (f2 And f3) Then
            div = lock1
            s = s & "Mode: Integer (N=" & div _
                  & ") - Fractional on in background w/ Nfrac=" & frac & vbCrLf

        End If

        If ((Not f2) And f3) Then
            div = lock1
            s = s & "Mode: Integer (N=" & div & ")" & vbCrLf

        End If

        ' A zero crystal value is the default and means unknown, so no frequency can be computed.
        If (xtal_estimate = 0.0) Then
            s = s & "Synth Freq:  Unavailable (Xtal unspecified)" & vbCrLf
            s = s & "Ref   Freq:  Unavailable (Xtal unspecified)" & vbCrLf
        Else
            ' Synth frequency is N * xtal / R, and PFD frequency is xtal / R. Example: a 50 MHz
            ' crystal, R of 1 and N of 100.5 give 5025.000MHz and 50.000MHz.
            s = s & "Synth Freq:  " & _
                      Format$((div * xtal_estimate / lock2) / 1000000.0, "0.000") & "MHz " & vbCrLf
            s = s & "PFD   Freq:  " & _
                      Format$((xtal_estimate / lock2) / 1000000.0, "0.000") & "MHz " & vbCrLf
        End If

        Call get_lockstatus(f1)
        If (f1) Then
            s = s & "Lock: Detected" & vbCrLf
        Else
            s = s & "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If

        get_chipsummary = s
    End Function


    'modifies original bits(starting with LSB at offset popoffset with a width of popwidth bits) with the bits in bitstr
    'retains high order bits if poperand is greater than number of bits of popwidth

    Private Function readmodwr_bitstr(ByVal originalbits As Long, _
                                      ByVal popoffset As Integer, _
                                      ByVal popwidth As Integer, _
                                      ByVal popbits As Long) As Long

        Dim mask As Long

        ' For a width of 7, mask is 2^7 - 1 = 127. It is moved to the field position and inverted,
        ' so ANDing with it clears only the field bits.
        mask = (2 ^ popwidth) - 1
        mask = shl(mask, popoffset)
        mask = Not mask

        Dim keep As Long
        Dim newbyte As Long

        keep = originalbits And mask

        mask = (2 ^ popwidth) - 1

        ' popbits is cut to the field width before it is shifted, so excess high bits cannot spill
        ' into neighbouring fields. Example: offset 14, width 7, value 5 sets bits 14 and 16 and
        ' leaves every other bit as read.
        newbyte = popbits And mask
        readmodwr_bitstr = keep Or shl(newbyte, popoffset)

    End Function


    Public Function set_uptrim(ByVal setting As Integer) As Boolean

        MsgBox("set_uptrim Not available in this model of chip.")
        ' Return Nothing in a Boolean function yields False, so callers see a failure without any
        ' register access.
        Return Nothing

    End Function

    Public Function set_dntrim(ByVal setting As Integer) As Boolean


        MsgBox("set_dntrim Not available in this model of chip.")

        Return Nothing

    End Function

    Public Function set_pfd_dnforce(ByVal en_disb As Boolean) As Boolean

        ' Force-down is bit 10 and force-up is bit 9 of register 11.
        set_pfd_dnforce = CBool(setbit(11, 1, 10, en_disb))

    End Function

    Public Function set_pfd_upforce(ByVal en_disb As Boolean) As Boolean

        set_pfd_upforce = CBool(setbit(11, 1, 9, en_disb))

    End Function

    Public Function set_pfd_invert(ByVal invert As Boolean) As Boolean

        ' The PFD invert flag is bit 4 of register 11.
        set_pfd_invert = CBool(setbit(11, 1, 4, invert))

    End Function

    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean

        get_pfd_invert = CBool(getbit(11, 1, 4, invert))

    End Function

    ''' <summary>
    ''' With no As clause, the return type is Object; callers wrap it in CBool to get the read
    ''' status.
    ''' </summary>
    Public Function getbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef bitval As Boolean)


        Dim CREG As Long
        Dim mask As Long

        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(REGADDR, CREG, "readbit Read ")
        End If

        mask = 2 ^ (BITWIDTH) - 1
        mask = shl(mask, BITOFFSET)
        ' Assigning the Long result to the Boolean argument gives True for any nonzero field
        ' value.
        bitval = shr(CREG And mask, BITOFFSET)

        getbit = ok

    End Function

    Private Function setbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal bitval As Boolean)

        Dim lval As Long
        Dim CREG As Long

        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(REGADDR, lval, "setbit Read ")
        End If

        ' The Boolean bitval goes into the Long parameter as 0 or -1, and the width mask keeps
        ' only BITWIDTH bits of it.
        CREG = readmodwr_bitstr(lval, BITBASE, BITWIDTH, bitval)

        If (ok) Then
            ok = WriteRegister(REGADDR, CREG, "setbit Write ")
        End If

        setbit = ok
    End Function


    'The following routine is speculative.  It assumes that the bitwidth and bit offset
    'accurately define the desired bit mask to use.  Therefore the setting is bounded
    'by whatever the bitwidth is via bitbase...  too bad we not go get the bitwidth we want
    'in fewer lines of code, and BTW why not allow all bits to either reset the register
    'or leave the remaining bits of register unchanged
    Private Function getlng(ByVal REGADDR As Long, _
                            ByVal BITWIDTH As Long, _
                            ByVal BITOFFSET As Long, _
                            ByRef longval As Long)

        Dim CREG As Long
        Dim mask As Long

        Dim ok As Boolean
        ok = True

        If (ok) Then
            ok = ReadRegister(REGADDR, CREG, "readlng Read ")
        End If

        ' Same mask and shift as getbit, but the field is returned as a Long of BITWIDTH bits.
        mask = (2 ^ (BITWIDTH)) - 1
        mask = shl(mask, BITOFFSET)
        longval = shr(CREG And mask, BITOFFSET)

        getlng = ok

    End Function

    Private Function setlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal MAXVAL As Long, ByVal setting As Long)

        Dim lval As Long
        Dim CREG As Long

        Dim ok As Boolean
        ok = True

        If (setting > MAXVAL) Then
            MsgBox("set_dntrim : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            ok = False
        End If

        ' As in set_upI, -1 means the maximum and is mapped after the range check, so -1 always
        ' passes.
        If (setting = -1) Then setting = MAXVAL

        If (ok) Then
            ok = ReadRegister(REGADDR, lval, "setlng Read ")
        End If

        CREG = readmodwr_bitstr(lval, BITBASE, BITWIDTH, setting)

        If (ok) Then
            ok = WriteRegister(REGADDR, CREG, "setlng Write ")
        End If

        setlng = ok

    End Function

    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean

        ReadWriteRegister_Comment("REGSET_C1201 set_lockdet_en " & setting & " -- BEGIN --")

        Dim lval As Long
        Dim ok As Boolean

        ' The lock-detect enable is bit 3 of register 7, mask value 8. It is set or cleared by
        ' direct OR and AND NOT, not through readmodwr_bitstr.
        ok = ReadRegister(7, lval, "")

        If (setting) Then
            lval = lval Or 8  'bitset to 1
        Else
            lval = lval And Not (8) 'bitset to 0
        End If

        If (ok) Then
            ok = WriteRegister(7, lval, "")
        End If

        ReadWriteRegister_Comment("REGSET_C1201 set_lockdet_en " & setting & " -- END -- okay " & ok)

        set_lockdet_en = ok

    End Function


    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean

        Dim lval As Long
        Dim ok As Boolean

        ok = ReadRegister(7, lval, "REGSET_C1201 get_lockdet_en")

        lval = lval And 8

        ' ANDing with ok reports False whenever the read failed, whatever lval holds.
        setting = CBool(lval) And ok

        get_lockdet_en = ok

    End Function

    'chgsen by dsm. ok not because sets xder4 bit to 0, but rather because when
    'sets upleak and dnleak values to 0, effecivtely makes irrelevant when on.
    Public Function set_frac_register(ByVal frac As Long) As Boolean

        ' 16777215 is the largest 24-bit value accepted for the raw fraction register.
        If (frac > 16777215) Then
            MsgBox("wrong frac register value")
            Return False
        End If

        ' Before the fraction is written, the VCO capacitor is set to 0 in closed-loop mode
        ' through register 5.
        Call vco_setcap(0, False)

        set_frac_register = WriteRegister(4, frac, "REGSET_C1201 set_frac_register")

        ' As in set_Nfrac, the leakage is recomputed after the write so that set_leak reads the
        ' new fraction.
        If (leak_auto) Then
            Call set_leak(0)
        End If

    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean

        get_frac_register = ReadRegister(4, frac, "REGSET_C1201 get_frac_register")

    End Function

    Public Function set_intg_register(ByVal intg As Long) As Boolean

        'This method uses reg3 to store the integer value
        set_intg_register = WriteRegister(3, intg, "REGSET_C1201 set_intg_register")

    End Function

    Public Function get_intg_register(ByRef intg As Long) As Boolean

        'This method uses reg3 to retrieve the integer value
        get_intg_register = ReadRegister(3, intg, "REGSET_C1201 get_intg_register")

    End Function

    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean

        'By default, return reg4
        addr = 4

        ' The address is fixed at 4, the same register that set_Nfrac and set_frac_register write.
        get_frac_regaddr = True

    End Function


    Private Function get_vco_chipaddr(ByRef chipaddr As Long) As Boolean

        Dim ok As Boolean
        ok = True

        If (ok) Then
            ' The VCO chip address is taken from the low three bits of register 5, the same field
            ' that vco_write and vco_setcap fill.
            ok = getlng(5, 3, 0, chipaddr)
        End If

        get_vco_chipaddr = ok

    End Function

    Public Function vco_write(ByVal val As Long, ByVal reg As Long, Optional ByVal chipaddr As Long = 99) As Boolean

        Dim chipaddr_select As Long

        ' 99 is a sentinel meaning no address was given, so the stored address is read back from
        ' register 5.
        If (chipaddr = 99) Then
            Call get_vco_chipaddr(chipaddr_select)
        Else
            chipaddr_select = chipaddr
        End If

        Dim s As Long
        s = val
        ' The word is packed as value, then a 4-bit sub-register, then a 3-bit chip address.
        ' Example: val 5, reg 2, chip 1 gives (5*16 + 2)*8 + 1 = 657.
        s = shl(s, 4) + reg
        s = shl(s, 3) + chipaddr_select

        vco_write = WriteRegister(5, s, "REGSET_C1201 vco_write")

    End Function

    Public Function vco_setcap(ByVal capsetting As Integer, ByVal openloop As Boolean, Optional ByVal chipaddr As Long = 99) As Boolean

        Dim chipaddr_select As Long
        If (chipaddr = 99) Then
            Call get_vco_chipaddr(chipaddr_select)
        Else
            chipaddr_select = chipaddr
        End If

        Dim val As Long
        ' The lowest bit of the value is the open-loop flag and the capacitor setting sits above
        ' it. Example: cap 10 in open loop gives 21.
        If (openloop) Then
            val = (capsetting * 2) + 1
        Else
            val = (capsetting * 2) + 0
        End If

        Dim s As Long
        s = val
        ' The sub-register field is fixed at 0. With cap 10 in open loop, s = 21*16*8 = 2688 plus
        ' the chip address.
        s = shl(s, 4) + 0
        s = shl(s, 3) + chipaddr_select

        vco_setcap = WriteRegister(5, s, "REGSET_C1201 vco_setcap")

    End Function

    Public Function get_vco_to_ps_divider(ByRef val As Double) As Boolean

        Dim reg As Long
        Dim bval As Integer
        Dim bitwidth As Long
        reg = 8
        bitwidth = 1
        Dim offset As Long
        offset = 19

        ' Bit 19 of register 8 selects the divider: 2 when set, 1 when clear.
        get_vco_to_ps_divider = getbit(reg, bitwidth, offset, bval)

        If (bval) Then
            val = 2
        Else
            val = 1
        End If


    End Function

    Public Function set_vco_to_ps_divider(ByRef val As Double) As Boolean

        ' Only 1 and 2 map to the register bit; any other value is refused without a register
        ' access.
        If (val = 2) Then
            set_vco_to_ps_divider = setbit(8, 1, 19, True)
        ElseIf (val = 1) Then
            set_vco_to_ps_divider = setbit(8, 1, 19, False)
        Else
            MsgBox("Requested internal divide value is not supported in this chip")
            set_vco_to_ps_divider = False
        End If

    End Function

    Public Function set_vco_to_out_divider(ByVal div As Integer, _
                                           ByVal div_boost As CheckBox, _
                                           ByVal ComboBox_rf_pow_boos As ComboBox, _
                                           ByVal Combo_mixer_pow As ComboBox, _
                                           Optional ByVal chipaddr As Long = 99) As Boolean


        'VCO output power booster enable (and for mixer)
        Dim PENval As Long
        Dim mix_gain_key As String = Nothing
        Dim mix_gain_bits As Long = 0
        Call ReadRegister(22, mix_gain_bits, "")
        ' mix_gain_key is a String holding the combo index, and with Option Strict Off it compares
        ' against the numbers below. An index of -1 or above 3 matches no branch, and reg stays 0.
        mix_gain_key = ComboBox_rf_pow_boos.SelectedIndex
        PENval = CStr(Combo_mixer_pow.SelectedIndex)
        'Output power booster dc bias boost enable and output buffer gain and  Prescaler divide
        Dim reg As Long

        '"0: /1, 1: /2 (default), 2: /4, 3: /8  v. 4: /16

        If (div_boost.Checked = True And mix_gain_key = 3) Then

            ' The word is laid out as boost flag at bit 10, gain key at bits 6-7 and div in the
            ' low bits. Example: boost on, key 2, div 1 gives 1024 + 128 + 1 = 1153, then the
            ' mixer index goes through Put_Bit_Slice with 9 and 8.
            reg = &H1 * 2 ^ 10 + &H3 * 2 ^ 6 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)

        ElseIf (div_boost.Checked = False And mix_gain_key = 3) Then

            reg = &H3 * 2 ^ 6 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)


        ElseIf (div_boost.Checked = True And mix_gain_key = 2) Then

            reg = &H1 * 2 ^ 10 + &H2 * 2 ^ 6 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)


        ElseIf (div_boost.Checked = False And mix_gain_key = 2) Then

            reg = &H2 * 2 ^ 6 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)


        ElseIf (div_boost.Checked = True And mix_gain_key = 1) Then

            reg = &H1 * 2 ^ 10 + &H1 * 2 ^ 6 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)

        ElseIf (div_boost.Checked = False And mix_gain_key = 1) Then

            reg = &H1 * 2 ^ 6 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)


        ElseIf (div_boost.Checked = True And mix_gain_key = 0) Then

            reg = &H1 * 2 ^ 10 + div
            Call Put_Bit_Slice(reg, PENval, 9, 8)

        ElseIf (div_boost.Checked = False And mix_gain_key = 0) Then

            reg = div
            Call Put_Bit_Slice(reg, PENval, 9, 8)

        End If

        ' The RF product class also runs the VCO subsystem setup of Mod_REGSET_87797 before
        ' register 22 (&H16) is written.
        If (CURRENT_CHIP_INFO.PROD_CLASS = PROD_CLASS_RF) Then
            Call Mod_REGSET_87797.set_vco_subsystem()
        End If

        set_vco_to_out_divider = WriteRegister(&H16, reg, "REGSET_C1201 set_vco_to_out_divider")

    End Function

    Public Function set_exact_freq_mode(ByVal channels_per_bnd) As Boolean


        ' A value wider than 24 bits returns False and writes 0 to register 13; otherwise the
        ' value goes to register 12. The untyped parameter is an Object.
        If (channels_per_bnd > 2 ^ 24 - 1) Then
            set_exact_freq_mode = False


            Dim reg As Long
            reg = 0

            WriteRegister(13, reg, "REGSET_C1201 set_exact_freq_mode")

        Else
            Dim reg As Long
            reg = channels_per_bnd
            set_exact_freq_mode = WriteRegister(12, reg, "REGSET_C1201 set_exact_freq_mode")
        End If

    End Function


    Public Function get_exact_freq_mode(ByRef channels_per_bnd As Long) As Boolean

        get_exact_freq_mode = getlng(12, 24, 0, channels_per_bnd)

    End Function


    Public Function get_mixer_buffer_gain(ByRef mixer_gain_bits As Long) As Boolean


        ' The mixer gain is read from bits 8-9 of register 22, the register that
        ' set_vco_to_out_divider writes.
        get_mixer_buffer_gain = getlng(22, 2, 8, mixer_gain_bits)


    End Function
End Module
