Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading

Public Class CalculoRITests

    Private ReadOnly Calc As New CalculoRI
    Private ReadOnly Recursos As New ComponentResourceManager(GetType(Calculo))
    Private ReadOnly PtBR As New CultureInfo("pt-BR")

    Public Sub New()
        ' Validate reads text with IsNumeric and CDbl, and Calcula formats with FormatNumber, both
        ' in the thread's culture. Each test instance therefore sets pt-BR: comma decimals and dot
        ' thousands.
        Thread.CurrentThread.CurrentCulture = PtBR
    End Sub

    <Fact>
    Public Sub CalculaOExemploParaAsQuatroAplicacoes()
        ' For the valve, each flow step weighs 4 × 300 × 10 / 0,9 = 13.333,33 kWh times its gap to
        ' the inverter. The gaps sum to 0 + 0,241 + 0,418 + 0,547 + 0,634 + 0,675 = 2,515, giving
        ' 33.533,33 kWh, half that in money and 5000 / 16.766,67 = 0,30 years.
        Assert.Equal("33.533,33;16.766,67;0,30", Calc.CRI_Inv_X_Valvula(10, 90, 0.5, 5000, 4, 4, 4, 4, 4, 4, 300))
        Assert.Equal("41.000,00;20.500,00;0,24", Calc.CRI_Inv_X_ByPass(10, 90, 0.5, 5000, 4, 4, 4, 4, 4, 4, 300))
        Assert.Equal("26.200,00;13.100,00;0,38", Calc.CRI_Inv_X_DamperEntrada(10, 90, 0.5, 5000, 4, 4, 4, 4, 4, 4, 300))
        Assert.Equal("34.466,67;17.233,33;0,29", Calc.CRI_Inv_X_DamperSaida(10, 90, 0.5, 5000, 4, 4, 4, 4, 4, 4, 300))
    End Sub

    <Fact>
    Public Sub CalculaEmCvConvertidoParaKW()
        ' 10 CV at 0,736 kW each scales the valve figures by 0,736.
        Assert.Equal("24.680,53;12.340,27;0,41", Calc.CRI_Inv_X_Valvula(10 * 0.736, 90, 0.5, 5000, 4, 4, 4, 4, 4, 4, 300))
    End Sub

    Private Function Valida(potencia As Double, rendimento As String, valorkWh As String, valorInversor As String,
                            h100 As Double, h90 As Double, h50 As Double, dias As Double) As String
        ' Hours at 80, 70 and 60 % are 0; the unit and currency get values that Validate never
        ' reads.
        Return Calc.Validate(Recursos, PtBR, potencia, rendimento, valorkWh, valorInversor, h100, h90, 0, 0, 0, h50, dias, 0, "")
    End Function

    Private Function Mensagem(numero As Integer) As String
        Return Recursos.GetString("strMensagem_" & numero, PtBR)
    End Function

    <Fact>
    Public Sub AceitaEntradaNosLimites()
        ' The edges that pass are efficiency exactly 100, hours summing exactly 24 and one day.
        Assert.Equal("", Valida(0.1, "100", "0,01", "1", 0, 0, 24, 1))
    End Sub

    <Fact>
    Public Sub RecusaCadaRegraComSuaMensagem()
        Assert.Equal(Mensagem(205), Valida(0, "90", "0,5", "5000", 4, 4, 4, 300))
        Assert.Equal(Mensagem(206), Valida(10, "0", "0,5", "5000", 4, 4, 4, 300))
        Assert.Equal(Mensagem(206), Valida(10, "100,5", "0,5", "5000", 4, 4, 4, 300))
        Assert.Equal(Mensagem(206), Valida(10, "abc", "0,5", "5000", 4, 4, 4, 300))
        Assert.Equal(Mensagem(207), Valida(10, "90", "", "5000", 4, 4, 4, 300))
        Assert.Equal(Mensagem(207), Valida(10, "90", "0", "5000", 4, 4, 4, 300))
        Assert.Equal(Mensagem(208), Valida(10, "90", "0,5", "x", 4, 4, 4, 300))
        Assert.Equal(Mensagem(209), Valida(10, "90", "0,5", "5000", 10, 10, 5, 300))
        ' All 24 hours at full flow leave nothing below 100 %, so rule 210 fails on its own.
        Assert.Equal(Mensagem(210), Valida(10, "90", "0,5", "5000", 24, 0, 0, 300))
        Assert.Equal(Mensagem(211), Valida(10, "90", "0,5", "5000", 4, 4, 4, 0))
    End Sub

    <Fact>
    Public Sub JuntaUmaMensagemPorLinha()
        ' Two failing rules come back in rule order, one a line.
        Assert.Equal(Mensagem(205) & Environment.NewLine & Mensagem(211), Valida(-1, "90", "0,5", "5000", 4, 4, 4, 0))
    End Sub

End Class
