' Sends generic synthesizer register operations to the chip-specific module picked by
' CURRENT_CHIP_INFO.REGSET, so callers can set or read leak, upI/dnI, PFD, N and R divider, DSM,
' lock-detect, ramp and output-divider settings without knowing which register set is active. Each
' function reads CURRENT_CHIP_INFO.REGSET again on every call, so a change of the selected chip
' takes effect on the next call with no set-up here. Setters take their value by value. Getters
' take a ByRef argument that the chip module fills. The Boolean result reports success. An id not
' among the constants usually brings up a message box and returns False, while some operations
' treat chips lacking the feature as a successful no-op, and the ramp functions surround their
' work with comments written through ReadWriteRegister_Comment.
Option Strict On
Option Explicit On
Option Infer Off

''' <summary>
''' Has no state of its own; the only shared input is CURRENT_CHIP_INFO.REGSET, which must hold one
''' of the ids below before any function here can reach a chip module.
''' </summary>
Module Mod_REGSET_BELNODEX

    '-------------------------------------------------------------------------
    'REGSET IDS ---------------------------------------------------------------
    '-------------------------------------------------------------------------
    Public Const REGSET_700 As Integer = 1
    ''' <summary>
    ''' The ids are plain integers from 1 to 7, compared against CURRENT_CHIP_INFO.REGSET, so
    ''' changing a value here changes which module that chip's stored id routes to.
    ''' </summary>
    Public Const REGSET_78707 As Integer = 2
    ''' <summary>
    ''' REGSET_701 is 3 even though it sits after REGSET_78707, so the id order does not follow the
    ''' numbers in the constant names.
    ''' </summary>
    Public Const REGSET_701 As Integer = 3
    Public Const REGSET_87797 As Integer = 4
    Public Const REGSET_703 As Integer = 5
    Public Const REGSET_C1201 As Integer = 6
    ''' <summary>
    ''' Supporting another register set means a new constant here plus a new Case in every
    ''' dispatcher below; without that Case the new id lands in Case Else.
    ''' </summary>
    Public Const REGSET_E9301 As Integer = 7


    '-------------------------------------------------------------------------
    'Common Generic Functions
    '-------------------------------------------------------------------------


    'leak
    Public Function set_leak(ByVal setting As Integer) As Boolean
        ' Select Case matches the current id against the constants, and the ids are all distinct,
        ' so the order of the Case lines has no effect on which module is called.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_leak = Mod_REGSET_700.set_leak(setting)
            Case REGSET_78707 : set_leak = Mod_REGSET_78707.set_leak(setting)
            Case REGSET_87797 : set_leak = Mod_REGSET_87797.set_leak(setting)
            Case REGSET_701 : set_leak = Mod_REGSET_701.set_leak(setting)
            Case REGSET_703 : set_leak = Mod_REGSET_703.set_leak(setting)
            Case REGSET_C1201 : set_leak = Mod_REGSET_C1201.set_leak(setting)
            Case REGSET_E9301 : set_leak = Mod_REGSET_E9301.set_leak(setting)
            ' Reached for 0, for 8, or for any other unlisted id; the user sees a message box and
            ' the caller gets False, with nothing written to the chip.
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set leakage in AUTO mode
    Public Function set_leak_auto(ByVal on_offb As Boolean, Optional ByVal VCOcycles As Double = 7) As Boolean

        ' Only a request to enable auto mode is checked for support; a request to disable it on an
        ' unsupported chip shows no message.
        If on_offb Then

            Select Case CURRENT_CHIP_INFO.REGSET
                ' The empty Case lists the three ids that support auto leakage, so they skip the
                ' warning in Case Else.
                Case REGSET_87797, REGSET_C1201, REGSET_E9301
                Case Else
                    ' The warning only informs the user; it does not leave the function, so
                    ' execution still reaches the second Select below.
                    MsgBox("Auto leakage mode not supported for this synthesizer")
            End Select

        End If

        ' CBool makes the conversion of the chip module's result explicit, which Option Strict On
        ' requires when that result is not already Boolean.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_87797 : set_leak_auto = CBool(Mod_REGSET_87797.set_leak_auto(on_offb, VCOcycles))
            Case REGSET_C1201 : set_leak_auto = CBool(Mod_REGSET_C1201.set_leak_auto(on_offb, VCOcycles))
            Case REGSET_E9301 : set_leak_auto = CBool(Mod_REGSET_E9301.set_leak_auto(on_offb, VCOcycles))
        End Select

        ' When no Case above matched, the function variable was never assigned and still holds its
        ' default False, so unsupported chips return False whether or not the warning appeared.
        Return set_leak_auto

    End Function


    'upI
    Public Function set_upI(ByVal setting As Integer) As Boolean
        ' The setting is forwarded unchanged; any range checking is left to the chip module.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_upI = Mod_REGSET_700.set_upI(setting)
            Case REGSET_78707 : set_upI = Mod_REGSET_78707.set_upI(setting)
            Case REGSET_87797 : set_upI = Mod_REGSET_87797.set_upI(setting)
            Case REGSET_701 : set_upI = Mod_REGSET_701.set_upI(setting)
            Case REGSET_703 : set_upI = Mod_REGSET_703.set_upI(setting)
            Case REGSET_C1201 : set_upI = Mod_REGSET_C1201.set_upI(setting)
            Case REGSET_E9301 : set_upI = Mod_REGSET_E9301.set_upI(setting)
            ' The message text is shared by most dispatchers, so it does not say which operation
            ' failed.
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    ''' <summary>
    ''' The ByRef argument passes straight through, so the chip module writes into the caller's
    ''' variable; on the Case Else path that variable is left as it was, and the caller should check
    ''' the result before using it.
    ''' </summary>
    Public Function get_upI(ByRef setting As Integer) As Boolean
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_upI = Mod_REGSET_700.get_upI(setting)
            Case REGSET_78707 : get_upI = Mod_REGSET_78707.get_upI(setting)
            Case REGSET_87797 : get_upI = Mod_REGSET_87797.get_upI(setting)
            Case REGSET_701 : get_upI = Mod_REGSET_701.get_upI(setting)
            Case REGSET_703 : get_upI = Mod_REGSET_703.get_upI(setting)
            Case REGSET_C1201 : get_upI = Mod_REGSET_C1201.get_upI(setting)
            Case REGSET_E9301 : get_upI = Mod_REGSET_E9301.get_upI(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'dnI
    Public Function set_dnI(ByVal setting As Integer) As Boolean
        ' Mirrors set_upI exactly, with the same seven ids and the same Case Else handling.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_dnI = Mod_REGSET_700.set_dnI(setting)
            Case REGSET_78707 : set_dnI = Mod_REGSET_78707.set_dnI(setting)
            Case REGSET_87797 : set_dnI = Mod_REGSET_87797.set_dnI(setting)
            Case REGSET_701 : set_dnI = Mod_REGSET_701.set_dnI(setting)
            Case REGSET_703 : set_dnI = Mod_REGSET_703.set_dnI(setting)
            Case REGSET_C1201 : set_dnI = Mod_REGSET_C1201.set_dnI(setting)
            Case REGSET_E9301 : set_dnI = Mod_REGSET_E9301.set_dnI(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_dnI(ByRef setting As Integer) As Boolean
        ' Fills the caller's variable through the chip module, exactly as get_upI does.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_dnI = Mod_REGSET_700.get_dnI(setting)
            Case REGSET_78707 : get_dnI = Mod_REGSET_78707.get_dnI(setting)
            Case REGSET_87797 : get_dnI = Mod_REGSET_87797.get_dnI(setting)
            Case REGSET_701 : get_dnI = Mod_REGSET_701.get_dnI(setting)
            Case REGSET_703 : get_dnI = Mod_REGSET_703.get_dnI(setting)
            Case REGSET_C1201 : get_dnI = Mod_REGSET_C1201.get_dnI(setting)
            Case REGSET_E9301 : get_dnI = Mod_REGSET_E9301.get_dnI(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set PFD DLY
    Public Function set_pfd_dly(ByVal setting As Integer) As Boolean
        ' The Integer setting is passed unchanged, so its meaning and valid range are whatever the
        ' selected chip module accepts.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_pfd_dly = Mod_REGSET_700.set_pfd_dly(setting)
            Case REGSET_78707 : set_pfd_dly = Mod_REGSET_78707.set_pfd_dly(setting)
            Case REGSET_87797 : set_pfd_dly = Mod_REGSET_87797.set_pfd_dly(setting)
            Case REGSET_701 : set_pfd_dly = Mod_REGSET_701.set_pfd_dly(setting)
            Case REGSET_703 : set_pfd_dly = Mod_REGSET_703.set_pfd_dly(setting)
            Case REGSET_C1201 : set_pfd_dly = Mod_REGSET_C1201.set_pfd_dly(setting)
            Case REGSET_E9301 : set_pfd_dly = Mod_REGSET_E9301.set_pfd_dly(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set PFD_UPEN
    Public Function set_pfd_upen(ByVal setting As Boolean) As Boolean
        ' Takes a Boolean rather than a numeric level, and forwards it as is to the chip module.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_pfd_upen = Mod_REGSET_700.set_pfd_upen(setting)
            Case REGSET_78707 : set_pfd_upen = Mod_REGSET_78707.set_pfd_upen(setting)
            Case REGSET_87797 : set_pfd_upen = Mod_REGSET_87797.set_pfd_upen(setting)
            Case REGSET_701 : set_pfd_upen = Mod_REGSET_701.set_pfd_upen(setting)
            Case REGSET_703 : set_pfd_upen = Mod_REGSET_703.set_pfd_upen(setting)
            Case REGSET_C1201 : set_pfd_upen = Mod_REGSET_C1201.set_pfd_upen(setting)
            Case REGSET_E9301 : set_pfd_upen = Mod_REGSET_E9301.set_pfd_upen(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set PFD_DNEN
    Public Function set_pfd_dnen(ByVal setting As Boolean) As Boolean
        ' Companion to set_pfd_upen, with the same ids and the same failure path.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_pfd_dnen = Mod_REGSET_700.set_pfd_dnen(setting)
            Case REGSET_78707 : set_pfd_dnen = Mod_REGSET_78707.set_pfd_dnen(setting)
            Case REGSET_87797 : set_pfd_dnen = Mod_REGSET_87797.set_pfd_dnen(setting)
            Case REGSET_701 : set_pfd_dnen = Mod_REGSET_701.set_pfd_dnen(setting)
            Case REGSET_703 : set_pfd_dnen = Mod_REGSET_703.set_pfd_dnen(setting)
            Case REGSET_C1201 : set_pfd_dnen = Mod_REGSET_C1201.set_pfd_dnen(setting)
            Case REGSET_E9301 : set_pfd_dnen = Mod_REGSET_E9301.set_pfd_dnen(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function


    'Nint
    Public Function set_Nint(ByVal setting As Long) As Boolean
        ' N integer values are passed as Long, which is wider than the Integer used by the current
        ' and trim setters.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_Nint = Mod_REGSET_700.set_Nint(setting)
            Case REGSET_78707 : set_Nint = Mod_REGSET_78707.set_Nint(setting)
            Case REGSET_87797 : set_Nint = Mod_REGSET_87797.set_Nint(setting)
            Case REGSET_701 : set_Nint = Mod_REGSET_701.set_Nint(setting)
            Case REGSET_703 : set_Nint = Mod_REGSET_703.set_Nint(setting)
            Case REGSET_C1201 : set_Nint = Mod_REGSET_C1201.set_Nint(setting)
            Case REGSET_E9301 : set_Nint = Mod_REGSET_E9301.set_Nint(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_Nint(ByRef setting As Long) As Boolean
        ' The chip module writes the value through the ByRef Long; the caller's variable is
        ' untouched when the id is unknown.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_Nint = Mod_REGSET_700.get_Nint(setting)
            Case REGSET_78707 : get_Nint = Mod_REGSET_78707.get_Nint(setting)
            Case REGSET_87797 : get_Nint = Mod_REGSET_87797.get_Nint(setting)
            Case REGSET_701 : get_Nint = Mod_REGSET_701.get_Nint(setting)
            Case REGSET_703 : get_Nint = Mod_REGSET_703.get_Nint(setting)
            Case REGSET_C1201 : get_Nint = Mod_REGSET_C1201.get_Nint(setting)
            Case REGSET_E9301 : get_Nint = Mod_REGSET_E9301.get_Nint(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function


    'Nfrac - note N includes Nint and is capable of being a rational frac non-integer setting
    Public Function set_Nfrac(ByVal setting As Double) As Boolean
        ' Takes a Double, so a value such as 100.25 can be requested; the chip module decides how
        ' the fractional part is encoded.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_Nfrac = Mod_REGSET_700.set_Nfrac(setting)
            Case REGSET_78707 : set_Nfrac = Mod_REGSET_78707.set_Nfrac(setting)
            Case REGSET_87797 : set_Nfrac = Mod_REGSET_87797.set_Nfrac(setting)
            Case REGSET_701 : set_Nfrac = Mod_REGSET_701.set_Nfrac(setting)
            Case REGSET_703 : set_Nfrac = Mod_REGSET_703.set_Nfrac(setting)
            Case REGSET_C1201 : set_Nfrac = Mod_REGSET_C1201.set_Nfrac(setting)
            Case REGSET_E9301 : set_Nfrac = Mod_REGSET_E9301.set_Nfrac(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    'Nfrac - note N includes Nint and is capable of being a rational frac non-integer setting
    Public Function get_Nfrac(ByRef setting As Double) As Boolean
        ' Returns the value as a Double through the ByRef argument, so a caller can compare it
        ' directly against the value given to set_Nfrac.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_Nfrac = Mod_REGSET_700.get_Nfrac(setting)
            Case REGSET_78707 : get_Nfrac = Mod_REGSET_78707.get_Nfrac(setting)
            Case REGSET_87797 : get_Nfrac = Mod_REGSET_87797.get_Nfrac(setting)
            Case REGSET_701 : get_Nfrac = Mod_REGSET_701.get_Nfrac(setting)
            Case REGSET_703 : get_Nfrac = Mod_REGSET_703.get_Nfrac(setting)
            Case REGSET_C1201 : get_Nfrac = Mod_REGSET_C1201.get_Nfrac(setting)
            Case REGSET_E9301 : get_Nfrac = Mod_REGSET_E9301.get_Nfrac(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function


    'set Ndutyext
    Public Function set_Ndutyext(ByVal setting As Boolean) As Boolean
        ' REGSET_703 has no Case here, so for that id this call shows the message and returns
        ' False even though 703 is handled by the other dispatchers.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_Ndutyext = Mod_REGSET_700.set_Ndutyext(setting)
            Case REGSET_78707 : set_Ndutyext = Mod_REGSET_78707.set_Ndutyext(setting)
            Case REGSET_87797 : set_Ndutyext = Mod_REGSET_87797.set_Ndutyext(setting)
            Case REGSET_701 : set_Ndutyext = Mod_REGSET_701.set_Ndutyext(setting)
            Case REGSET_C1201 : set_Ndutyext = Mod_REGSET_C1201.set_Ndutyext(setting)
            Case REGSET_E9301 : set_Ndutyext = Mod_REGSET_E9301.set_Ndutyext(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Set DSM ON
    Public Function set_dsm_on(ByVal setting As Boolean) As Boolean
        ' The message text here and in the other DSM dispatchers names the function, unlike the
        ' generic message used elsewhere.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_dsm_on = Mod_REGSET_700.set_dsm_on(setting)
            Case REGSET_78707 : set_dsm_on = Mod_REGSET_78707.set_dsm_on(setting)
            Case REGSET_87797 : set_dsm_on = Mod_REGSET_87797.set_dsm_on(setting)
            Case REGSET_701 : set_dsm_on = Mod_REGSET_701.set_dsm_on(setting)
            Case REGSET_703 : set_dsm_on = Mod_REGSET_703.set_dsm_on(setting)
            Case REGSET_C1201 : set_dsm_on = Mod_REGSET_C1201.set_dsm_on(setting)
            Case REGSET_E9301 : set_dsm_on = Mod_REGSET_E9301.set_dsm_on(setting)
            Case Else : MsgBox("set_dsm_on - REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_dsm_on(ByRef setting As Boolean) As Boolean
        ' The caller's Boolean receives the chip's DSM on state; the return value only reports
        ' whether the read succeeded.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_dsm_on = Mod_REGSET_700.get_dsm_on(setting)
            Case REGSET_78707 : get_dsm_on = Mod_REGSET_78707.get_dsm_on(setting)
            Case REGSET_87797 : get_dsm_on = Mod_REGSET_87797.get_dsm_on(setting)
            Case REGSET_701 : get_dsm_on = Mod_REGSET_701.get_dsm_on(setting)
            Case REGSET_703 : get_dsm_on = Mod_REGSET_703.get_dsm_on(setting)
            Case REGSET_C1201 : get_dsm_on = Mod_REGSET_C1201.get_dsm_on(setting)
            Case REGSET_E9301 : get_dsm_on = Mod_REGSET_E9301.get_dsm_on(setting)
            Case Else : MsgBox("get_dsm_on - REGSET not defined") : Return False
        End Select
    End Function

    'Set DSM BYPASS
    Public Function set_dsm_byp(ByVal setting As Boolean) As Boolean
        ' Forwards the bypass flag unchanged to whichever of the seven modules is selected.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_dsm_byp = Mod_REGSET_700.set_dsm_byp(setting)
            Case REGSET_78707 : set_dsm_byp = Mod_REGSET_78707.set_dsm_byp(setting)
            Case REGSET_87797 : set_dsm_byp = Mod_REGSET_87797.set_dsm_byp(setting)
            Case REGSET_701 : set_dsm_byp = Mod_REGSET_701.set_dsm_byp(setting)
            Case REGSET_703 : set_dsm_byp = Mod_REGSET_703.set_dsm_byp(setting)
            Case REGSET_C1201 : set_dsm_byp = Mod_REGSET_C1201.set_dsm_byp(setting)
            Case REGSET_E9301 : set_dsm_byp = Mod_REGSET_E9301.set_dsm_byp(setting)
            Case Else : MsgBox("set_dsm_byp - REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_dsm_byp(ByRef setting As Boolean) As Boolean
        ' Reads the bypass flag back through the ByRef Boolean, with the same failure path as
        ' get_dsm_on.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_dsm_byp = Mod_REGSET_700.get_dsm_byp(setting)
            Case REGSET_78707 : get_dsm_byp = Mod_REGSET_78707.get_dsm_byp(setting)
            Case REGSET_87797 : get_dsm_byp = Mod_REGSET_87797.get_dsm_byp(setting)
            Case REGSET_701 : get_dsm_byp = Mod_REGSET_701.get_dsm_byp(setting)
            Case REGSET_703 : get_dsm_byp = Mod_REGSET_703.get_dsm_byp(setting)
            Case REGSET_C1201 : get_dsm_byp = Mod_REGSET_C1201.get_dsm_byp(setting)
            Case REGSET_E9301 : get_dsm_byp = Mod_REGSET_E9301.get_dsm_byp(setting)
            Case Else : MsgBox("get_dsm_byp - REGSET not defined") : Return False
        End Select
    End Function

    'Set dsm type
    Public Function set_dsm_type(ByVal setting As Integer) As Boolean
        ' The Integer type code is forwarded as is; which codes are valid depends on the chip
        ' module.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_dsm_type = Mod_REGSET_700.set_dsm_type(setting)
            Case REGSET_78707 : set_dsm_type = Mod_REGSET_78707.set_dsm_type(setting)
            Case REGSET_87797 : set_dsm_type = Mod_REGSET_87797.set_dsm_type(setting)
            Case REGSET_701 : set_dsm_type = Mod_REGSET_701.set_dsm_type(setting)
            Case REGSET_703 : set_dsm_type = Mod_REGSET_703.set_dsm_type(setting)
            Case REGSET_C1201 : set_dsm_type = Mod_REGSET_C1201.set_dsm_type(setting)
            Case REGSET_E9301 : set_dsm_type = Mod_REGSET_E9301.set_dsm_type(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_dsm_type(ByRef setting As Integer) As Boolean
        ' Fills the caller's Integer with the chip's current DSM type when the id is known.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_dsm_type = Mod_REGSET_700.get_dsm_type(setting)
            Case REGSET_78707 : get_dsm_type = Mod_REGSET_78707.get_dsm_type(setting)
            Case REGSET_87797 : get_dsm_type = Mod_REGSET_87797.get_dsm_type(setting)
            Case REGSET_701 : get_dsm_type = Mod_REGSET_701.get_dsm_type(setting)
            Case REGSET_703 : get_dsm_type = Mod_REGSET_703.get_dsm_type(setting)
            Case REGSET_C1201 : get_dsm_type = Mod_REGSET_C1201.get_dsm_type(setting)
            Case REGSET_E9301 : get_dsm_type = Mod_REGSET_E9301.get_dsm_type(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function


    'Set R divider value and use or not
    Public Function set_RdivAndUseOrNot(ByVal setting As Long) As Boolean
        ' The single Long is handed unchanged to the chip module, which decides how the divider
        ' value and its use are applied.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_RdivAndUseOrNot = Mod_REGSET_700.set_RdivAndUseOrNot(setting)
            Case REGSET_78707 : set_RdivAndUseOrNot = Mod_REGSET_78707.set_RdivAndUseOrNot(setting)
            Case REGSET_87797 : set_RdivAndUseOrNot = Mod_REGSET_87797.set_RdivAndUseOrNot(setting)
            Case REGSET_701 : set_RdivAndUseOrNot = Mod_REGSET_701.set_RdivAndUseOrNot(setting)
            Case REGSET_703 : set_RdivAndUseOrNot = Mod_REGSET_703.set_RdivAndUseOrNot(setting)
            Case REGSET_C1201 : set_RdivAndUseOrNot = Mod_REGSET_C1201.set_RdivAndUseOrNot(setting)
            Case REGSET_E9301 : set_RdivAndUseOrNot = Mod_REGSET_E9301.set_RdivAndUseOrNot(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Set ref_prescale
    Public Function set_ref_prescaler(ByVal setting As Long) As Boolean
        ' Only REGSET_E9301 has a ref prescaler path here; every other id, including the six
        ' defined ones, gets the not-defined message and False.
        Select Case CURRENT_CHIP_INFO.REGSET
            ' The E9301 module's setter is named set_RefPresclaer, so a search for
            ' set_ref_prescaler in that module will not find it.
            Case REGSET_E9301 : set_ref_prescaler = Mod_REGSET_E9301.set_RefPresclaer(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Get Rint
    Public Function get_Rint(ByRef setting As Long) As Boolean
        ' Returns the R divider value through the ByRef Long for all seven ids.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_Rint = Mod_REGSET_700.get_Rint(setting)
            Case REGSET_78707 : get_Rint = Mod_REGSET_78707.get_Rint(setting)
            Case REGSET_87797 : get_Rint = Mod_REGSET_87797.get_Rint(setting)
            Case REGSET_701 : get_Rint = Mod_REGSET_701.get_Rint(setting)
            Case REGSET_703 : get_Rint = Mod_REGSET_703.get_Rint(setting)
            Case REGSET_C1201 : get_Rint = Mod_REGSET_C1201.get_Rint(setting)
            Case REGSET_E9301 : get_Rint = Mod_REGSET_E9301.get_Rint(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Get Ref Prescaler
    Public Function get_Ref_Prescaler(ByRef setting As Long) As Boolean
        ' Like set_ref_prescaler, only E9301 is routed, and other ids get the message and leave
        ' the caller's variable unchanged.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_E9301 : get_Ref_Prescaler = Mod_REGSET_E9301.get_Ref_Prescaler(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Return the lock status
    Public Function get_lockstatus(ByRef setting As Boolean) As Boolean
        ' The lock state arrives in the ByRef Boolean; a False result means the read itself
        ' failed, not that the synthesizer is unlocked.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_lockstatus = Mod_REGSET_700.get_lockstatus(setting)
            Case REGSET_78707 : get_lockstatus = Mod_REGSET_78707.get_lockstatus(setting)
            Case REGSET_87797 : get_lockstatus = Mod_REGSET_87797.get_lockstatus(setting)
            Case REGSET_701 : get_lockstatus = Mod_REGSET_701.get_lockstatus(setting)
            Case REGSET_703 : get_lockstatus = Mod_REGSET_703.get_lockstatus(setting)
            Case REGSET_C1201 : get_lockstatus = Mod_REGSET_C1201.get_lockstatus(setting)
            Case REGSET_E9301 : get_lockstatus = Mod_REGSET_E9301.get_lockstatus(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Print a string describing the chip and active options
    Public Function get_chipsummary(Optional ByVal xtal_estimate As Double = 0) As String
        ' xtal_estimate defaults to 0 and is forwarded as is, so each chip module decides how a
        ' zero estimate appears in its summary.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_chipsummary = Mod_REGSET_700.get_chipsummary(xtal_estimate)
            Case REGSET_78707 : get_chipsummary = Mod_REGSET_78707.get_chipsummary(xtal_estimate)
            Case REGSET_87797 : get_chipsummary = Mod_REGSET_87797.get_chipsummary(xtal_estimate)
            Case REGSET_701 : get_chipsummary = Mod_REGSET_701.get_chipsummary(xtal_estimate)
            Case REGSET_703 : get_chipsummary = Mod_REGSET_703.get_chipsummary(xtal_estimate)
            Case REGSET_C1201 : get_chipsummary = Mod_REGSET_C1201.get_chipsummary(xtal_estimate)
            Case REGSET_E9301 : get_chipsummary = Mod_REGSET_E9301.get_chipsummary(xtal_estimate)
            ' Unlike the other dispatchers, an unknown id returns an empty string with no message
            ' box, so the summary can be requested before a chip is chosen without a dialog
            ' appearing.
            Case Else : get_chipsummary = ""
        End Select
    End Function

    'uptrim
    Public Function set_uptrim(ByVal setting As Integer) As Boolean
        ' Forwards the trim setting unchanged; the valid trim range belongs to the chip module.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_uptrim = Mod_REGSET_700.set_uptrim(setting)
            Case REGSET_78707 : set_uptrim = Mod_REGSET_78707.set_uptrim(setting)
            Case REGSET_87797 : set_uptrim = Mod_REGSET_87797.set_uptrim(setting)
            Case REGSET_701 : set_uptrim = Mod_REGSET_701.set_uptrim(setting)
            Case REGSET_703 : set_uptrim = Mod_REGSET_703.set_uptrim(setting)
            Case REGSET_C1201 : set_uptrim = Mod_REGSET_C1201.set_uptrim(setting)
            Case REGSET_E9301 : set_uptrim = Mod_REGSET_E9301.set_uptrim(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'dntrim
    Public Function set_dntrim(ByVal setting As Integer) As Boolean
        ' Same shape as set_uptrim, for the down trim.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_dntrim = Mod_REGSET_700.set_dntrim(setting)
            Case REGSET_78707 : set_dntrim = Mod_REGSET_78707.set_dntrim(setting)
            Case REGSET_87797 : set_dntrim = Mod_REGSET_87797.set_dntrim(setting)
            Case REGSET_701 : set_dntrim = Mod_REGSET_701.set_dntrim(setting)
            Case REGSET_703 : set_dntrim = Mod_REGSET_703.set_dntrim(setting)
            Case REGSET_C1201 : set_dntrim = Mod_REGSET_C1201.set_dntrim(setting)
            Case REGSET_E9301 : set_dntrim = Mod_REGSET_E9301.set_dntrim(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set pfd_dnforce
    Public Function set_pfd_dnforce(ByVal setting As Boolean) As Boolean
        ' Forwards a Boolean force flag; leaving it set is the caller's responsibility, since
        ' nothing here clears it.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_pfd_dnforce = Mod_REGSET_700.set_pfd_dnforce(setting)
            Case REGSET_78707 : set_pfd_dnforce = Mod_REGSET_78707.set_pfd_dnforce(setting)
            Case REGSET_87797 : set_pfd_dnforce = Mod_REGSET_87797.set_pfd_dnforce(setting)
            Case REGSET_701 : set_pfd_dnforce = Mod_REGSET_701.set_pfd_dnforce(setting)
            Case REGSET_703 : set_pfd_dnforce = Mod_REGSET_703.set_pfd_dnforce(setting)
            Case REGSET_C1201 : set_pfd_dnforce = Mod_REGSET_C1201.set_pfd_dnforce(setting)
            Case REGSET_E9301 : set_pfd_dnforce = Mod_REGSET_E9301.set_pfd_dnforce(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set pfd_upforce
    Public Function set_pfd_upforce(ByVal setting As Boolean) As Boolean
        ' Counterpart of set_pfd_dnforce, with the same ids and the same failure path.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_pfd_upforce = Mod_REGSET_700.set_pfd_upforce(setting)
            Case REGSET_78707 : set_pfd_upforce = Mod_REGSET_78707.set_pfd_upforce(setting)
            Case REGSET_87797 : set_pfd_upforce = Mod_REGSET_87797.set_pfd_upforce(setting)
            Case REGSET_701 : set_pfd_upforce = Mod_REGSET_701.set_pfd_upforce(setting)
            Case REGSET_703 : set_pfd_upforce = Mod_REGSET_703.set_pfd_upforce(setting)
            Case REGSET_C1201 : set_pfd_upforce = Mod_REGSET_C1201.set_pfd_upforce(setting)
            Case REGSET_E9301 : set_pfd_upforce = Mod_REGSET_E9301.set_pfd_upforce(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set pfd invert
    Public Function set_pfd_invert(ByVal setting As Boolean) As Boolean
        ' Forwards the invert flag; get_pfd_invert reads it back through the same chip module.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_pfd_invert = Mod_REGSET_700.set_pfd_invert(setting)
            Case REGSET_78707 : set_pfd_invert = Mod_REGSET_78707.set_pfd_invert(setting)
            Case REGSET_87797 : set_pfd_invert = Mod_REGSET_87797.set_pfd_invert(setting)
            Case REGSET_701 : set_pfd_invert = Mod_REGSET_701.set_pfd_invert(setting)
            Case REGSET_703 : set_pfd_invert = Mod_REGSET_703.set_pfd_invert(setting)
            Case REGSET_C1201 : set_pfd_invert = Mod_REGSET_C1201.set_pfd_invert(setting)
            Case REGSET_E9301 : set_pfd_invert = Mod_REGSET_E9301.set_pfd_invert(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_pfd_invert(ByRef setting As Boolean) As Boolean
        ' The caller's Boolean is filled only when the id matches one of the seven constants.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_pfd_invert = Mod_REGSET_700.get_pfd_invert(setting)
            Case REGSET_78707 : get_pfd_invert = Mod_REGSET_78707.get_pfd_invert(setting)
            Case REGSET_87797 : get_pfd_invert = Mod_REGSET_87797.get_pfd_invert(setting)
            Case REGSET_701 : get_pfd_invert = Mod_REGSET_701.get_pfd_invert(setting)
            Case REGSET_703 : get_pfd_invert = Mod_REGSET_703.get_pfd_invert(setting)
            Case REGSET_C1201 : get_pfd_invert = Mod_REGSET_C1201.get_pfd_invert(setting)
            Case REGSET_E9301 : get_pfd_invert = Mod_REGSET_E9301.get_pfd_invert(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set lockdetect en
    Public Function set_lockdet_en(Optional ByVal setting As Boolean = True) As Boolean
        ' With no argument the Optional default True is forwarded, so a bare call enables lock
        ' detect.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_lockdet_en = Mod_REGSET_700.set_lockdet_en(setting)
            Case REGSET_78707 : set_lockdet_en = Mod_REGSET_78707.set_lockdet_en(setting)
            Case REGSET_87797 : set_lockdet_en = Mod_REGSET_87797.set_lockdet_en(setting)
            Case REGSET_701 : set_lockdet_en = Mod_REGSET_701.set_lockdet_en(setting)
            Case REGSET_703 : set_lockdet_en = Mod_REGSET_703.set_lockdet_en(setting)
            Case REGSET_C1201 : set_lockdet_en = Mod_REGSET_C1201.set_lockdet_en(setting)
            Case REGSET_E9301 : set_lockdet_en = Mod_REGSET_E9301.set_lockdet_en(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_lockdet_en(ByRef setting As Boolean) As Boolean
        ' Reads the lock-detect enable flag back; use get_lockstatus for the lock state itself.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_lockdet_en = Mod_REGSET_700.get_lockdet_en(setting)
            Case REGSET_78707 : get_lockdet_en = Mod_REGSET_78707.get_lockdet_en(setting)
            Case REGSET_87797 : get_lockdet_en = Mod_REGSET_87797.get_lockdet_en(setting)
            Case REGSET_701 : get_lockdet_en = Mod_REGSET_701.get_lockdet_en(setting)
            Case REGSET_703 : get_lockdet_en = Mod_REGSET_703.get_lockdet_en(setting)
            Case REGSET_C1201 : get_lockdet_en = Mod_REGSET_C1201.get_lockdet_en(setting)
            Case REGSET_E9301 : get_lockdet_en = Mod_REGSET_E9301.get_lockdet_en(setting)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set fractional register
    Public Function set_frac_register(ByVal frac As Long) As Boolean
        ' Takes a Long register value, whereas set_Nfrac takes a Double divider value.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_frac_register = Mod_REGSET_700.set_frac_register(frac)
            Case REGSET_78707 : set_frac_register = Mod_REGSET_78707.set_frac_register(frac)
            Case REGSET_87797 : set_frac_register = Mod_REGSET_87797.set_frac_register(frac)
            Case REGSET_701 : set_frac_register = Mod_REGSET_701.set_frac_register(frac)
            Case REGSET_703 : set_frac_register = Mod_REGSET_703.set_frac_register(frac)
            Case REGSET_C1201 : set_frac_register = Mod_REGSET_C1201.set_frac_register(frac)
            Case REGSET_E9301 : set_frac_register = Mod_REGSET_E9301.set_frac_register(frac)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_frac_register(ByRef frac As Long) As Boolean
        ' Returns the fractional register value as a Long through the ByRef argument.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_frac_register = Mod_REGSET_700.get_frac_register(frac)
            Case REGSET_78707 : get_frac_register = Mod_REGSET_78707.get_frac_register(frac)
            Case REGSET_87797 : get_frac_register = Mod_REGSET_87797.get_frac_register(frac)
            Case REGSET_701 : get_frac_register = Mod_REGSET_701.get_frac_register(frac)
            Case REGSET_703 : get_frac_register = Mod_REGSET_703.get_frac_register(frac)
            Case REGSET_C1201 : get_frac_register = Mod_REGSET_C1201.get_frac_register(frac)
            Case REGSET_E9301 : get_frac_register = Mod_REGSET_E9301.get_frac_register(frac)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'set integer register
    Public Function set_intg_register(ByVal intg As Long) As Boolean
        ' Writes the integer register value as a Long, next to set_Nint, which also takes a Long.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : set_intg_register = Mod_REGSET_700.set_intg_register(intg)
            Case REGSET_78707 : set_intg_register = Mod_REGSET_78707.set_intg_register(intg)
            Case REGSET_87797 : set_intg_register = Mod_REGSET_87797.set_intg_register(intg)
            Case REGSET_701 : set_intg_register = Mod_REGSET_701.set_intg_register(intg)
            Case REGSET_703 : set_intg_register = Mod_REGSET_703.set_intg_register(intg)
            Case REGSET_C1201 : set_intg_register = Mod_REGSET_C1201.set_intg_register(intg)
            Case REGSET_E9301 : set_intg_register = Mod_REGSET_E9301.set_intg_register(intg)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function
    Public Function get_intg_register(ByRef intg As Long) As Boolean
        ' Returns the integer register contents through the ByRef Long, with the same failure path
        ' as the other getters.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_intg_register = Mod_REGSET_700.get_intg_register(intg)
            Case REGSET_78707 : get_intg_register = Mod_REGSET_78707.get_intg_register(intg)
            Case REGSET_87797 : get_intg_register = Mod_REGSET_87797.get_intg_register(intg)
            Case REGSET_701 : get_intg_register = Mod_REGSET_701.get_intg_register(intg)
            Case REGSET_703 : get_intg_register = Mod_REGSET_703.get_intg_register(intg)
            Case REGSET_C1201 : get_intg_register = Mod_REGSET_C1201.get_intg_register(intg)
            Case REGSET_E9301 : get_intg_register = Mod_REGSET_E9301.get_intg_register(intg)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function


    'end a ramp 
    Public Function Generic_Ramp_Stop() As Boolean
        ' The BEGIN marker is written before dispatch, so any register accesses done by the chip
        ' module fall between it and the closing marker.
        ReadWriteRegister_Comment("Stop Ramp --- BEGIN")
        ' Only REGSET_701 has a ramp implementation; the other known ids return False at once
        ' without a message box.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : Generic_Ramp_Stop = False
            Case REGSET_78707 : Generic_Ramp_Stop = False
            Case REGSET_87797 : Generic_Ramp_Stop = False
            ' The success flag comes entirely from Mod_REGSET_701.Ramp_Stop.
            Case REGSET_701 : Generic_Ramp_Stop = Mod_REGSET_701.Ramp_Stop()
            Case REGSET_703 : Generic_Ramp_Stop = False
            Case REGSET_C1201 : Generic_Ramp_Stop = False
            Case REGSET_E9301 : Generic_Ramp_Stop = False
            Case Else : MsgBox("REGSET not defined") : Generic_Ramp_Stop = False
        End Select
        ' Inside the function, its own name reads the result assigned above, so the closing marker
        ' follows the outcome; an unsupported chip produces the DONE/ERRORS text.
        If (Generic_Ramp_Stop) Then
            ReadWriteRegister_Comment("Stop Ramp --- DONE")
        Else
            ReadWriteRegister_Comment("Stop Ramp --- DONE/ERRORS")
        End If
    End Function

    'update a ramp 
    Public Function Generic_Ramp_Update(ByVal idiv_Reg As Long, ByVal fdiv_Reg As Long, ByVal StepSize_Reg As Long, ByVal NrOfSteps_Reg As Long, ByVal DwellTime_Reg As Long, ByVal DirectionDown As Boolean, ByVal SingleDirection As Boolean, ByVal SingleStep As Boolean, ByVal ExtTrigger As Boolean) As Boolean
        ' Starts the marker pair before the nine ramp parameters are handed on.
        ReadWriteRegister_Comment("Update Ramp --- BEGIN")
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : Generic_Ramp_Update = False
            Case REGSET_78707 : Generic_Ramp_Update = False
            Case REGSET_87797 : Generic_Ramp_Update = False
            Case REGSET_C1201 : Generic_Ramp_Update = False
            Case REGSET_E9301 : Generic_Ramp_Update = False
            Case REGSET_703 : Generic_Ramp_Update = False
            ' The *_Reg values are forwarded as Long without conversion and the four flags in the
            ' same order, so a caller must already have computed the values to be written to the
            ' registers.
            Case REGSET_701 : Generic_Ramp_Update = Mod_REGSET_701.Ramp_Update(idiv_Reg, fdiv_Reg, StepSize_Reg, NrOfSteps_Reg, DwellTime_Reg, DirectionDown, SingleDirection, SingleStep, ExtTrigger)
            Case Else : MsgBox("REGSET not defined") : Generic_Ramp_Update = False
        End Select
        ' A False result here covers both unsupported chips and a failed update in the REGSET_701
        ' module.
        If (Generic_Ramp_Update) Then
            ReadWriteRegister_Comment("Update Ramp --- DONE")
        Else
            ReadWriteRegister_Comment("Start Ramp --- DONE/ERRORS")
        End If
    End Function

    'start a ramp
    Public Function Generic_Ramp_Trigger() As Boolean
        ' Writes the BEGIN marker before dispatch, as the other two ramp functions do.
        ReadWriteRegister_Comment("Trigger Ramp --- BEGIN")
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : Generic_Ramp_Trigger = False
            Case REGSET_78707 : Generic_Ramp_Trigger = False
            Case REGSET_87797 : Generic_Ramp_Trigger = False
            Case REGSET_C1201 : Generic_Ramp_Trigger = False
            Case REGSET_E9301 : Generic_Ramp_Trigger = False
            ' Like Stop and Update, only the REGSET_701 module triggers a ramp; the other ids
            ' return False.
            Case REGSET_701 : Generic_Ramp_Trigger = Mod_REGSET_701.Ramp_Trigger()
            Case REGSET_703 : Generic_Ramp_Trigger = False
            Case Else : MsgBox("REGSET not defined") : Generic_Ramp_Trigger = False
        End Select
        ' Chooses the closing marker from the result, as Generic_Ramp_Stop does.
        If (Generic_Ramp_Trigger) Then
            ReadWriteRegister_Comment("Trigger Ramp --- DONE")
        Else
            ReadWriteRegister_Comment("Start Ramp --- DONE/ERRORS")
        End If
    End Function

    '--------------------------------------------------------------------------
    'Get various register addresses functions

    'Get the address of the fractional portion of the N divider
    Public Function get_frac_regaddr(ByRef addr As Long) As Boolean
        ' Returns a register address through the ByRef Long rather than a register value, so a
        ' caller can access that register directly.
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_700 : get_frac_regaddr = Mod_REGSET_700.get_frac_regaddr(addr)
            Case REGSET_78707 : get_frac_regaddr = Mod_REGSET_78707.get_frac_regaddr(addr)
            Case REGSET_87797 : get_frac_regaddr = Mod_REGSET_87797.get_frac_regaddr(addr)
            Case REGSET_701 : get_frac_regaddr = Mod_REGSET_701.get_frac_regaddr(addr)
            Case REGSET_703 : get_frac_regaddr = Mod_REGSET_703.get_frac_regaddr(addr)
            Case REGSET_C1201 : get_frac_regaddr = Mod_REGSET_C1201.get_frac_regaddr(addr)
            Case REGSET_E9301 : get_frac_regaddr = Mod_REGSET_E9301.get_frac_regaddr(addr)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
    End Function

    'Get the VCO to PS divider value
    Public Function get_vco_to_ps_divider(ByRef val As Double) As Boolean
        ' flag starts True so that the cases which only assign val report success without calling
        ' a module.
        Dim flag As Boolean = True
        Select Case CURRENT_CHIP_INFO.REGSET
            ' For REGSET_700, REGSET_78707 and REGSET_701 a fixed 1 is returned with no register
            ' read, so a value multiplied or divided by it is unchanged.
            Case REGSET_700 : val = 1
            Case REGSET_78707 : val = 1
            ' For the chips with a real divider, both val and the success flag come from the chip
            ' module.
            Case REGSET_87797 : flag = Mod_REGSET_87797.get_vco_to_ps_divider(val)
            Case REGSET_C1201 : flag = Mod_REGSET_C1201.get_vco_to_ps_divider(val)
            Case REGSET_E9301 : flag = Mod_REGSET_E9301.get_vco_to_ps_divider(val)
            Case REGSET_701 : val = 1
            Case REGSET_703 : flag = Mod_REGSET_703.get_vco_to_ps_divider(val)
            ' Returns before the final Return, leaving val as the caller passed it.
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
        ' Reports the flag from the chip module, or True for the fixed-value cases.
        Return flag
    End Function

    'Set the VCO to PS divider value
    Public Function set_vco_to_ps_divider(ByVal val As Double) As Boolean
        ' As in the getter, flag starts True so the empty cases below count as success.
        Dim flag As Boolean = True
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_87797 : flag = Mod_REGSET_87797.set_vco_to_ps_divider(val)
            Case REGSET_C1201 : flag = Mod_REGSET_C1201.set_vco_to_ps_divider(val)
            Case REGSET_E9301 : flag = Mod_REGSET_E9301.set_vco_to_ps_divider(val)
            Case REGSET_703 : flag = Mod_REGSET_703.set_vco_to_ps_divider(val)
            ' These empty cases make setting the divider on chips that lack one a silent success;
            ' removing them would send these ids to the message box.
            Case REGSET_700
            Case REGSET_78707
            Case REGSET_701
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
        Return flag
    End Function

    'Set the VCO to Output divider value
    Public Function set_vco_to_out_divider(ByVal val As Double, ByVal div_boost As CheckBox, ByVal ComboBox_rf_pow_boos As ComboBox, ByVal ComboBox_Mixer_Pow As ComboBox) As Boolean
        ' The CheckBox and ComboBox arguments are handed to the chip modules and are not read
        ' here.
        Dim flag As Boolean = True
        Select Case CURRENT_CHIP_INFO.REGSET
            ' REGSET_87797 gets the Double unchanged and no mixer ComboBox, unlike the two calls
            ' below.
            Case REGSET_87797 : flag = Mod_REGSET_87797.set_vco_to_out_divider(val, div_boost, ComboBox_rf_pow_boos, 99)
            ' CInt rounds to the nearest integer with ties to even, so 4.5 becomes 4 and 5.5
            ' becomes 6, and a Double outside the Integer range throws an OverflowException.
            Case REGSET_C1201 : flag = Mod_REGSET_C1201.set_vco_to_out_divider(CInt(val), div_boost, ComboBox_rf_pow_boos, ComboBox_Mixer_Pow, 99)
            Case REGSET_E9301 : flag = Mod_REGSET_E9301.set_vco_to_out_divider(CInt(val), div_boost, ComboBox_rf_pow_boos, ComboBox_Mixer_Pow, 99)
            Case REGSET_700
            Case REGSET_78707
            Case REGSET_701
            ' REGSET_703 has a PS divider setter but no output divider here, so it joins the
            ' silent no-op cases.
            Case REGSET_703
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
        Return flag
    End Function

    'Set exact freq mode
    Public Function set_exact_freq_mode(ByVal channels_per_bnd As Long) As Boolean
        ' Forwards channels_per_bnd as a Long to the four chips that implement exact frequency
        ' mode.
        Dim flag As Boolean = True
        Select Case CURRENT_CHIP_INFO.REGSET
            Case REGSET_87797 : flag = Mod_REGSET_87797.set_exact_freq_mode(channels_per_bnd)
            Case REGSET_C1201 : flag = Mod_REGSET_C1201.set_exact_freq_mode(channels_per_bnd)
            Case REGSET_E9301 : flag = Mod_REGSET_E9301.set_exact_freq_mode(channels_per_bnd)
            Case REGSET_703 : flag = Mod_REGSET_703.set_exact_freq_mode(channels_per_bnd)
            ' On REGSET_700, REGSET_78707 and REGSET_701 the request is ignored and True is
            ' returned, so a caller cannot tell from the result alone that nothing was written.
            Case REGSET_700
            Case REGSET_78707
            Case REGSET_701
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
        Return flag
    End Function

    'Get exact freq mode
    Public Function get_exact_freq_mode(ByRef channels_per_bnd As Long) As Boolean
        ' flag stays True for the chips given a fixed answer below.
        Dim flag As Boolean = True
        Select Case CURRENT_CHIP_INFO.REGSET
            ' A fixed 0 is reported for the chips without exact frequency mode, so a caller
            ' reading 0 with a True result should treat the mode as not in use.
            Case REGSET_700 : channels_per_bnd = 0
            Case REGSET_78707 : channels_per_bnd = 0
            Case REGSET_87797 : flag = Mod_REGSET_87797.get_exact_freq_mode(channels_per_bnd)
            Case REGSET_C1201 : flag = Mod_REGSET_C1201.get_exact_freq_mode(channels_per_bnd)
            Case REGSET_E9301 : flag = Mod_REGSET_E9301.get_exact_freq_mode(channels_per_bnd)
            Case REGSET_701 : channels_per_bnd = 0
            Case REGSET_703 : flag = Mod_REGSET_703.get_exact_freq_mode(channels_per_bnd)
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
        ' The caller's Long is set in every case except Case Else, which returns before this line.
        Return flag
    End Function

    'set_vco_to_SE
    Public Function set_vco_to_SE(ByVal se As Boolean) As Boolean
        ' Only one register set actually changes anything here; the rest either succeed silently
        ' or fail.
        Dim flag As Boolean = True
        Select Case CURRENT_CHIP_INFO.REGSET
            ' The 87797 module's vco_SE is called with the flag and the literal 99, and its result
            ' becomes this function's result.
            Case REGSET_87797 : flag = Mod_REGSET_87797.vco_SE(se, 99)
            ' These five ids, including REGSET_C1201, return True without touching the chip.
            Case REGSET_700
            Case REGSET_78707
            Case REGSET_701
            Case REGSET_703
            Case REGSET_C1201
            ' REGSET_E9301 is not listed above, so for that id this call shows the message and
            ' returns False.
            Case Else : MsgBox("REGSET not defined") : Return False
        End Select
        ' Returns True for the silent cases, or the module's result for REGSET_87797.
        Return flag
    End Function

End Module
