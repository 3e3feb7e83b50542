Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Works out what a frequency inverter saves against a valve, a by-pass or a damper, and how
''' soon it pays for itself. The hours per day come for 100, 90, 80, 70 and 60 % of the flow, and
''' for 50 % or less as one sum.
''' </summary>
Public Class CalculoRI

    ''' <summary>
    ''' The power drawn, as a share of the motor's rated power, at 100, 90, 80, 70, 60 and 50 % or
    ''' less of the flow. With the inverter it follows the cube of the flow.
    ''' </summary>
    Private Shared ReadOnly Inversor() As Double = {1.0, 0.729, 0.512, 0.343, 0.216, 0.125}
    Private Shared ReadOnly Valvula() As Double = {1.0, 0.97, 0.93, 0.89, 0.85, 0.8}
    Private Shared ReadOnly ByPass() As Double = {1.0, 1.0, 1.0, 1.0, 1.0, 1.0}
    Private Shared ReadOnly DamperEntrada() As Double = {1.0, 0.92, 0.84, 0.77, 0.71, 0.65}
    Private Shared ReadOnly DamperSaida() As Double = {1.0, 0.98, 0.95, 0.91, 0.86, 0.81}

    ''' <summary>
    ''' Returns "" when the input holds, else the message of each rule that fails, one a line, in
    ''' the given culture. Neither the unit index nor the currency is checked.
    ''' </summary>
    Public Function Validate(ByVal resources As ComponentResourceManager, ByVal culture As CultureInfo, _
        ByVal potencia As Double, ByVal rendimento As String, ByVal valorkWh As String, ByVal valorInversor As String, _
        ByVal horas100 As Double, ByVal horas90 As Double, ByVal horas80 As Double, ByVal horas70 As Double, _
        ByVal horas60 As Double, ByVal horas50 As Double, ByVal dias As Double, _
        ByVal unidadePotencia As Integer, ByVal moeda As String) As String

        Dim erros As New List(Of String)
        If potencia <= 0 Then erros.Add("strMensagem_205")
        If Not IsNumeric(rendimento) OrElse CDbl(rendimento) <= 0 OrElse CDbl(rendimento) > 100 Then erros.Add("strMensagem_206")
        If Not IsNumeric(valorkWh) OrElse CDbl(valorkWh) <= 0 Then erros.Add("strMensagem_207")
        If Not IsNumeric(valorInversor) OrElse CDbl(valorInversor) <= 0 Then erros.Add("strMensagem_208")
        If horas100 + horas90 + horas80 + horas70 + horas60 + horas50 > 24 Then erros.Add("strMensagem_209")
        If horas90 + horas80 + horas70 + horas60 + horas50 = 0 Then erros.Add("strMensagem_210")
        If dias < 1 Then erros.Add("strMensagem_211")

        Return String.Join(Environment.NewLine, erros.ConvertAll(Function(chave) resources.GetString(chave, culture)))
    End Function

    Public Function CRI_Inv_X_Valvula(ByVal potencia As Double, ByVal rendimento As Double, ByVal valorkWh As Double, ByVal valorInversor As Double, _
        ByVal horas100 As Double, ByVal horas90 As Double, ByVal horas80 As Double, ByVal horas70 As Double, _
        ByVal horas60 As Double, ByVal horas50 As Double, ByVal dias As Double) As String
        Return Calcula(Valvula, potencia, rendimento, valorkWh, valorInversor, {horas100, horas90, horas80, horas70, horas60, horas50}, dias)
    End Function

    Public Function CRI_Inv_X_ByPass(ByVal potencia As Double, ByVal rendimento As Double, ByVal valorkWh As Double, ByVal valorInversor As Double, _
        ByVal horas100 As Double, ByVal horas90 As Double, ByVal horas80 As Double, ByVal horas70 As Double, _
        ByVal horas60 As Double, ByVal horas50 As Double, ByVal dias As Double) As String
        Return Calcula(ByPass, potencia, rendimento, valorkWh, valorInversor, {horas100, horas90, horas80, horas70, horas60, horas50}, dias)
    End Function

    Public Function CRI_Inv_X_DamperEntrada(ByVal potencia As Double, ByVal rendimento As Double, ByVal valorkWh As Double, ByVal valorInversor As Double, _
        ByVal horas100 As Double, ByVal horas90 As Double, ByVal horas80 As Double, ByVal horas70 As Double, _
        ByVal horas60 As Double, ByVal horas50 As Double, ByVal dias As Double) As String
        Return Calcula(DamperEntrada, potencia, rendimento, valorkWh, valorInversor, {horas100, horas90, horas80, horas70, horas60, horas50}, dias)
    End Function

    Public Function CRI_Inv_X_DamperSaida(ByVal potencia As Double, ByVal rendimento As Double, ByVal valorkWh As Double, ByVal valorInversor As Double, _
        ByVal horas100 As Double, ByVal horas90 As Double, ByVal horas80 As Double, ByVal horas70 As Double, _
        ByVal horas60 As Double, ByVal horas50 As Double, ByVal dias As Double) As String
        Return Calcula(DamperSaida, potencia, rendimento, valorkWh, valorInversor, {horas100, horas90, horas80, horas70, horas60, horas50}, dias)
    End Function

    ''' <summary>
    ''' Returns "kWh;money;payback in years", each with two decimals in the current culture.
    ''' </summary>
    Private Function Calcula(ByVal metodo() As Double, ByVal potencia As Double, ByVal rendimento As Double, ByVal valorkWh As Double, _
        ByVal valorInversor As Double, ByVal horas() As Double, ByVal dias As Double) As String
        Dim economiakWh As Double = 0
        For i As Integer = 0 To horas.Length - 1
            economiakWh += horas(i) * dias * potencia / (rendimento / 100) * (metodo(i) - Inversor(i))
        Next
        Dim economiaValor As Double = economiakWh * valorkWh
        Return FormatNumber(economiakWh, 2) & ";" & FormatNumber(economiaValor, 2) & ";" & FormatNumber(valorInversor / economiaValor, 2)
    End Function

End Class
