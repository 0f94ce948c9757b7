' Reads and writes the fields of one synthesiser chip's registers. Most setters do a
' read-modify-write: read the register through ReadRegister, splice the new field into it with
' readmodwr_bitstr, then write it back, and skip the write if the read fails. Getters mask a field
' out of a register read and hand it back through a ByRef argument, while the Boolean return
' carries the register-access status. When automatic leakage is on, set_leak_auto, set_Nfrac and
' set_frac_register each call set_leak, which recomputes the leakage from the divider and the
' charge-pump currents read back from the chip. VCO commands are packed into register 5 together
' with a subregister number and a chip address.
Option Explicit On
Imports System.Math

Module Mod_REGSET_703

#Region "Variable Declarations"
    ''' <summary>
    ''' Prefix for the log tags passed to the register read and write calls and to
    ''' ReadWriteRegister_Comment.
    ''' </summary>
    Const MODULE_NAME As String = "REGSET_703"
    Public USBSERNO As String 'Stores the USB Baseboard S/N.

    ''' <summary>
    ''' Shared state for automatic leakage: when True, set_leak ignores its argument and derives the
    ''' setting from leak_auto_cycles.
    ''' </summary>
    Dim leak_auto As Boolean
    ''' <summary>
    ''' Signed leakage target in VCO cycles; the sign chooses the down current (positive) or the up
    ''' current (zero or negative) in set_leak.
    ''' </summary>
    Dim leak_auto_cycles As Double

#End Region

