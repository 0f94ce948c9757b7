Module ErrorMessages
    ''' <summary>
    ''' Called from an On Error GoTo label after bad input or a failed step: tells the user the
    ''' input or operation was not accepted, with the error's description when there is one,
    ''' and clears the error.
    ''' </summary>
    Public Sub OnErrorEvent()
        If Err.Number <> 0 Then
            MsgBox("Input or operation not accepted." & vbNewLine & Err.Description, MsgBoxStyle.Exclamation)
        Else
            MsgBox("Input or operation not accepted.", MsgBoxStyle.Exclamation)
        End If
        Err.Clear()
    End Sub
End Module
