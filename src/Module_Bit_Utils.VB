Option Explicit On
Imports System
Module Module_Bit_Utils

    Sub Copy_Bit(ByVal Source_Long As Long, ByRef Dest_Long As Long, ByVal Source_Bit_Index As Byte, Optional ByVal Dest_Bit_Index As Byte = 255)
        If Dest_Bit_Index = 255 Then
            Dest_Bit_Index = Source_Bit_Index
        End If

        Dim mask As Long = 2 ^ Source_Bit_Index
        Dim ll_val As Long = Source_Long And mask
        Dim set_bit As Long = 2 ^ Dest_Bit_Index

        If ll_val Then Dest_Long = Dest_Long Or set_bit Else Dest_Long = Dest_Long And Not set_bit
    End Sub
    Sub Copy_Bit(ByVal Source_Long As Long, ByRef Dest_Byte As Byte, ByVal Source_Bit_Index As Byte, Optional ByVal Dest_Bit_Index As Byte = 255)
        If Dest_Bit_Index = 255 Then Dest_Bit_Index = Source_Bit_Index
        Dim mask As Long = 2 ^ Source_Bit_Index
        Dim ll_val As Long = Source_Long And mask
        If Dest_Bit_Index < 8 Then
            Dim set_bit As Byte = CByte(2 ^ Dest_Bit_Index)
            If ll_val Then Dest_Byte = Dest_Byte Or set_bit Else Dest_Byte = Dest_Byte And Not set_bit
        End If
    End Sub
    Function Get_Bit(ByVal Source_long As Long, ByVal Bit_Index As Byte) As Long
        Dim ll_mask As Long = 2 ^ Bit_Index
        If Source_long And ll_mask Then
            Get_Bit = 1
        Else
            Get_Bit = 0
        End If
    End Function
    Sub Put_Bit_Slice(ByRef data As Long, ByVal bit_slice As Long, ByVal high_bit As Byte, Optional ByVal low_bit As Byte = 255)
        Dim bit_count As Byte, mask As Long

        If low_bit = 255 Then low_bit = high_bit
        bit_count = CByte((high_bit - low_bit) + 1)

        mask = (1 << bit_count) - 1
        bit_slice = bit_slice And mask

        data = data And Not (mask << low_bit)
        data = data Or (bit_slice << low_bit)
    End Sub
    Function shl(ByVal inval As Long, ByVal shiftamount As Byte) As Long
        shl = inval * CLng(2 ^ shiftamount)
    End Function
    Function shr(ByVal inval As Long, ByVal shiftamount As Byte) As Long
        shr = inval >> shiftamount
    End Function
    Sub set_bit(ByRef Source_long As Long, ByVal Bit_Index As Byte)
        'Turn on the bit specified by Bit_Index.
        Dim set_it As Long = 2 ^ Bit_Index
        Source_long = Source_long Or set_it
    End Sub
    Sub clr_bit(ByRef Source_long As Long, ByVal Bit_Index As Byte)
        'Turn off the bit specified by Bit_Index.
        Dim clr_it As Long = 2 ^ Bit_Index
        Source_long = Source_long And Not clr_it
    End Sub
    Function Get_Bit_Slice(ByVal data As Long, ByVal high_bit As Byte, Optional ByVal low_bit As Byte = 255) As Long
        If INTERFACE_NONE Then Exit Function
        Dim bit_count As Byte, mask As Long

        ' The function receives the full register data and
        '   the caller must indicate which bits it wants returned.
        ' The function returns the data, aligned to bit zero and
        '   masked to return only the indicated bits.

        If low_bit = 255 Then low_bit = high_bit
        bit_count = CByte((high_bit - low_bit) + 1)

        mask = (1 << bit_count) - 1
        Get_Bit_Slice = (data >> low_bit) And mask
    End Function

End Module
