''' <summary>
''' Controls a synthesiser chip's register fields through ReadRegister and WriteRegister:
''' charge-pump currents, PFD controls, integer and fractional dividers, R divider, DSM mode, lock
''' detect and frequency ramp. Public functions set or get one field each and return True on
''' success. Most setters read the whole register, replace one bit field with readmodwr_bitstr and
''' write the word back, so other fields in the same register keep their values. The divider and
''' ramp registers are written whole. Range errors are shown with MsgBox and return False without
''' writing. Ramp_Update, Ramp_Trigger and Ramp_Stop sequence registers 20 and 27 to start, pulse
''' and stop a ramp.
''' </summary>
Public Module Mod_REGSET_701
    Public USBSERNO As String

    Const MODULE_NAME As String = "REGSET_701"

    '==========================================================================================================================
    ' Leakage Setting
    ' Register 8

    Public Function set_leak(ByVal leakage As Integer) As Boolean
        ' Accepts leakage from -15 to 15, and its sign chooses which of two 4-bit fields of
        ' register 8 receives the magnitude.
        Dim ret_val As Boolean = True
        Dim rdbk_val As Long
        Dim write_val As Long
        Dim absleak As Integer

        ' SET 701CP0T1_CP_Prog Pump current and LEAK value 0 to 15 
        absleak = Math.Abs(leakage)
        ' A magnitude of 16 or more sets ret_val False, so the read and write below are skipped
        ' and the chip is left unchanged.
        If absleak >= 16 Then
            MsgBox("set_leak: Requested leakage of " & leakage & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If

        If ret_val Then ret_val = ReadRegister(8, rdbk_val, "set_leak Read ")

        ' A non-negative value goes into bits 8-11 with bits 12-15 cleared, and a negative one
        ' goes into bits 12-15 with bits 8-11 cleared; e.g. 5 gives 5 and 0, and -3 gives 0 and 3.
        Dim chrg_pump_mode As Integer
        Dim leak_bits As Integer
        If leakage >= 0 Then
            chrg_pump_mode = absleak
            leak_bits = 0
        Else
            chrg_pump_mode = 0
            leak_bits = absleak
        End If
        ' Both fields are patched into the same readback word in turn, so one write updates both
        ' while the other bits of register 8 keep their read values.
        write_val = readmodwr_bitstr(rdbk_val, 8, 4, chrg_pump_mode)
        write_val = readmodwr_bitstr(write_val, 12, 4, leak_bits)

        If ret_val Then ret_val = WriteRegister(8, write_val, "set_leak Write ")

        set_leak = ret_val
    End Function

    '==========================================================================================================================
    ' uU254 Current
    ' Register 7
    Public Function set_upI(ByVal setting As Integer) As Boolean
        ' Writes the 5-bit field at bits 0-4 of register 7 and leaves the bits 5-9 used by set_dnI
        ' as read; -1 is accepted as shorthand for the maximum, 31.
        Dim ret_val As Boolean = True

        ' SET 701CP0T0_U254_ISEL 0 to 31
        If setting > 31 Then
            MsgBox("set_upI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If
        If setting = -1 Then setting = 31

        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(7, rdbk_val, "set_upI Read ")

        Dim write_val As Long = readmodwr_bitstr(rdbk_val, 0, 5, setting)

        If ret_val Then ret_val = WriteRegister(7, write_val, "set_upI Write ")

        set_upI = ret_val
    End Function

    Public Function get_upI(ByRef setting As Integer) As Boolean
        ' Extracts bits 0-4 of register 7; e.g. a readback of &HC3 (195) gives 195 And 31 = 3.
        ' Check the returned flag before using setting.
        Dim ret_val As Boolean = True

        Dim isel As Long
        Dim rdbk_val As Long

        If ret_val Then ret_val = ReadRegister(7, rdbk_val, "get_upI Read ")

        Dim setting_r As Long = CType(&H1F, Long)
        setting_r = shl(setting_r, 0)
        isel = shr(rdbk_val And setting_r, 0)

        setting = CInt(isel)

        get_upI = ret_val
    End Function

    '==========================================================================================================================
    ' d254 Current
    ' Register 7
    Public Function set_dnI(ByVal setting As Integer) As Boolean
        ' Same scheme as set_upI, but for the 5-bit field at bits 5-9 of register 7, so writing
        ' either current preserves the other.
        Dim ret_val As Boolean = True

        ' SET 701CP0T0_D254_ISEL 0 to 31
        If setting > 31 Then
            MsgBox("set_dnI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If
        If setting = -1 Then setting = 31

        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(7, rdbk_val, "set_dnI Read ")

        Dim write_val As Long = readmodwr_bitstr(rdbk_val, 5, 5, setting)

        If ret_val Then ret_val = WriteRegister(7, write_val, "set_dnI Write ")

        set_dnI = ret_val
    End Function

    Public Function get_dnI(ByRef setting As Integer) As Boolean
        ' The mask &H1F shifted left by 5 is &H3E0; for a readback of &HC3, 195 And &H3E0 = 192,
        ' which shifted right by 5 gives 6.
        Dim ret_val As Boolean = True

        Dim isel As Long
        Dim rdbk_val As Long

        If ret_val Then ret_val = ReadRegister(7, rdbk_val, "get_upI Read ")

        Dim setting_r As Long = CType(&H1F, Long)
        setting_r = shl(setting_r, 5)
        isel = shr(rdbk_val And setting_r, 5)

        setting = CInt(isel)

        get_dnI = ret_val
    End Function


    '==========================================================================================================================
    'REGISTER 6

    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean
        ' The PFD delay is the 3-bit field at bits 0-2 of register 6, hence the upper limit of 7.
        Dim ret_val As Boolean = True

        ' SET PFD Delay
        If setting > 7 Then
            MsgBox("set_pfd_dly : Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If

        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(6, rdbk_val, "set_pfd_dly Read ")

        Dim write_val As Long = readmodwr_bitstr(rdbk_val, 0, 3, setting)

        If ret_val Then ret_val = WriteRegister(6, write_val, "set_pfd_dly Write ")

        set_pfd_dly = ret_val
    End Function


    '==========================================================================================================================
    'REGISTER 5

    Public Function set_pfd_upen(ByVal en_disb As Boolean) As Boolean
        ' CLng of a Boolean gives -1 for True and 0 for False; readmodwr_bitstr masks that to the
        ' field width, so True becomes a 1 in bit 1 of register 5.
        Dim ret_val As Boolean = True

        ' SET PFD UPEN Set that the UP flag of the PFD is enabled.
        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(5, rdbk_val, "set_pfd_upen Read ")

        Dim write_val As Long = readmodwr_bitstr(rdbk_val, 1, 1, CLng(en_disb))

        If ret_val Then ret_val = WriteRegister(5, write_val, "set_pfd_upen Write ")

        set_pfd_upen = ret_val
    End Function

    Public Function set_pfd_dnen(ByVal en_disb As Boolean) As Boolean
        ' Same as set_pfd_upen, but for bit 2 of register 5.
        Dim ret_val As Boolean = True

        ' SET PFD DNEN Set that the DN flag of the PFD is enabled.
        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(5, rdbk_val, "set_pfd_dnen Read ")

        Dim write_val As Long = readmodwr_bitstr(rdbk_val, 2, 1, CLng(en_disb))

        If ret_val Then ret_val = WriteRegister(5, write_val, "set_pfd_dnen Write ")

        set_pfd_dnen = ret_val
    End Function

    '==========================================================================================================================
    ' Nint Register
    Public Function set_Nint(ByVal Nint As Long) As Boolean
        ' A rejected value skips the write, so register 15 keeps its previous divider.
        Dim ret_val As Boolean = True

        ' Accepts 32 to 2^24 - 1 inclusive. The value is written whole, without read-modify-write.
        If Nint >= (2 ^ 24) Or Nint < 32 Then
            MsgBox("set_Nint : Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If

        If ret_val Then ret_val = WriteRegister(15, Nint, "set_Nint Write ")

        set_Nint = ret_val
    End Function

    Public Function get_Nint(ByRef setting As Long) As Boolean
        ' Returns the low 24 bits of register 15, the same width set_Nint accepts.
        Dim ret_val As Boolean = True

        Dim int_div As Long
        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(15, rdbk_val, "get_Nint Read ")

        Dim setting_r As Long = CType(&HFFFFFF, Long)
        setting_r = shl(setting_r, 0)
        int_div = shr(rdbk_val And setting_r, 0)

        setting = int_div
        get_Nint = ret_val
    End Function

    ' chip ID 

    Public Function get_chipID(ByRef setting As Long) As Boolean
        ' Reads register 0 and keeps its low 24 bits; get_chipsummary prints this value in hex.
        Dim ret_val As Boolean = True

        Dim chip_id As Long
        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(0, rdbk_val, "get_Nint Read ")

        Dim setting_r As Long = CType(&HFFFFFF, Long)
        setting_r = shl(setting_r, 0)
        chip_id = shr(rdbk_val And setting_r, 0)
        setting = chip_id
        get_chipID = ret_val
    End Function

    '==========================================================================================================================
    ' Nfrac Register
    Public Function set_Nfrac(ByVal frac As Double) As Boolean
        ' Converts a fraction in [0, 1) to a 24-bit fixed-point count of 2^-24 steps and writes it
        ' whole to register 16; e.g. 0.25 gives 2^24 * 0.25 = 4194304 (&H400000).
        Dim ret_val As Boolean = True

        If frac >= 1 Or frac < 0 Then
            MsgBox("set_Nfrac : Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If

        ' CType to Long rounds to the nearest integer rather than truncating, so a fraction just
        ' under 1, such as 0.99999999 (16777215.83 scaled), becomes 2^24 and is caught by the
        ' check below.
        Dim proper_fix As Long = CType((2 ^ 24) * frac, Long)

        If proper_fix >= (2 ^ 24) Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            ret_val = False
        End If

        If ret_val Then ret_val = WriteRegister(16, proper_fix, "set_Nfrac Write ")

        set_Nfrac = ret_val
    End Function

    Public Function get_Nfrac(ByRef frac As Double) As Boolean
        ' Inverse of set_Nfrac: the 24-bit count divided by 2^24, so &H400000 reads back as 0.25.
        ' Because of the rounding on write, a value read back can differ from the requested one by
        ' up to 2^-25.
        Dim ret_val As Boolean = True

        Dim proper_fix As Long
        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(16, rdbk_val, "get_Nfrac Read ")

        Dim setting_r As Long = CType(&HFFFFFF, Long)
        setting_r = shl(setting_r, 0)
        proper_fix = shr(rdbk_val And setting_r, 0)

        frac = proper_fix / (2 ^ 24)
        get_Nfrac = ret_val
    End Function
    '==========================================================================================================================
    'REGISTER 4 - Ndutyext
    Public Function set_Ndutyext(ByVal on_offb As Boolean) As Boolean
        ' Single-bit field at bit 0 of register 4, using the same -1/0 to 1/0 masking as
        ' set_pfd_upen.
        Dim ret_val As Boolean = True

        Dim rdbk_val As Long
        If ret_val Then ret_val = ReadRegister(4, rdbk_val, "set_Ndutyext Read ")

        Dim write_val As Long = readmodwr_bitstr(rdbk_val, 0, 1, CLng(on_offb))

        If ret_val Then ret_val = WriteRegister(4, write_val, "set_Ndutyext Write ")

        set_Ndutyext = ret_val
    End Function

    ' turn on/off DSM function
    Public Function set_dsm_on(ByVal on_offb As Boolean) As Boolean
        ' Bit 13 of register 1 switches the DSM. Switching it off also sets the bypass bit
        ' (register 18 bit 3), and the function then returns the result of that second write.
        set_dsm_on = CBool(setbit(1, 1, 13, on_offb))
        If on_offb = False Then
            set_dsm_on = set_dsm_byp(True)
        End If
    End Function

    ' get dsm on/off
    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean
        get_dsm_on = getbit(1, 1, 13, setting)
    End Function

    ' Setup DSM Bypass
    Public Function set_dsm_byp(ByVal byp As Boolean) As Boolean
        ' Register 18 bit 3; get_chipsummary combines this with the DSM on bit to choose between
        ' fractional and integer mode.
        set_dsm_byp = CBool(setbit(18, 1, 3, byp))
    End Function

    ' Get DSM Bypass setting
    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean
        get_dsm_byp = getbit(18, 1, 3, setting)
    End Function

    Public Function set_dsm_type(ByVal dsmtype As Integer) As Boolean
        ' Two-bit field at bits 8-9 of register 18, so values 0 to 3; -1 selects 3 through setlng.
        set_dsm_type = CBool(setlng(18, 2, 8, 3, dsmtype))
    End Function

    Public Function get_dsm_type(ByRef setting As Integer) As Boolean
        Dim rdbk_val As Long
        get_dsm_type = CBool(getlng(18, 2, 8, rdbk_val))
        setting = CInt(rdbk_val)
    End Function

    ' R Divider
    Public Function set_RdivAndUseOrNot(ByVal Rint As Long) As Boolean
        ' The R divider is the 14-bit field at bits 0-13 of register 3, limited to 2^14 - 1 =
        ' 16383; -1 selects that maximum.
        set_RdivAndUseOrNot = CBool(setlng(3, 14, 0, ((2 ^ 14) - 1), Rint))
    End Function

    Public Function get_Rint(ByRef setting As Long) As Boolean
        get_Rint = CBool(getlng(3, 14, 0, setting))
    End Function
    '==========================================================================================================================
    ' Get Algorithmic Lock Detect Status
    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean
        ' Bit 0 of register 31; both Ramp_Update and get_chipsummary read lock state through this
        ' function.
        get_lockstatus = getbit(31, 1, 0, locked)
    End Function

    '==========================================================================================================================
    ' Generic Chip Get Commands
    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0) As String

        ' The getters' success flags are ignored here, so the report shows whatever values they
        ' returned.
        Dim islocked As Boolean
        Dim dsm_on, dsm_byp As Boolean
        Dim Nfrac, totaldiv As Double
        Dim Nint As Long
        Dim Rint As Long
        Dim chipID As Long
        get_chipID(chipID)
        get_dsm_on(dsm_on)
        get_dsm_byp(dsm_byp)
        get_Nint(Nint)
        get_Nfrac(Nfrac)
        get_Rint(Rint)
        get_chipsummary = ""

        get_chipsummary &= "Chip ID: " & Hex(chipID) & vbCrLf
        ' On and not bypassed uses Nint + Nfrac, and on and bypassed uses Nint alone. Off and
        ' bypassed also uses Nint. With both bits clear, no mode line is added and totaldiv stays
        ' 0.
        If (dsm_on = True) And (dsm_byp = False) Then
            totaldiv = Nint + Nfrac
            get_chipsummary &= "Mode: Fractional (N=" & totaldiv & ")" & vbCrLf
        End If
        If (dsm_on = True) And (dsm_byp = True) Then
            totaldiv = Nint
            get_chipsummary &= "Mode: Integer (N=" & totaldiv & ") - Fractional on in background w/ Nfrac=" & Nfrac & vbCrLf
        End If
        If (dsm_on = False) And (dsm_byp = True) Then
            totaldiv = Nint
            get_chipsummary &= "Mode: Integer (N=" & totaldiv & ")" & vbCrLf
        End If
        ' An xtal_estimate of 0, the default, means the crystal is unknown. Otherwise the
        ' frequency is totaldiv * xtal / Rint in MHz; e.g. Nint 100, Nfrac 0.25, xtal 10e6 and
        ' Rint 1 give 1002.500 MHz, with a PFD frequency of 10.000 MHz.
        If (xtal_estimate = 0) Then
            get_chipsummary &= "Synth Freq:  Unavailable (Xtal unspecified)" & vbCrLf
            get_chipsummary &= "Ref   Freq:  Unavailable (Xtal unspecified)" & vbCrLf
        Else
            get_chipsummary &= "Synth Freq:  " & Format(totaldiv * xtal_estimate / Rint / (10 ^ 6), "0.000") & "MHz " & vbCrLf
            get_chipsummary &= "PFD   Freq:  " & Format(xtal_estimate / Rint / (10 ^ 6), "0.000") & "MHz " & vbCrLf
        End If

        get_lockstatus(islocked)
        If islocked = True Then
            get_chipsummary &= "Lock: Detected" & vbCrLf
        Else
            get_chipsummary &= "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If

    End Function


    ' generic read modify write command
    ' shorthand version as you generally shouldn't read from this type chip
    Private Function readmodwr_bitstr(ByVal originalbits As Long, ByVal popoffset As Integer, ByVal popwidth As Integer, ByVal popbits As Long) As Long
        ' Clears a popwidth-bit field at popoffset in originalbits and inserts the low popwidth
        ' bits of popbits there. E.g. originalbits &H1234, offset 4, width 4, popbits 9: mask
        ' &HF0, cleared word &H1204, inserted &H90, result &H1294.
        Dim valuet As Long
        Dim modifybits As Long
        Dim targetbits As Long

        ' Mask out the output word
        valuet = CType((2 ^ popwidth) - 1, Long)
        valuet = shl(valuet, CByte(popoffset))
        ' Inverting the shifted mask keeps every bit outside the field, so only the target field
        ' is cleared.
        valuet = Not (valuet)
        modifybits = originalbits And valuet

        ' RAM word will be null, mask to target value
        valuet = CType((2 ^ popwidth) - 1, Long)
        targetbits = popbits And valuet

        ' OR result together to get final value
        readmodwr_bitstr = modifybits Or shl(targetbits, CByte(popoffset))

    End Function

    ' =============================================================================
    Public Function set_uptrim(ByVal setting As Integer) As Boolean
        ' Register 8 bits 0-3; set_dntrim uses bits 4-7 of the same register, and set_leak uses
        ' bits 8-15.
        set_uptrim = CBool(setlng(8, 4, 0, 15, setting))
    End Function

    Public Function set_dntrim(ByVal setting As Integer) As Boolean
        set_dntrim = CBool(setlng(8, 4, 4, 15, setting))
    End Function

    Public Function set_pfd_dnforce(ByVal en_disb As Boolean) As Boolean
        ' Two separate read-modify-writes on register 9: bit 0 takes en_disb, then bit 1 is set.
        ' set_pfd_upforce writes bit 0 the same way but clears bit 1. The result is True only if
        ' both writes succeed.
        Dim bitpos As Long = 0
        Dim trg As Boolean = CBool(setbit(9, 1, bitpos, en_disb))
        bitpos = 1
        Dim rst As Boolean = CBool(setbit(9, 1, bitpos, True))
        set_pfd_dnforce = trg And rst
    End Function
    ' =============================================================================
    Public Function set_pfd_upforce(ByVal en_disb As Boolean) As Boolean
        Dim bitpos As Long = 0
        Dim trg As Boolean = CBool(setbit(9, 1, bitpos, en_disb))
        bitpos = 1
        Dim rst As Boolean = CBool(setbit(9, 1, bitpos, False))
        set_pfd_upforce = trg And rst
    End Function

    Public Function set_pfd_invert(ByVal invert As Boolean) As Boolean
        ' Bit 0 of register 5, next to the enable bits 1 and 2 written by set_pfd_upen and
        ' set_pfd_dnen.
        set_pfd_invert = CBool(setbit(5, 1, 0, invert))
    End Function

    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean
        get_pfd_invert = getbit(5, 1, 0, invert)
    End Function

    '  generic bit read/write functions
    Private Function getbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef bitval As Boolean) As Boolean

        'READBACK REGISTER
        Dim ret_val As Boolean = True
        ' Reports True when any bit in the BITWIDTH-wide field at BITOFFSET is set; every caller
        ' here uses a width of 1.
        Dim READBACKWORD As Long

        If ret_val Then ret_val = ReadRegister(CByte(REGADDR), READBACKWORD, "readbit Read ")

        Dim BITMASK As Long = CType((2 ^ BITWIDTH) - 1, Long)
        BITMASK = shl(BITMASK, CByte(CInt(BITOFFSET)))

        bitval = shr(READBACKWORD And BITMASK, CByte(CInt(BITOFFSET))) <> 0

        getbit = ret_val
    End Function

    Private Function setbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal bitval As Boolean)
        ' Boolean counterpart of setlng: CLng(bitval) is -1 or 0, and readmodwr_bitstr masks it to
        ' the field width, so True fills the whole field with ones.
        Dim ret_val As Boolean = True
        Dim READBACKWORD As Long

        If ret_val Then ret_val = ReadRegister(CByte(REGADDR), READBACKWORD, "setbit Read ")

        Dim WRITEWORD As Long = readmodwr_bitstr(READBACKWORD, CInt(BITBASE), CInt(BITWIDTH), CLng(bitval))

        If ret_val Then ret_val = WriteRegister(CByte(REGADDR), WRITEWORD, "setbit Write ")

        setbit = ret_val
    End Function
    '  generic long read/write functions
    Private Function getlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef longval As Long)
        ' Returns the field as a plain number, shifted down to bit 0, for multi-bit fields such as
        ' the DSM type and the R divider.
        Dim ret_val As Boolean = True
        Dim READBACKWORD As Long

        If ret_val Then ret_val = ReadRegister(CByte(REGADDR), READBACKWORD, "readlng Read ")

        Dim BITMASK As Long = CType((2 ^ BITWIDTH) - 1, Long)
        BITMASK = shl(BITMASK, CByte(CInt(BITOFFSET)))

        longval = shr(READBACKWORD And BITMASK, CByte(CInt(BITOFFSET)))

        getlng = ret_val
    End Function

    Private Function setlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal MAXVAL As Long, ByVal setting As Long)
        ' Rejects values above MAXVAL and treats -1 as MAXVAL; the -1 substitution comes after the
        ' range check, which -1 already passes.
        Dim ret_val As Boolean = True

        If setting > MAXVAL Then
            MsgBox("set_dntrim : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            ret_val = False
        End If

        If setting = -1 Then setting = MAXVAL

        Dim READBACKWORD As Long
        If ret_val Then ret_val = ReadRegister(CByte(REGADDR), READBACKWORD, "setlng Read ")

        Dim WRITEWORD As Long = readmodwr_bitstr(READBACKWORD, CInt(BITBASE), CInt(BITWIDTH), setting)

        If ret_val Then ret_val = WriteRegister(CByte(REGADDR), WRITEWORD, "setlng Write ")

        setlng = ret_val
    End Function

    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean

        ' Bit 14 of register 1 (&H4000) is set or cleared directly, and the other bits, including
        ' the DSM on bit 13, keep their read values. ReadWriteRegister_Comment marks the start and
        ' the end with the result.
        ReadWriteRegister_Comment("REGSET_701 set_lockdet_en " & setting & " -- BEGIN --")
        Dim retbool As Boolean
        Dim rdback As Long
        retbool = ReadRegister(1, rdback, "")
        If setting Then
            rdback = rdback Or (1 << 14)
        Else
            rdback = rdback And Not (1 << 14)
        End If
        ' The write happens only after a successful read, so a word that was not read back is
        ' never written.
        If retbool Then retbool = WriteRegister(1, rdback, "")
        ReadWriteRegister_Comment("REGSET_701 set_lockdet_en " & setting & " -- END -- okay " & retbool)
        set_lockdet_en = retbool
    End Function
    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean
        Dim retbool As Boolean
        Dim readback As Long
        retbool = ReadRegister(1, readback, "REGSET_701 get_lockdet_en")
        readback = readback And CLng(1 << 14)
        ' Forcing setting to False on a failed read keeps a failed read from reporting lock detect
        ' as enabled.
        setting = (readback <> 0) And retbool
        get_lockdet_en = retbool
    End Function

    Public Function set_frac_register(ByVal frac As Long) As Boolean
        ' The result is False for an out-of-range value or a failed write, so Ramp_Update's chain
        ' stops at this step.
        Dim ret_val As Boolean = True
        ' Takes the raw 24-bit count that set_Nfrac would compute, e.g. &H400000 for a fraction of
        ' 0.25, and writes it whole to register 16.
        If frac > &HFFFFFF Then
            MsgBox("wrong frac register value")
            ret_val = False
        End If
        If ret_val Then ret_val = WriteRegister(16, frac, "REGSET_701 set_frac_register")
        set_frac_register = ret_val
    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean
        ' Returns the whole register 16 word, without the 24-bit mask that get_Nfrac applies.
        get_frac_register = ReadRegister(16, frac, "REGSET_701 get_frac_register")
    End Function

    Public Function set_intg_register(ByVal intg As Long) As Boolean
        ' Raw write of register 15 with no range check, unlike set_Nint's limit of 32 to 2^24 - 1.
        set_intg_register = WriteRegister(15, intg, "REGSET_701 set_intg_register")
    End Function

    Public Function get_intg_register(ByRef intg As Long) As Boolean
        get_intg_register = ReadRegister(15, intg, "REGSET_701 get_intg_register")
    End Function

    Public Function Ramp_Stop() As Boolean
        Dim reg As Long
        Dim readback_reg As Long
        Dim res As Boolean = ReadRegister(20, reg, "REGSET_701 read SYNTH config reg and clear ramp_enable and ramp_trigg bits")
        ' &HFFFFFFF9 is an Integer literal (-7) that widens to Long with its sign, so the And
        ' clears only bits 1 and 2. These are the enable and trigger bits that Ramp_Trigger sets.
        ' The next line keeps just the low 24 bits.
        reg = reg And &HFFFFFFF9
        reg = reg And &HFFFFFF
        If res Then res = WriteRegister(20, reg, "REGSET_701 write SYNTH config reg")
        If res Then res = ReadRegister(27, readback_reg, "REGSET_701 read GPO config reg")
        ' Clears bits 8-10 of register 27, the field where Ramp_Update sets bit 10 for an external
        ' trigger.
        readback_reg = readback_reg And &HFFFFF8FF
        If res Then res = WriteRegister(27, readback_reg, "REGSET_701 write GPO config reg")

        Ramp_Stop = res
    End Function

    Public Function Ramp_Update(ByVal idiv_Reg As Long, ByVal fdiv_Reg As Long, ByVal StepSize_Reg As Long,
                                        ByVal NrOfSteps_Reg As Long, ByVal DwellTime_Reg As Long,
                                        ByVal DirectionDown As Boolean, ByVal SingleDirection As Boolean, ByVal SingleStep As Boolean,
                                        ByVal ExtTrigger As Boolean) As Boolean
        Dim reg As Long
        Dim readback_reg As Long
        Dim locked As Boolean
        ' Loads the start divider, step size, step count and optional dwell, then programs the
        ' mode bits in register 20 and the routing in register 27 before setting the enable bit.
        ' Each write runs only if every earlier step succeeded.
        Dim res As Boolean = set_intg_register(idiv_Reg)
        If res Then res = set_frac_register(fdiv_Reg)
        If res Then res = WriteRegister(21, StepSize_Reg, "REGSET_701 write step size reg")
        If res Then res = WriteRegister(22, NrOfSteps_Reg, "REGSET_701 write number of steps reg")
        ' A negative DwellTime_Reg means no dwell: register 23 is not written and bit 3 of
        ' register 20 is cleared below. E.g. -1 skips the write, while 0 or more writes it and
        ' sets bit 3.
        If DwellTime_Reg >= 0 Then
            If res Then res = WriteRegister(23, DwellTime_Reg, "REGSET_701 write dwell time reg")
        End If
        If res Then res = ReadRegister(20, reg, "REGSET_701 read SYNTH config reg")
        ' Mode bits in register 20: 3 dwell, 4 direction down, 5 external trigger, 6 single step
        ' and 7 single direction. The clearing masks are negative Integer literals that
        ' sign-extend to Long, so each clears only its one bit.
        If DwellTime_Reg >= 0 Then reg = reg Or &H8 Else reg = reg And &HFFFFFFF7
        If DirectionDown Then reg = reg Or &H10 Else reg = reg And &HFFFFFFEF
        If ExtTrigger Then reg = reg Or &H20 Else reg = reg And &HFFFFFFDF
        If SingleStep Then reg = reg Or &H40 Else reg = reg And &HFFFFFFBF
        If SingleDirection Then reg = reg Or &H80 Else reg = reg And &HFFFFFF7F
        If res Then res = WriteRegister(20, reg, "REGSET_701 set/clear mode parameters")
        If res Then res = ReadRegister(27, readback_reg, "REGSET_701 read GPO config reg")
        ' Bits 8-10 of register 27 are cleared, and bit 10 is set again only for an external
        ' trigger, so routing from an earlier call does not remain.
        readback_reg = readback_reg And &HFFFFF8FF
        If ExtTrigger Then readback_reg = readback_reg Or &H400
        If res Then res = WriteRegister(27, readback_reg, "REGSET_701 write GPO config reg")
        ' The enable bit 1 is written last, after the whole configuration is in place, so the ramp
        ' starts with the new settings.
        reg = reg Or &H2
        If res Then res = WriteRegister(20, reg, "REGSET_701 enable ramp")
        ' Lock status is read after a Sleep(10) pause. The result is True only when every write
        ' succeeded and bit 0 of register 31 reports lock.
        Sleep(10)
        If res Then res = get_lockstatus(locked)
        res = res And locked
        Ramp_Update = res
    End Function

    Public Function Ramp_Trigger() As Boolean
        Dim res As Boolean
        Dim reg As Long
        ' Sets enable bit 1, then raises and lowers trigger bit 2 in two further writes, giving a
        ' pulse on the trigger while enable stays set. Each write is skipped once an earlier one
        ' fails.
        res = ReadRegister(20, reg, "REGSET_701 read SYNTH config reg")
        reg = reg Or &H2
        If res Then res = WriteRegister(20, reg, "REGSET_701 enable ramp")
        reg = reg Or &H4
        If res Then res = WriteRegister(20, reg, "REGSET_701 set trigger ramp")
        reg = reg And &HFFFFFFFB
        If res Then res = WriteRegister(20, reg, "REGSET_701 clr trigger ramp")
        Ramp_Trigger = res
    End Function

    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        ' Reports the address used by set_frac_register and get_frac_register without accessing
        ' the chip.
        addr = 16
        get_frac_regaddr = True
    End Function

End Module
