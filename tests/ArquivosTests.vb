Imports System.IO

''' <summary>
''' Saving, reopening, the text report and printing, from the Cálculo panel, in Portuguese.
''' </summary>
<Collection("Janela")>
Public Class ArquivosTests

    ' A file in a new, empty folder: Mono's file dialog deadlocks when it is closed while it still
    ' makes thumbnails of the images in the folder that it shows.
    Private Shared Function Temporario(ByVal extensao As String) As String
        ' Only the folder is created here; the returned path names a file that does not exist yet,
        ' so the dialog or the test writes it.
        Return Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName, "calculo" & extensao)
    End Function

    ''' <summary>
    ''' Opens the file through the Cálculo panel's link with its dialog answered OK, so the result
    ''' is the dialog's title, "Open", then the text of any message box that the opening raises, one
    ''' a line.
    ''' </summary>
    Private Shared Function Abre(ByVal arquivo As String) As String
        Return Responde(DialogResult.OK, Sub(f)
                                             f.Calculo1.OpenFileDialog1.FileName = arquivo
                                             Clica(f.Calculo1.lnkAbrir)
                                         End Sub)
    End Function

    <Fact>
    Public Sub SalvarComoSalvarEAbrirRestauramAsEntradas()
        ' Saves a damper-at-outlet case (application 3) with hours only at 100 %, 60 % and 20 % of
        ' the flow, then checks the file, a plain Save, a cancelled Save As and a reopening over
        ' other inputs.
        Dim arquivo As String = Temporario(".wau")
        Dim caixas As String = Responde(DialogResult.OK, Sub(f)
                                                             Dim c As Calculo = f.Calculo1
                                                             c.btnLimpar.PerformClick()
                                                             c.cboAplicacao.SelectedIndex = 3
                                                             c.txtPotenciaMotor.Text = "10"
                                                             c.txtRendimento.Text = "90"
                                                             c.txtValorkWh.Text = "0,50"
                                                             c.txtValorInversorDeFrequencia.Text = "5000"
                                                             c.nudVazao_100.Value = 4
                                                             c.nudVazao_60.Value = 4
                                                             c.nudVazao_20.Value = 3
                                                             c.SaveFileDialog1.FileName = arquivo
                                                             Clica(c.lnkSalvarComo)
                                                         End Sub)
        ' Only the Save As dialog opened; a save that works shows no message box.
        Assert.Equal("Save As", caixas)
        ' The fields, as these values show, are: application, reference, days, hours at 100 to 60
        ' %, hours at 50 %, power, a flag that is TRUE with kW chosen, kWh price, inverter price,
        ' efficiency, then hours at 40, 30, 20 and 10 %. The price keeps the comma it was typed
        ' with.
        Assert.Equal("3,"""",""365"",""4"",""0"",""0"",""0"",""4"",""0"",""10"",#TRUE#,""0,50"",""5000"",""90"",""0"",""0"",""3"",""0""", File.ReadAllText(arquivo).Trim())
        ' Once Save As has chosen a file, Save writes to it without a dialog, so no box text comes
        ' back.
        Assert.Equal("", Responde(DialogResult.OK, Sub(f)
                                                       f.Calculo1.txtReferencia.Text = "Ventilador 2"
                                                       Clica(f.Calculo1.lnkSalvar)
                                                   End Sub))
        Assert.StartsWith("3,""Ventilador 2"",", File.ReadAllText(arquivo))
        ' Cancel in Save As keeps the file that the earlier Save As chose as it was.
        Assert.Equal("Save As", Responde(DialogResult.Cancel, Sub(f)
                                                                  f.Calculo1.txtReferencia.Text = "Cancelado"
                                                                  Clica(f.Calculo1.lnkSalvarComo)
                                                              End Sub))
        Assert.StartsWith("3,""Ventilador 2"",", File.ReadAllText(arquivo))
        ' Clears the panel and sets another application and CV, so the reopening has to restore
        ' each value from the file.
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    c.btnLimpar.PerformClick()
                    c.cboAplicacao.SelectedIndex = 1
                    c.cboUnPotencia.SelectedIndex = 1
                End Sub)
        Assert.Equal("Open", Abre(arquivo))
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    ' Unit index 0 comes back from the TRUE flag; the older-file test shows FALSE
                    ' giving index 1.
                    Assert.Equal({3, 0}, {c.cboAplicacao.SelectedIndex, c.cboUnPotencia.SelectedIndex})
                    Assert.Equal({"Ventilador 2", "10", "90", "0,50", "5000"}, {c.txtReferencia.Text, c.txtPotenciaMotor.Text, c.txtRendimento.Text, c.txtValorkWh.Text, c.txtValorInversorDeFrequencia.Text})
                    Assert.Equal({365D, 4D, 4D, 3D, 0D}, {c.nudDiasEmOperacao.Value, c.nudVazao_100.Value, c.nudVazao_60.Value, c.nudVazao_20.Value, c.nudVazao_10.Value})
                    ' Results are recomputed on opening. The 60 % hours count at 0,86 − 0,216 =
                    ' 0,644 and the 20 % hours at the 50-or-less gap 0,81 − 0,125 = 0,685, so (4 ×
                    ' 0,644 + 3 × 0,685) × 365 × 10 / 0,9 = 4,631 × 4055,56 = 18.781,28 kWh. The
                    ' money is half that, and 5000 / 9.390,64 = 0,53 years.
                    Assert.Equal({"18.781,28", "9.390,64", "0,53"}, {c.txtEconomiaAnualkWh.Text, c.txtEconomiaAnualValor.Text, c.txtTempoDeRetornoDeInvestimento.Text})
                End Sub)
        ' Cancel in Open leaves the inputs as they are.
        Assert.Equal("Open", Responde(DialogResult.Cancel, Sub(f)
                                                               f.Calculo1.txtReferencia.Text = "Nova"
                                                               Clica(f.Calculo1.lnkAbrir)
                                                           End Sub))
        Assert.Equal("Nova", Executa(Function(f) f.Calculo1.txtReferencia.Text))
    End Sub

    <Fact>
    Public Sub AbreArquivoDe13CamposEZeraAsVazoesDe40A10()
        Dim arquivo As String = Temporario(".wau")
        ' An older, shorter line that ends at the efficiency and has no fields for 40 to 10 % of
        ' the flow; its ninth field, 2, is read as the hours at 50 %.
        File.WriteAllText(arquivo, "1,""Antigo"",""300"",""4"",""4"",""4"",""4"",""4"",""2"",""10"",#FALSE#,""0,50"",""5000"",""90""" & Environment.NewLine)
        Executa(Sub(f)
                    f.Calculo1.btnLimpar.PerformClick()
                    ' Sets hours at 40 % so the test can see that the reopening zeroes them rather
                    ' than keeping them.
                    f.Calculo1.nudVazao_40.Value = 2
                End Sub)
        Assert.Equal("Open", Abre(arquivo))
        Executa(Sub(f)
                    Dim c As Calculo = f.Calculo1
                    ' Application 1 is the by-pass, and the FALSE flag gives unit index 1, CV.
                    Assert.Equal({1, 1}, {c.cboAplicacao.SelectedIndex, c.cboUnPotencia.SelectedIndex})
                    Assert.Equal({"Antigo", "90"}, {c.txtReferencia.Text, c.txtRendimento.Text})
                    Assert.Equal({2D, 0D}, {c.nudVazao_50.Value, c.nudVazao_40.Value})
                    ' Traced as by-pass in CV: 10 × 0,736 = 7,36 kW and 300 × 7,36 / 0,9 =
                    ' 2453,33. The hours weigh 4 × (0,271 + 0,488 + 0,657 + 0,784) + 2 × 0,875 =
                    ' 10,55, which gives 25.882,67 kWh, 12.941,33 in money and 5000 / 12.941,33 =
                    ' 0,39 years.
                    Assert.Equal({"25.882,67", "12.941,33", "0,39"}, {c.txtEconomiaAnualkWh.Text, c.txtEconomiaAnualValor.Text, c.txtTempoDeRetornoDeInvestimento.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub ArquivoVazioOuIlegivelMostraAMensagem52()
        ' The dialog title comes first, then the message box's text on the next line.
        Dim mensagem As String = "Open" & Environment.NewLine & "Não foi possível abrir o arquivo: ele está vazio ou fora do formato."
        Dim vazio As String = Temporario(".wau")
        File.WriteAllText(vazio, "")
        Assert.Equal(mensagem, Abre(vazio))
        ' Text that is not a saved calculation ends in the same message as an empty file.
        Dim ilegivel As String = Temporario(".wau")
        File.WriteAllText(ilegivel, "isto não é um cálculo")
        Assert.Equal(mensagem, Abre(ilegivel))
    End Sub

    <Fact>
    Public Sub SalvarComoTextoEscreveCabecalhoEntradasEResultados()
        ' Writes the text report of the worked example with a company and a phone set in the
        ' settings, then checks the layout line by line.
        Dim arquivo As String = Temporario(".txt")
        Dim config = Global.GARRITIX.AUTOMACAO.CRI.My.MySettings.Default
        Responde(DialogResult.OK, Sub(f)
                                      config.Empresa = "Usina Norte"
                                      config.Telefone = "11 5555-0101"
                                      Preenche(f.Calculo1, 0)
                                      f.Calculo1.txtReferencia.Text = "Bomba 3"
                                      f.Calculo1.btnCalcular.PerformClick()
                                      f.Calculo1.SaveFileDialog2.FileName = arquivo
                                      Clica(f.Calculo1.lnkSalvarComoTexto)
                                      ' Reload rereads the stored settings and drops the company
                                      ' and phone set above unless they were saved, so later tests
                                      ' don't see them.
                                      config.Reload()
                                  End Sub)
        Dim linhas() As String = File.ReadAllLines(arquivo)
        ' The header line is 80 wide: the 11-character company on the left, the 16-character
        ' "Data: dd/MM/yyyy" on the right, and 80 − 11 − 16 = 53 spaces between, the way
        ' GetBiAlinhedText joins them.
        Assert.Equal("Usina Norte" & Space(80 - 11 - 16) & "Data: " & Date.Today.ToString("dd/MM/yyyy"), linhas(0))
        Assert.EndsWith("Telefone: 11 5555-0101", linhas(1))
        Assert.Equal(80, linhas(1).Length)
        ' A rule of 80 dashes closes the header.
        Assert.Equal(New String("-"c, 80), linhas(3))
        Assert.Equal({"Bomba centrífuga - válvula", "Referência: Bomba 3"}, {linhas(6), linhas(7)})
        ' Label and value lines are 50 wide: 23 characters of label, 25 spaces and 2 of value.
        Assert.Contains("Potência do motor (kW):" & Space(50 - 23 - 2) & "10", linhas)
        Assert.Contains("Economia anual (R$):" & Space(50 - 20 - 9) & "16.766,67", linhas)
        ' The note is found three lines below the days line (25 + 22 + 3 = 50 wide). Its first
        ' three lines are joined again with spaces, which undoes breaks made only at spaces.
        Dim nota As String = String.Join(" ", linhas.Skip(Array.IndexOf(linhas, "Dias em operação por ano:" & Space(22) & "300") + 3).Take(3))
        Assert.StartsWith("Os valores são estimativas, calculadas", nota)
        ' No line passes 80 columns; for the wrapped note this holds while none of its words is
        ' longer than a line.
        Assert.True(linhas.All(Function(l) l.Length <= 80))
    End Sub

    ''' <summary>
    ''' Runs the action, answering its print dialog with OK, and returns the text of the PDF that the
    ''' stand-in printer writes.
    ''' </summary>
    Private Shared Function Impresso(ByVal acao As Action(Of frmMain)) As String
        ' The printer writes its PDFs into the PDF folder in the user's home. Files already there
        ' before the print are noted, so only the new one is taken.
        Dim pasta As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim antes As New HashSet(Of String)(If(Directory.Exists(pasta), Directory.GetFiles(pasta), {}))
        Assert.Equal("Print", Responde(DialogResult.OK, acao))
        Dim novo As String = Nothing
        ' Waits up to 300 × 100 ms = 30 s for a new PDF that is not empty.
        For espera As Integer = 1 To 300
            novo = If(Directory.Exists(pasta), Directory.GetFiles(pasta, "*.pdf").FirstOrDefault(Function(p) Not antes.Contains(p)), Nothing)
            If novo IsNot Nothing AndAlso New FileInfo(novo).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(novo)
        ' A file that is not empty may still be growing, so the test waits a little longer before
        ' reading it.
        Threading.Thread.Sleep(500)
        ' With "-" as its output file, pdftotext writes the text to standard output.
        Dim texto As New Process With {.StartInfo = New ProcessStartInfo("pdftotext", """" & novo & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        texto.Start()
        ' Standard output is read to its end before WaitForExit, so the tool can't block on a full
        ' pipe.
        Dim relatorio As String = texto.StandardOutput.ReadToEnd()
        texto.WaitForExit()
        ' Mono leaves its hidden "Printing" status forms open after a print confirmed in its dialog.
        Executa(Sub(f) Application.OpenForms.Cast(Of Form).Where(Function(x) Not x.Visible).ToList().ForEach(Sub(x) x.Dispose()))
        Return relatorio
    End Function

    <Fact>
    Public Sub ImprimirCalculaEImprimeORelatorioNaImpressora()
        Dim relatorio As String = Impresso(Sub(f)
                                               Preenche(f.Calculo1, 0)
                                               f.Calculo1.txtReferencia.Text = "Bomba 3"
                                               ' The result box is emptied before printing, yet the
                                               ' report carries the computed figures, so Print
                                               ' calculates first.
                                               f.Calculo1.txtEconomiaAnualkWh.Text = ""
                                               f.Calculo1.btnImprimir.PerformClick()
                                           End Sub)
        ' The title, the application, the power with its unit, the three results of the worked
        ' example and the start of the note.
        For Each parte As String In {"Cálculo de Retorno de Investimento em Inversores de Frequência", "Bomba centrífuga - válvula", "10 kW", "33.533,33", "16.766,67", "0,30", "A economia anual é estimada"}
            Assert.Contains(parte, relatorio)
        Next
        ' PrintCalculoRI.Imprimir, with its own dialog, prints once the dialog is confirmed.
        Assert.Contains("Bomba 7", Impresso(Sub(f)
                                                ' Built outside the window with its own resource
                                                ' manager and the pt-BR culture; the reference set
                                                ' here has to appear in the printed text.
                                                Dim impressao As New PrintCalculoRI With {.component_resource_manager = New ComponentModel.ComponentResourceManager(GetType(Calculo)), .objCulture = New Globalization.CultureInfo("pt-BR"), .culture = "pt-BR", .Referencia = "Bomba 7"}
                                                impressao.Imprimir()
                                            End Sub))
    End Sub

End Class
