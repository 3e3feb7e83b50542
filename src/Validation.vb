Friend Class Validation

    Friend Function IsEmptyString(ByVal oTexto As String) As Boolean

        Try
            ' VB's = treats Nothing as equal to String.Empty, so a null text also counts as empty.
            If oTexto = String.Empty Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Returns an empty string when valid; any other result is the message for the user.
    ''' </summary>
    Friend Function IsNumericString(ByVal oTexto As String) As String

        Try
            If IsEmptyString(oTexto) = True Then
                Return "Este campo é obrigatório."
            Else
                If IsNumeric(oTexto) = True Then
                    Return ""
                Else
                    Return "Este campo deve conter caracteres numéricos."
                End If
            End If
        Catch ex As Exception
            Return CStr(True)
        End Try

    End Function

End Class
