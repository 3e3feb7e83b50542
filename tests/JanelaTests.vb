Imports System.IO

''' <summary>
''' The jobs of the main window and its Cálculo, Gráficos and Configurações panels, in Portuguese.
''' </summary>
<Collection("Janela")>
Public Class JanelaTests

    ''' <summary>
    ''' Joins the three result boxes with ";", so ";;" means all three are empty.
    ''' </summary>
    Private Function Resultados(ByVal c As Calculo) As String
        Return c.txtEconomiaAnualkWh.Text & ";" & c.txtEconomiaAnualValor.Text & ";" & c.txtTempoDeRetornoDeInvestimento.Text
    End Function

    <Fact>
    Public Sub AbreNoCalculoEmPortuguesSemMensagem()
        Executa(Sub(f)
                    Assert.Equal("GARRITIX - Retorno de Investimento em Inversores de Frequência", f.Text)
                    Assert.True(f.Calculo1.Visible)
                    Assert.False(f.Configuracoes1.Visible)
                    Assert.Equal("Cálculo", f.lnkCalculo.Text)
                    ' A single open form means no message box came up as the window opened.
                    Assert.Equal(1, Application.OpenForms.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub CalculaAsQuatroAplicacoes()
        ' The same figures that CalculoRI gives for the worked example, one per application index
        ' 0 to 3.
        Dim esperado() As String = {"33.533,33;16.766,67;0,30", "41.000,00;20.500,00;0,24", "26.200,00;13.100,00;0,38", "34.466,67;17.233,33;0,29"}
        For aplicacao As Integer = 0 To 3
            ' Gives each lambda its own copy of the loop index.
            Dim i As Integer = aplicacao
            Executa(Sub(f)
                        Preenche(f.Calculo1, i)
                        f.Calculo1.btnCalcular.PerformClick()
                        Assert.Equal(esperado(i), Resultados(f.Calculo1))
                    End Sub)
        Next
        Executa(Sub(f)
                    ' The panel still holds the example from the last pass, now in CV with the
                    ' valve; 10 CV count as 7,36 kW, which scales 33.533,33 by 0,736.
                    f.Calculo1.cboUnPotencia.SelectedIndex = 1
                    f.Calculo1.cboAplicacao.SelectedIndex = 0
                    f.Calculo1.btnCalcular.PerformClick()
                    Assert.Equal("24.680,53;12.340,27;0,41", Resultados(f.Calculo1))
                End Sub)
    End Sub

    <Fact>
    Public Sub RegraQueFalhaMostraMensagemELimpaResultados()
        Executa(Sub(f)
                    Preenche(f.Calculo1, 0)
                    f.Calculo1.btnCalcular.PerformClick()
                    ' Efficiency 150 breaks the rule of at most 100, while the results of the good
                    ' calculation are still showing.
                    f.Calculo1.txtRendimento.Text = "150"
                End Sub)
        Dim mensagem As String = Responde(DialogResult.OK, Sub(f) f.Calculo1.btnCalcular.PerformClick())
        Assert.Equal("O rendimento do motor deve ser um número maior que zero e até 100.", mensagem)
        ' A failed check leaves all three result boxes empty.
        Assert.Equal(";;", Executa(Function(f) Resultados(f.Calculo1)))
    End Sub

    <Fact>
    Public Sub CampoVazioOuComLetrasMostraOIconeDeErro()
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    ' Each of the four text inputs is tried empty, then with letters, then as a
                    ' pt-BR decimal with a comma, which clears the error.
                    For Each campo As TextBox In {c.txtPotenciaMotor, c.txtRendimento, c.txtValorkWh, c.txtValorInversorDeFrequencia}
                        campo.Text = ""
                        ' Setting Text doesn't raise Validated, so Sai raises it as leaving the
                        ' field would.
                        Sai(campo)
                        Assert.Equal("Este campo é obrigatório.", c.ErrorProvider1.GetError(campo))
                        campo.Text = "abc"
                        Sai(campo)
                        Assert.Equal("Este campo deve conter caracteres numéricos.", c.ErrorProvider1.GetError(campo))
                        campo.Text = "1,5"
                        Sai(campo)
                        Assert.Equal("", c.ErrorProvider1.GetError(campo))
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub LimparEsvaziaEntradasEResultados()
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    ' Fills the damper-at-inlet example with extra hours and calculates, then
                    ' clears, so both the inputs and the results have something to lose.
                    Preenche(c, 2)
                    c.txtReferencia.Text = "Bomba 3"
                    c.nudVazao_100.Value = 2
                    c.nudVazao_10.Value = 2
                    c.btnCalcular.PerformClick()
                    c.btnLimpar.PerformClick()
                    Assert.Equal("", c.txtReferencia.Text & c.txtPotenciaMotor.Text & c.txtRendimento.Text & c.txtValorkWh.Text & c.txtValorInversorDeFrequencia.Text)
                    Assert.Equal(";;", Resultados(c))
                    ' Clearing sets the days to 365, not 0, and puts the power unit back to kW.
                    Assert.Equal(365, c.nudDiasEmOperacao.Value)
                    Assert.Equal(0, c.nudVazao_100.Value + c.nudVazao_50.Value + c.nudVazao_10.Value)
                    Assert.Equal(0, c.cboUnPotencia.SelectedIndex)
                End Sub)
    End Sub

    <Fact>
    Public Sub GraficosMostraOGraficoDaAplicacao()
        Executa(Sub(f)
                    ' Index 2 is the damper at the inlet, so the chart shown must be the
                    ' Portuguese image for that case.
                    f.Calculo1.cboAplicacao.SelectedIndex = 2
                    Clica(f.lnkGrafico)
                    Assert.True(f.Grafico1.Visible)
                    ' Sizes are compared rather than image objects, since the picture box and the
                    ' resource property need not hold the same instance.
                    Assert.Equal(Global.GARRITIX.AUTOMACAO.CRI.My.Resources.pt_ventilador_exaustor_damper_na_entrada.Size, f.Grafico1.picGrafico.Image.Size)
                    ' With no application chosen, the chart panel shows no image.
                    f.Calculo1.cboAplicacao.SelectedIndex = -1
                    Clica(f.lnkGrafico)
                    Assert.Null(f.Grafico1.picGrafico.Image)
                    ' Goes back to Cálculo so that later tests find that panel showing.
                    Clica(f.lnkCalculo)
                End Sub)
    End Sub

    <Fact>
    Public Sub ConfiguracoesSalvaRestauraELevaAMoedaAoCalculo()
        Executa(Sub(f)
                    Clica(f.lnkConfiguracoes)
                    Dim c As Configuracoes = f.Configuracoes1
                    Assert.True(c.Visible)
                    c.txtEmpresa.Text = "Usina Norte"
                    c.cboPais.Text = "Portugal"
                    c.cboMoeda.Text = "US$"
                    ' A fresh settings object reads what was stored, so these checks prove that
                    ' Salvar wrote the values rather than only holding them in memory.
                    Clica(c.lnkSalvar)
                    Dim lidas As New Global.GARRITIX.AUTOMACAO.CRI.My.MySettings
                    Assert.Equal("Usina Norte", lidas.Empresa)
                    Assert.Equal("Portugal", lidas.Pais)
                    Assert.Equal("US$", lidas.Moeda)
                    Clica(f.lnkCalculo)
                    ' The labels are checked after a width change; the chosen currency must show
                    ' in both money labels of Cálculo.
                    f.Width += 20
                    Assert.Equal("Economia anual (US$):", f.Calculo1.lblEconomiaAnualValor.Text)
                    Assert.Equal("Valor do kWh (US$):", f.Calculo1.lblValorDokWh.Text)
                    ' Restore defaults empties the company, sets Brasil and R$, and stores them,
                    ' as the fresh settings reading R$ shows.
                    Clica(c.lnkAbrir)
                    Assert.Equal("", c.txtEmpresa.Text)
                    Assert.Equal("Brasil", c.cboPais.Text)
                    Assert.Equal("R$", c.cboMoeda.Text)
                    Assert.Equal("R$", New Global.GARRITIX.AUTOMACAO.CRI.My.MySettings().Moeda)
                    ' The width goes back to the size the other tests expect, and the money label
                    ' shows R$ again.
                    f.Width -= 20
                    Assert.Equal("Economia anual (R$):", f.Calculo1.lblEconomiaAnualValor.Text)
                End Sub)
    End Sub

    Private Function Navegador(ByVal acao As Action(Of frmMain)) As String
        ' The file named by IEXPLORE_LOG is where the test reads what the link asked to open. The
        ' variable is set in this process so that processes started from it inherit it.
        Dim registro As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", registro)
        Executa(acao)
        ' Waits up to 50 × 100 ms = 5 s for the file to get text, then returns that text trimmed.
        For espera As Integer = 1 To 50
            If File.ReadAllText(registro).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return File.ReadAllText(registro).Trim()
    End Function

    <Fact>
    Public Sub ModelosEGARRITIXNetAbremAPaginaEVoltamAGuiaAnterior()
        Assert.Equal("www.vendorportal.example/br/Produtos-e-Servicos/Automacao/Drives", Navegador(Sub(f)
                                                                                                      Clica(f.lnkConfiguracoes)
                                                                                                      Dim cores As New List(Of Color)
                                                                                                      ' Records each back color the link takes, so the
                                                                                                      ' test sees its first change even when the color
                                                                                                      ' changes again afterwards.
                                                                                                      AddHandler f.lnkModelos.BackColorChanged, Sub() cores.Add(f.lnkModelos.BackColor)
                                                                                                      Clica(f.lnkModelos)
                                                                                                      ' The link turns white first; afterwards the tab
                                                                                                      ' open before it, Configurações, is still showing
                                                                                                      ' and its link is white.
                                                                                                      Assert.Equal(Color.White, cores(0))
                                                                                                      Assert.True(f.Configuracoes1.Visible)
                                                                                                      Assert.Equal(Color.White, f.lnkConfiguracoes.BackColor)
                                                                                                  End Sub))
        Assert.Equal("www.vendorportal.example", Navegador(Sub(f)
                                                               Clica(f.lnkCalculo)
                                                               ' Used from Cálculo, the link leaves Cálculo
                                                               ' showing.
                                                               Clica(f.lnkGARRITIXNet)
                                                               Assert.True(f.Calculo1.Visible)
                                                           End Sub))
    End Sub

    <Fact>
    Public Sub PortalEContatosAbremSuasPaginas()
        Assert.Equal("www.vendorportal.example", Navegador(Sub(f) Clica(f.lnkPortalGARRITIX)))
        ' Addresses are compared as exact text, including the scheme where the link gives one.
        Assert.Equal("http://www.vendorportal.example/br/Contato/Fale-Conosco", Navegador(Sub(f) Clica(f.lnkContatos)))
    End Sub

    <Fact>
    Public Sub FecharPerguntaENaoMantemAJanela()
        ' Answering No to the close question keeps the window open, so the shared window stays up
        ' for the other tests.
        Dim pergunta As String = Responde(DialogResult.No, Sub(f) f.Close())
        Assert.Equal("Tem certeza que quer fechar o software?", pergunta)
        Assert.True(Executa(Function(f) f.Visible))
    End Sub

    <Fact>
    Public Sub RedimensionarMantemPaineisECabecalhoNoLugar()
        Executa(Sub(f)
                    ' At 1200 × 820 the Cálculo panel ends 17 px from the right edge and 40 px
                    ' from the bottom. The header panel ends 7 px further in, PictureBox4 ends at
                    ' 17 px, PictureBox3 ends at 1200 − PictureBox4's width − 15, and the panel's
                    ' background picture keeps the panel's height.
                    f.Size = New Size(1200, 820)
                    Assert.Equal(New Size(1200 - f.Calculo1.Left - 17, 820 - f.Calculo1.Top - 40), f.Calculo1.Size)
                    Assert.Equal(1200 - 17 - 7, f.pnlLinksTopoEBandeiras.Right)
                    Assert.Equal(1200 - 17, f.PictureBox4.Right)
                    Assert.Equal(1200 - f.PictureBox4.Width - 15, f.PictureBox3.Right)
                    Assert.Equal(f.Calculo1.Height, f.Calculo1.picTarefasFundo.Height)
                End Sub)
    End Sub

    <Fact>
    Public Sub TrocaOIdiomaDaJanelaInteira()
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    ' Application 1, by-pass, is filled in Portuguese and must stay selected
                    ' through each switch, with its name translated.
                    Preenche(c, 1)
                    ' Index 1 is English, and the window title, the links, both panels and the
                    ' combo texts all change.
                    f.cboIdioma.SelectedIndex = 1
                    Assert.Equal("GARRITIX - VFD Calculator", f.Text)
                    Assert.Equal({"Calculation", "Charts", "Settings", "Contacts"}, {f.lnkCalculo.Text, f.lnkGrafico.Text, f.lnkConfiguracoes.Text, f.lnkContatos.Text})
                    Assert.Equal({"Calculate", "Annual savings (R$):", "Save as text", "Centrifugal pump - by-pass", "kW"}, {c.btnCalcular.Text, c.lblEconomiaAnualValor.Text, c.lnkSalvarComoTexto.Text, c.cboAplicacao.Text, c.cboUnPotencia.Text})
                    Assert.Equal({"Company:", "Restore defaults"}, {f.Configuracoes1.Label5.Text, f.Configuracoes1.lnkAbrir.Text})
                    ' English reads a decimal point, so the price is typed as 0.50. The by-pass
                    ' results then come out as 41,000.00 with comma thousands and point decimals.
                    c.txtValorkWh.Text = "0.50"
                    c.btnCalcular.PerformClick()
                    Assert.Equal("41,000.00;20,500.00;0.24", Resultados(c))
                End Sub)
        Assert.Equal("The motor efficiency must be a number greater than zero and up to 100.", Responde(DialogResult.OK, Sub(f)
                                                                                                                               ' Efficiency 0 fails the same rule, now worded in
                                                                                                                               ' English.
                                                                                                                               f.Calculo1.txtRendimento.Text = "0"
                                                                                                                               f.Calculo1.btnCalcular.PerformClick()
                                                                                                                           End Sub))
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    ' Index 2 is Spanish. The unit box is switched to CV and checked, the
                    ' efficiency left at 0 and the price are typed again in comma form, and kW is
                    ' chosen again before calculating.
                    f.cboIdioma.SelectedIndex = 2
                    Assert.Equal("GARRITIX – Retorno de la Inversión en Convertidores de Frecuencia", f.Text)
                    Assert.Equal({"Configuración", "Ahorro anual (R$):", "Bomba centrífuga - by-pass", "Empresa:"}, {f.lnkConfiguracoes.Text, c.lblEconomiaAnualValor.Text, c.cboAplicacao.Text, f.Configuracoes1.Label5.Text})
                    c.cboUnPotencia.SelectedIndex = 1
                    Assert.Equal("CV", c.cboUnPotencia.Text)
                    c.txtRendimento.Text = "90"
                    c.txtValorkWh.Text = "0,50"
                    c.cboUnPotencia.SelectedIndex = 0
                    c.btnCalcular.PerformClick()
                    Assert.Equal("41.000,00;20.500,00;0,24", Resultados(c))
                    ' Index 0 brings back the Portuguese texts, leaving the window as the other
                    ' tests expect.
                    f.cboIdioma.SelectedIndex = 0
                    Assert.Equal("GARRITIX - Retorno de Investimento em Inversores de Frequência", f.Text)
                    Assert.Equal({"Cálculo", "Economia anual (R$):", "Bomba centrífuga - by-pass", "Empresa:"}, {f.lnkCalculo.Text, c.lblEconomiaAnualValor.Text, c.cboAplicacao.Text, f.Configuracoes1.Label5.Text})
                End Sub)
    End Sub

End Class
