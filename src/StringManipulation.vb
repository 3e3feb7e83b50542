''' <summary>
''' Lays out the lines of the text report and of the printed notes.
''' </summary>
Public Class StringManipulation

    ''' <summary>
    ''' The width of the report's header lines, and of the note lines when 0 is asked for.
    ''' </summary>
    Public Const FixWidth As Integer = 80

    ''' <summary>
    ''' One line Width wide, with Left at its start and Right ending at its last column. Where
    ''' both don't fit, they are kept apart by one space.
    ''' </summary>
    Public Shared Function GetBiAlinhedText(ByVal left As String, ByVal right As String, ByVal width As Integer) As String
        Return left & Space(Math.Max(1, width - left.Length - right.Length)) & right
    End Function

    ''' <summary>
    ''' Breaks the text at its spaces into lines of at most Width characters (0 means FixWidth); a
    ''' longer word stands alone on its line.
    ''' </summary>
    Public Shared Function GetTextWithBreakLines(ByVal text As String, ByVal width As Integer) As String
        If width = 0 Then width = FixWidth
        Dim linhas As New List(Of String)
        Dim linha As String = String.Empty
        For Each palavra As String In text.Split(" "c)
            If linha.Length > 0 AndAlso linha.Length + 1 + palavra.Length > width Then
                linhas.Add(linha)
                linha = palavra
            ElseIf linha.Length > 0 Then
                linha &= " " & palavra
            Else
                linha = palavra
            End If
        Next
        linhas.Add(linha)
        Return String.Join(Environment.NewLine, linhas)
    End Function

End Class
