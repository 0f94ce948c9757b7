Module String_Utils
    ''' <summary>
    ''' The string counterpart of GetDouble_from_TxtBox: parses the string into DoubleValue inside
    ''' LoLim to HiLim (0 and 0 = no range). Keeps the old value when the string is not accepted,
    ''' shows no message, and returns whether it succeeded.
    ''' </summary>
    Public Function Get_Double_From_String(ByRef Txt_String As String, ByRef DoubleValue As Double, Optional ByVal LoLim As Double = 0, Optional ByVal HiLim As Double = 0) As Boolean
        Dim TempVal As Double
        Try
            TempVal = CDbl(Txt_String)
        Catch ex As Exception
            Return False
        End Try
        If ((LoLim = 0) And (HiLim = 0)) Or ((TempVal >= LoLim) And (TempVal <= HiLim)) Then
            DoubleValue = TempVal
            Return True
        End If
        Return False
    End Function
End Module