#Region "Configuration Subs"

    ''' <summary>
    ''' Stores the automatic-leakage settings and, when enabling, writes the derived leakage at
    ''' once; the 0 passed to set_leak is overwritten in auto mode. Returns True whatever set_leak
    ''' reports.
    ''' </summary>
    Public Function set_leak_auto(ByVal on_offb As Boolean, ByVal VCOcycles As Double)
        leak_auto = on_offb
        leak_auto_cycles = VCOcycles
        If on_offb Then
            set_leak(0)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns the cached auto-leakage settings without touching the chip.
    ''' </summary>
    Public Function get_leak_auto(ByRef on_offb As Boolean, ByRef VCOcycles As Double)
        on_offb = leak_auto
        VCOcycles = leak_auto_cycles
        Return True
    End Function

    ''' <summary>
    ''' Writes register 9: the leakage magnitude goes into the 7-bit field at offset 14, and the
    ''' direction into the 2-bit field at offset 21 (0 off, 1 up, 2 dn). In manual mode the argument
    ''' is used as given; in auto mode it is replaced by a value computed from the current N, Nfrac
    ''' and pump current.
    ''' </summary>
    Public Function set_leak(ByVal leakage As Integer) As Boolean
        Dim leakage_shadow As Integer = leakage
        Dim Iset As Integer
        Dim nfrac As Double
        Dim n As Long
        Dim leakage_bitwritestring As Long
        Dim ii As Double
        Dim dsmon As Boolean

        If leak_auto Then
            ii = leak_auto_cycles
            get_Nfrac(nfrac)
            get_Nint(n)
            get_dsm_on(dsmon)
            ' With the delta-sigma modulator off, auto mode writes zero leakage with the direction
            ' set to off.
            If Not dsmon Then
                leakage_shadow = 0
            Else
                If ii > 0 Then
                    get_dnI(Iset)
                Else
                    get_upI(Iset)
                End If
                ' Example: 2 cycles, down current 100, Nint 50 and Nfrac 0.25 give 2*100*4/50.25 =
                ' 15.92, which rounds to 16.
                leakage_shadow = Round(ii * Iset * 4 / (n + nfrac), 0)
                ' Clamps at 127 and converts back to the cycles that 127 can give. Example: 20
                ' cycles, current 100 and N = 50 give 160, so ii = 50*127/400 = 15.875, which is
                ' reported, and the magnitude becomes 127 with the sign kept.
                If Abs(leakage_shadow) > 127 Then
                    ii = Sign(leakage_shadow) * (n + nfrac) * 127 / (4 * Iset)
                    MsgBox("Cannot achieve a high enough leakage offset with this current setting. Setting leakage to max of 127, or " & ii & " cycles.")
                    If ii > 0 Then
                        leakage_shadow = 127
                    Else
                        leakage_shadow = -127
                    End If
                End If
            End If
        End If

        Dim localstatus As Boolean = True
        Dim regrd As Long

        Dim leakage_bitread As Integer
        leakage_bitread = Abs(leakage_shadow)

        ' Only a manual request can reach this check, because the auto path clamps to 127. On
        ' rejection the read and the write are both skipped, and False is returned.
        If leakage_bitread >= 128 Then
            MsgBox("set_leak: Requested leakage of " & leakage_shadow & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If

        If localstatus Then localstatus = ReadRegister(9, regrd, "set_leak Read ")

        ' Only the magnitude is written here; the sign is carried by the direction code set just
        ' below.
        leakage_bitwritestring = readmodwr_bitstr(regrd, 14, 7, leakage_bitread)
        If leakage_shadow = 0 Then
            leakage_bitwritestring = readmodwr_bitstr(leakage_bitwritestring, 21, 2, 0) 'Set the "_off" bit
        ElseIf leakage_shadow > 0 Then
            leakage_bitwritestring = readmodwr_bitstr(leakage_bitwritestring, 21, 2, 1) 'Set the "up" bit
        Else
            leakage_bitwritestring = readmodwr_bitstr(leakage_bitwritestring, 21, 2, 2) 'Set the "dn" bit
        End If

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(9, leakage_bitwritestring, "set_leak Write ")

        Return localstatus
    End Function

    ''' <summary>
    ''' Writes the up current into bits 7 to 13 of register 9. A setting of -1 means the full-scale
    ''' value 0x7F. Other negative values are not rejected; readmodwr_bitstr masks them to 7 bits,
    ''' so -2 becomes 126.
    ''' </summary>
    Public Function set_upI(ByVal setting As Integer) As Boolean
        Dim setting_shadow As Integer = setting

        Dim localstatus As Boolean = True
        Dim regrd As Long, reg_bits, writeval As Long
        If setting > 127 Then
            MsgBox("set_upI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If

        If setting_shadow = -1 Then
            setting_shadow = &H7F 'set all bits in the field
        End If

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(9, regrd, "set_upI Read ")

        writeval = readmodwr_bitstr(regrd, 7, 7, setting_shadow)

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(9, writeval, "set_upI Write ")

        Return localstatus

    End Function
    ''' <summary>
    ''' Extracts the 7-bit up-current field at offset 7 of register 9, the same field set_upI
    ''' writes.
    ''' </summary>
    Public Function get_upI(ByRef setting As Integer) As Boolean

        Dim localstatus As Boolean = True
        Dim regrd As Long, readval, reg_bits As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(9, regrd, "get_upI Read ")

        reg_bits = &H7F
        reg_bits = shl(reg_bits, 7)
        readval = shr(regrd And reg_bits, 7)
        setting = readval

        Return localstatus

    End Function

    ''' <summary>
    ''' Same scheme as set_upI, but for the down-current field in bits 0 to 6 of register 9.
    ''' </summary>
    Public Function set_dnI(ByVal setting As Integer) As Boolean
        Dim setting_shadow As Integer = setting
        Dim localstatus As Boolean = True
        Dim regrd As Long, reg_bits, writeval As Long
        If setting > 127 Then
            MsgBox("set_dnI : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If

        If setting_shadow = -1 Then
            setting_shadow = &H7F 'set all bits in the field
        End If

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(9, regrd, "set_dnI Read ")

        writeval = readmodwr_bitstr(regrd, 0, 7, setting_shadow)

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(9, writeval, "set_dnI Write ")

        Return localstatus

    End Function
    ''' <summary>
    ''' Reads the 7-bit down-current field at offset 0 of register 9; set_leak uses it for positive
    ''' cycle targets.
    ''' </summary>
    Public Function get_dnI(ByRef setting As Integer) As Boolean

        Dim localstatus As Boolean = True
        Dim regrd As Long, readval, reg_bits As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(9, regrd, "get_upI Read ")

        reg_bits = &H7F
        reg_bits = shl(reg_bits, 0)
        readval = shr(regrd And reg_bits, 0)
        setting = readval

        Return localstatus

    End Function

    ''' <summary>
    ''' PFD delay lives in the 3-bit field at offset 0 of register 11, so settings 0 to 7 are
    ''' accepted.
    ''' </summary>
    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean
        Dim localstatus As Boolean = True
        Dim regrd As Long, reg_bits, writeval As Long
        If setting > 7 Then
            MsgBox("set_pfd_dly : Requested PFD Delay of " & setting & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(11, regrd, "set_pfd_dly Read ")

        writeval = readmodwr_bitstr(regrd, 0, 3, setting)

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(11, writeval, "set_pfd_dly Write ")

        Return localstatus

    End Function

    ''' <summary>
    ''' Bit 5 of register 11. A True argument converts to -1, and readmodwr_bitstr masks it down to
    ''' 1 for the 1-bit field.
    ''' </summary>
    Public Function set_pfd_upen(ByVal en_disb As Boolean) As Boolean
        Dim localstatus As Boolean = True
        Dim regrd As Long, reg_bits, writeval As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(11, regrd, "set_pfd_upen Read ")

        writeval = readmodwr_bitstr(regrd, 5, 1, en_disb)

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(11, writeval, "set_pfd_upen Write ")

        Return localstatus

    End Function

    ''' <summary>
    ''' Bit 6 of register 11, written the same way as set_pfd_upen.
    ''' </summary>
    Public Function set_pfd_dnen(ByVal en_disb As Boolean) As Boolean
        Dim localstatus As Boolean = True
        Dim regrd As Long, reg_bits, writeval As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(11, regrd, "set_pfd_dnen Read ")

        writeval = readmodwr_bitstr(regrd, 6, 1, en_disb)

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(11, writeval, "set_pfd_dnen Write ")

        Return localstatus

    End Function

    Public Function set_Nint(ByVal Nint As Long) As Boolean
        Dim localstatus As Boolean = True
        Dim readback As Long

        ' Accepts 16 through 2^24 - 1. The whole of register 3 is written rather than a
        ' read-modify-write, so any other bits in it are cleared.
        If Nint >= 2 ^ 24 Or Nint < 16 Then
            MsgBox("set_Nint : Requested integer divider setting of " & Nint & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If

        ' Register 3 holds the integer divider directly, and get_Nint reads it back through a
        ' 24-bit mask.
        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(3, Nint, "set_Nint Write ")

        Return localstatus
    End Function

    ''' <summary>
    ''' Returns the low 24 bits of register 3; set_leak and get_chipsummary take N from here.
    ''' </summary>
    Public Function get_Nint(ByRef setting As Long) As Boolean

        Dim localstatus As Boolean = True
        Dim regrd As Long, readval, reg_bits As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(3, regrd, "get_Nint Read ")

        reg_bits = &HFFFFFF
        reg_bits = shl(reg_bits, 0)
        readval = shr(regrd And reg_bits, 0)
        setting = readval

        Return localstatus

    End Function

    ''' <summary>
    ''' Reads the low 24 bits of register 0, which get_chipsummary prints in hex.
    ''' </summary>
    Public Function get_chipID(ByRef setting As Long) As Boolean

        Dim localstatus As Boolean = True
        Dim regrd As Long, readval, reg_bits As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(0, regrd, "get_Nint Read ")

        reg_bits = &HFFFFFF
        reg_bits = shl(reg_bits, 0)
        readval = shr(regrd And reg_bits, 0)
        setting = readval

        Return localstatus

    End Function

    ''' <summary>
    ''' Converts a fraction in [0, 1) to 24-bit fixed point and writes it to register 4. Example:
    ''' 0.25 * 2^24 = 4194304 (0x400000).
    ''' </summary>
    Public Function set_Nfrac(ByVal frac As Double) As Boolean
        Dim localstatus As Boolean = True
        Dim fraccalc As Long
        If frac >= 1 Or frac < 0 Then
            MsgBox("set_Nfrac : Requested frac divider setting of " & frac & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If
        ' CLng rounds to the nearest integer, so a fraction just below 1 can still round up to
        ' 2^24. For example, 1 - 2^-26 gives 16777215.75, which becomes 16777216; the check below
        ' catches that case.
        fraccalc = CLng(2 ^ 24 * frac)
        If fraccalc >= &H1000000 Then
            MsgBox("Problem in coverting frac to fixpt in set_Nfrac")
            localstatus = False
        End If

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(4, fraccalc, "set_Nfrac Write ")

        ' The auto leakage depends on N + Nfrac, so it is recomputed after every fractional
        ' change.
        If leak_auto Then
            set_leak(0)
        End If

        Return localstatus

    End Function

    ''' <summary>
    ''' Inverse of set_Nfrac: the 24-bit register value divided by 2^24, so 0x400000 reads back as
    ''' 0.25.
    ''' </summary>
    Public Function get_Nfrac(ByRef frac As Double) As Boolean

        Dim localstatus As Boolean = True
        Dim regrd As Long, readval, reg_bits As Long

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(4, regrd, "get_Nfrac Read ")

        reg_bits = &HFFFFFF
        reg_bits = shl(reg_bits, 0)
        readval = shr(regrd And reg_bits, 0)
        frac = readval / &H1000000

        Return localstatus

    End Function

    Public Function set_dsm_on(ByVal on_offb As Boolean) As Boolean

        Return False
    End Function

    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean

        ' Bit 13 of register 6; getbit turns any nonzero field into True.
        get_dsm_on = getbit(6, 1, 13, setting)

    End Function


    ''' <summary>
    ''' The bypass mode is the 3-bit field at offset 5 of register 6, and code 1 means bypass.
    ''' Turning bypass off writes 0 only when the form's Frac Mode box is checked and the field
    ''' currently holds 1; otherwise the current code is written back unchanged.
    ''' </summary>
    Public Function set_dsm_byp(ByVal byp As Boolean) As Boolean
        Dim readval As Long

        If byp Then
            readval = 1
            set_dsm_byp = setlng(6, 3, 5, 7, readval)
        Else 'Need to turn off bypass for fractional operation to work, but only when Frac Mode is checked
            getlng(6, 3, 5, readval)
            If Frm_BelnoDex_Interface.CheckBox_Frac_Mode.Checked And readval = 1 Then
                set_dsm_byp = setlng(6, 3, 5, 7, 0)
            Else
                set_dsm_byp = setlng(6, 3, 5, 7, readval)
            End If
        End If

    End Function

    ''' <summary>
    ''' Only code 1 reports True; every other code, including those written by set_exact_freq_mode,
    ''' reports False.
    ''' </summary>
    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean
        Dim readval As Long

        get_dsm_byp = getlng(6, 3, 5, readval)

        If readval = 1 Then
            setting = True
        Else
            setting = False 'chip may be in auto but still working
        End If

    End Function

    Public Function set_dsm_type(ByVal dsmtype As Integer) As Boolean
        Return False
    End Function

    Public Function get_dsm_type(ByRef setting As Integer) As Boolean
        Return False
    End Function

    Public Function set_RdivAndUseOrNot(ByVal Rint As Long) As Boolean

        ' Writes the R divider into the field at offset 0 of register 2 through setlng, which
        ' rejects values above 0x3FFF and maps -1 to 0x3FFF.
        set_RdivAndUseOrNot = setlng(2, 24, 0, &H3FFF, Rint)

    End Function
    Public Function get_Rint(ByRef setting As Long) As Boolean

        ' Reads the 19-bit field at offset 0 of register 2.
        get_Rint = getlng(2, 19, 0, setting)

    End Function

    Public Function get_lockstatus(ByRef locked As Boolean) As Boolean
        ' Lock indicator is bit 1 of register 18.
        get_lockstatus = getbit(18, 1, 1, locked)
    End Function
    'Compute the expected Synth Freq and PFD freq from the xtal freq
    'given by the estimate

    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0) As String
        Dim dsmon As Boolean
        Dim dsmbyp, locked As Boolean
        Dim nfrac, N As Double
        Dim Nint, Rint, vco_df, chipID As Long
        get_chipID(chipID)
        get_dsm_on(dsmon) 'Fracmode
        get_dsm_byp(dsmbyp)
        get_Nint(Nint)
        get_Nfrac(nfrac)
        get_Rint(Rint)

        Dim chipinfostr As String = ""
        chipinfostr = chipinfostr & "Chip ID: " & Hex(chipID) & vbCrLf

        ' The = binds tighter than And, so this reads as dsmon And (dsmbyp = False). If both flags
        ' are False, no mode line is added and N stays 0.
        If dsmon And dsmbyp = False Then
            N = Nint + nfrac
            chipinfostr = chipinfostr & "Mode: Fractional (N=" & N & ")" & vbCrLf
        End If
        If dsmon And dsmbyp Then
            N = Nint
            chipinfostr = chipinfostr & "Mode: Integer (N=" & N & ") - Fractional on in background w/ Nfrac=" & nfrac & vbCrLf
        End If
        If dsmon = False And dsmbyp Then
            N = Nint 'Don't know Nfrac in this mode so don't support it
            chipinfostr = chipinfostr & "Mode: Integer (N=" & N & ")" & vbCrLf
        End If

        ' A zero crystal value is the default and means unknown. Otherwise, Synth = N * xtal / R
        ' and PFD = xtal / R; for example, xtal 50e6, R 1 and N 100.25 give 5012.500 MHz and
        ' 50.000 MHz.
        If xtal_estimate = 0 Then
            chipinfostr = chipinfostr & "Synth Freq:  Unavailable (Xtal unspecified)" & vbCrLf
            chipinfostr = chipinfostr & "Ref   Freq:  Unavailable (Xtal unspecified)" & vbCrLf
        Else
            chipinfostr = chipinfostr & "Synth Freq:  " & Format(N * xtal_estimate / Rint / 1000000, "0.000") & "MHz " & vbCrLf
            chipinfostr = chipinfostr & "PFD   Freq:  " & Format(xtal_estimate / Rint / 1000000, "0.000") & "MHz " & vbCrLf
        End If
        Call get_lockstatus(locked)
        If locked Then
            chipinfostr = chipinfostr & "Lock: Detected" & vbCrLf
        Else
            chipinfostr = chipinfostr & "Lock: NOT FOUND by internal lock-detect (WARN)" & vbCrLf
        End If
        Return chipinfostr
    End Function

    ''' <summary>
    ''' Clears popwidth bits at popoffset in originalbits and drops in popbits, truncating popbits
    ''' to the field width. Example: original 0xFFFF, offset 7, width 7, value 5: the mask is
    ''' 0x3F80, clearing gives 0xC07F, and OR-ing 5 shifted by 7 (0x280) yields 0xC2FF.
    ''' </summary>
    Private Function readmodwr_bitstr(ByVal originalbits As Long, ByVal popoffset As Integer, ByVal popwidth As Integer, ByVal popbits As Long) As Long
        Dim mask, remove, remove_offset_compensated, populated As Long

        mask = 2 ^ popwidth - 1
        mask = shl(mask, popoffset)
        remove = Not (mask)
        remove_offset_compensated = originalbits And remove 'Remove the bits to be modified
        mask = 2 ^ popwidth - 1
        populated = popbits And mask 'pop now contains the desired bits
        populated = shl(populated, popoffset)
        readmodwr_bitstr = remove_offset_compensated Or populated

    End Function

    ''' <summary>
    ''' Shows a message only; the function never assigns a result, so it returns False.
    ''' </summary>
    Public Function set_uptrim(ByVal setting As Integer) As Boolean

        MsgBox("set_uptrim Not available in this model of chip.")


    End Function
    Public Function set_dntrim(ByVal setting As Integer) As Boolean

        MsgBox("set_dntrim Not available in this model of chip.")


    End Function

    ''' <summary>
    ''' Force-down is bit 10 of register 11.
    ''' </summary>
    Public Function set_pfd_dnforce(ByVal en_disb As Boolean) As Boolean

        set_pfd_dnforce = setbit(11, 1, 10, en_disb) 'doing dn only for now
    End Function

    ''' <summary>
    ''' Force-up is bit 9 of register 11.
    ''' </summary>
    Public Function set_pfd_upforce(ByVal en_disb As Boolean) As Boolean

        set_pfd_upforce = setbit(11, 1, 9, en_disb)
    End Function
    ''' <summary>
    ''' Invert is bit 4 of register 11.
    ''' </summary>
    Public Function set_pfd_invert(ByVal invert As Boolean) As Boolean
        set_pfd_invert = setbit(11, 1, 4, invert)
    End Function
    Public Function get_pfd_invert(ByRef invert As Boolean) As Boolean
        get_pfd_invert = getbit(11, 1, 4, invert)
    End Function
    ''' <summary>
    ''' Reads REGADDR, masks BITWIDTH bits at BITOFFSET and converts the result to Boolean. Returns
    ''' the read status, while bitval is assigned either way.
    ''' </summary>
    Private Function getbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef bitval As Boolean)
        Dim regrd, bitmask As Long
        getbit = True
        If getbit Then getbit = ReadRegister(REGADDR, regrd, "readbit Read ")

        bitmask = 2 ^ BITWIDTH - 1
        bitmask = shl(bitmask, BITOFFSET)

        bitval = shr(regrd And bitmask, BITOFFSET)

    End Function

    ''' <summary>
    ''' Read-modify-write of a field in REGADDR. The write is skipped when the read fails, and the
    ''' result is the chained status.
    ''' </summary>
    Private Function setbit(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal bitval As Boolean)
        Dim regrd, writeval As Long

        setbit = True

        If setbit Then setbit = Generic_RW_Regs.ReadRegister(REGADDR, regrd, "setbit Read ")

        writeval = readmodwr_bitstr(regrd, BITBASE, BITWIDTH, bitval)

        If setbit Then setbit = Generic_RW_Regs.WriteRegister(REGADDR, writeval, "setbit Write ")

    End Function

    ''' <summary>
    ''' Same as getbit, but returns the field as a Long.
    ''' </summary>
    Private Function getlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITOFFSET As Long, ByRef longval As Long)
        Dim regrd, bitmask As Long
        getlng = True
        If getlng Then getlng = ReadRegister(REGADDR, regrd, "readlng Read ")

        bitmask = 2 ^ BITWIDTH - 1
        bitmask = shl(bitmask, BITOFFSET)

        longval = shr(regrd And bitmask, BITOFFSET)

    End Function

    ''' <summary>
    ''' Read-modify-write with a range check against MAXVAL; a setting of -1 means write MAXVAL. A
    ''' rejected setting skips both the read and the write.
    ''' </summary>
    Private Function setlng(ByVal REGADDR As Long, ByVal BITWIDTH As Long, ByVal BITBASE As Long, ByVal MAXVAL As Long, ByVal setting As Long)
        Dim setting_shadow As Long = setting
        Dim localstatus As Boolean = True
        Dim regrd, writeval As Long
        If setting > MAXVAL Then
            MsgBox("set_dntrim : Requested current of " & setting & " is outside the available settings for this synthesiser.")
            localstatus = False
        End If

        If setting_shadow = -1 Then
            setting_shadow = MAXVAL
        End If

        If localstatus Then localstatus = Generic_RW_Regs.ReadRegister(REGADDR, regrd, "setlng Read ")

        writeval = readmodwr_bitstr(regrd, BITBASE, BITWIDTH, setting_shadow)

        If localstatus Then localstatus = Generic_RW_Regs.WriteRegister(REGADDR, writeval, "setlng Write ")

        setlng = localstatus
    End Function

    ''' <summary>
    ''' Sets or clears bit 11 of register 7 by OR or AND NOT. The log lines around it bracket the
    ''' register traffic, and the write happens only if the read succeeded.
    ''' </summary>
    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean
        ReadWriteRegister_Comment(MODULE_NAME & " set_lockdet_en " & setting & " -- BEGIN --")
        Dim localstatus As Boolean
        Dim regdat As Long
        localstatus = ReadRegister(7, regdat)

        'set bit
        If setting Then
            regdat = (regdat Or 2 ^ 11)
        Else
            regdat = (regdat And (Not (2 ^ 11)))
        End If
        'write back
        If localstatus Then localstatus = WriteRegister(7, regdat)

        ReadWriteRegister_Comment(MODULE_NAME & " set_lockdet_en " & setting & " -- END -- okay " & localstatus)
        set_lockdet_en = localstatus
    End Function

    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean

        Dim localstatus As Boolean
        Dim regdat As Long
        localstatus = ReadRegister(7, regdat, MODULE_NAME & " get_lockdet_en")

        'bit 11 of register 7
        regdat = regdat And (2 ^ 11)

        ' A failed read reports the bit as False, whatever regdat holds.
        setting = regdat <> 0 And localstatus
        get_lockdet_en = localstatus
    End Function

    ''' <summary>
    ''' Accepts any 24-bit raw value, 0 to 0xFFFFFF, and returns False without writing if the value
    ''' is larger.
    ''' </summary>
    Public Function set_frac_register(ByVal frac As Long) As Boolean
        If frac > &HFFFFFFL Then
            MsgBox("wrong frac register value")
            Return False
        End If

        'bug in HW that can induce large disturbance if change Nfrac when output divider is acting
        If CURRENT_CHIP_INFO.REGSET = REGSET_87797 Then
            Call vco_setcap(0, False)
        End If


        ' The raw 24-bit register value is written without the fixed-point conversion of
        ' set_Nfrac. The function returns the write result.
        set_frac_register = WriteRegister(4, frac, MODULE_NAME & " set_frac_register")
        ' Recomputes the auto leakage for the new fraction, as set_Nfrac does.
        If leak_auto Then
            set_leak(0)
        End If

    End Function

    Public Function get_frac_register(ByRef frac As Long) As Boolean

        get_frac_register = ReadRegister(4, frac, MODULE_NAME & " get_frac_register")

    End Function

    ''' <summary>
    ''' Writes register 3 raw, without the 16 to 2^24 - 1 range check in set_Nint.
    ''' </summary>
    Public Function set_intg_register(ByVal intg As Long) As Boolean

        set_intg_register = WriteRegister(3, intg, MODULE_NAME & " set_intg_register")

    End Function

    Public Function get_intg_register(ByRef intg As Long) As Boolean
        get_intg_register = ReadRegister(3, intg, MODULE_NAME & " get_intg_register")

    End Function

    ''' <summary>
    ''' Reports register 4, the same address the fractional setters and getters use.
    ''' </summary>
    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        addr = 4
        get_frac_regaddr = True
    End Function

#End Region

#Region "VCO Control"
    ''' <summary>
    ''' The VCO chip address is the 3-bit field at offset 0 of register 5.
    ''' </summary>
    Private Function get_vco_chipaddr(ByRef chipaddr As Long) As Boolean
        Dim localstatus As Boolean = True

        If localstatus Then localstatus = getlng(5, 3, 0, chipaddr)

        get_vco_chipaddr = localstatus
    End Function

    ''' <summary>
    ''' Packs a VCO command as ((val &lt;&lt; 4) + reg) &lt;&lt; 3 + chip address, then writes it to
    ''' register 5. Example: val 5, reg 2, address 1 gives 82 and then 657. The fields are added,
    ''' not masked, so reg must fit 4 bits and the address 3 bits. An address of 99 means reuse the
    ''' one currently in register 5.
    ''' </summary>
    Public Function vco_write(ByVal val As Long, ByVal reg As Long, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim regwrite, chipadrr_in As Long

        If chipaddr = 99 Then get_vco_chipaddr(chipadrr_in) Else chipadrr_in = chipaddr

        regwrite = val

        regwrite = shl(regwrite, 4) + reg
        regwrite = shl(regwrite, 3) + chipadrr_in
        vco_write = WriteRegister(5, regwrite, MODULE_NAME & " vco_write")

    End Function

    Public Function vco_setcap(ByVal capsetting As Integer, ByVal openloop As Boolean, Optional ByVal chipaddr As Long = 99) As Boolean
        Dim vconum As Long
        Dim chipadrr_in, regval As Long
        If chipaddr = 99 Then get_vco_chipaddr(chipadrr_in) Else chipadrr_in = chipaddr

        If openloop Then
            ' The low bit of the value flags open loop, above the cap setting. Example: cap 3 in
            ' open loop gives 7, which packs to 896 plus the chip address under subregister 0.
            vconum = capsetting * 2 + 1
        Else
            vconum = capsetting * 2 + 0
        End If


        regval = vconum

        regval = shl(regval, 4) + 0
        regval = shl(regval, 3) + chipadrr_in
        vco_setcap = WriteRegister(5, regval, MODULE_NAME & " vco_setcap")

    End Function
    Public Function get_vco_to_ps_divider(ByRef val As Double) As Boolean
        Dim bitval As Integer
        ' Bit 17 of register 8. The Integer is passed to getbit's ByRef Boolean, so True comes
        ' back as -1, which the If treats as nonzero.
        get_vco_to_ps_divider = getbit(8, 1, 17, bitval)
        If bitval Then
            val = 2
        Else
            val = 1
        End If
    End Function
    ''' <summary>
    ''' Only ratios 1 and 2 map to the bit; any other value shows a message and returns False
    ''' without writing.
    ''' </summary>
    Public Function set_vco_to_ps_divider(ByRef val As Double) As Boolean
        If val = 2 Then
            set_vco_to_ps_divider = setbit(8, 1, 17, True)
        ElseIf val = 1 Then
            set_vco_to_ps_divider = setbit(8, 1, 17, False)
        Else
            MsgBox("Requested internal divide value is not supported in this chip")
            set_vco_to_ps_divider = False
        End If
    End Function
#End Region


    ''' <summary>
    ''' A count above 2^24 - 1 writes 0 to register 12 and returns False. Otherwise the count goes
    ''' to register 13, and a positive count also sets code 3 in the 3-bit mode field at offset 5 of
    ''' register 6.
    ''' </summary>
    Public Function set_exact_freq_mode(ByVal channels_per_bnd) As Boolean
        Dim regval As Long
        If channels_per_bnd > (2 ^ 24) - 1 Then
            set_exact_freq_mode = False
            regval = 0
            WriteRegister(12, regval, MODULE_NAME & " set_exact_freq_mode")
        Else
            regval = channels_per_bnd
            set_exact_freq_mode = WriteRegister(13, regval, MODULE_NAME & " set_exact_freq_mode")

            'Set the dsm_byp bit if exact freq mode not disabled
            If channels_per_bnd > 0 Then
                setlng(6, 3, 5, 7, 3)
            End If
        End If
    End Function
    Public Function get_exact_freq_mode(ByRef channels_per_bnd As Long) As Boolean
        Dim mode As Long
        'Get whether chip is using value written or from prev spifi
        get_exact_freq_mode = getlng(13, 14, 0, channels_per_bnd)
        getlng(6, 3, 5, mode)
        If mode <> 2 Then
            channels_per_bnd = 0
        End If
    End Function

End Module
