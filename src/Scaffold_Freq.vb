' SCAFFOLD: replaced by the frequency helper
Module Mod_ServiceRoutines
    Public Sub set_vco_to_out_divider(ByVal d As Double)
    End Sub
    Public Sub set_vco_to_ps_divider(ByVal d As Double)
    End Sub
    Public Function get_vco_to_out_divider() As Double
        Return 1
    End Function
    Public Function get_vco_to_ps_divider() As Double
        Return 1
    End Function
    Public Sub Calculate_fdiv_idiv(ByVal f As Double, ByVal frac_mode As Boolean, ByRef frac As Long, ByRef intg As Long, ByRef err As Double, ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
    End Sub
    Public Sub Calculate_vco_synth_output_freq(ByVal frac As Long, ByVal intg As Long, ByVal frac_mode As Boolean, ByRef vco As Double, ByRef synth As Double, ByRef outf As Double, ByVal ref As Double, ByVal ps As Double, ByVal od As Double)
    End Sub
    Public Sub Calculate_exact_freq_manual_mode()
    End Sub
    Public Sub Calculate_Exact_Frequency()
    End Sub
    Public Sub Calculate_exact_freq_abs_freq_mode()
    End Sub
    Public Sub correct_exact_Freq_display_boxes()
    End Sub
End Module
