''' <summary>
''' An item of Calculo's combos: the combo shows its text, and the value is its position.
''' </summary>
Public Class ApplicationInfo

    Private ReadOnly Texto As String
    Private ReadOnly Valor As String

    Public Sub New(ByVal texto As String, ByVal valor As String)
        Me.Texto = texto
        Me.Valor = valor
    End Sub

    Public Overrides Function ToString() As String
        Return Texto
    End Function

End Class
