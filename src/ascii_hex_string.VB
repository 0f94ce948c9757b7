Option Explicit On
Module ASCII_Hex_String

    Public Function Convert_ASCII_To_Integer(ByVal ASCII As String) As Integer
        Convert_ASCII_To_Integer = CInt("&H" & ASCII)
    End Function


End Module
