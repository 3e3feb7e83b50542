' Runs an input-and-results panel that turns motor power, a rating figure, two prices, days in
' operation and hours at each flow step into three result boxes. The calculate handler converts
' and checks the inputs with CalculoRI.Validate, then passes them to one of four CalculoRI
' methods, picked by the application combo, and splits the semicolon-separated answer into the
' result boxes. Printing and file opening both call that handler first, so their outputs match the
' inputs on screen. SetUICulture reloads the localized texts and combo items while keeping the
' current selections, and sets the thread culture that VB's implicit text-to-number conversions in
' this class rely on.
Partial Public Class Calculo
    Inherits System.Windows.Forms.UserControl

#Region " Math "

    ''' <summary>
    ''' Selects the first item of the application and power-unit combos, so a fresh control
    ''' calculates with SelectedIndex 0 (kW) instead of -1; it needs both combos to already hold
    ''' items, or Items(0) throws.
    ''' </summary>
    Private Sub Calculo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Configura interface com vaor padrão.
        cboAplicacao.SelectedItem = cboAplicacao.Items(0)
        cboUnPotencia.SelectedItem = cboUnPotencia.Items(0)
        cboMoeda.Text = My.MySettings.Default.Moeda()
    End Sub
    ''' <summary>
    ''' Converts the inputs, rejects them if Validate returns a message, and otherwise fills the
    ''' three result boxes from the chosen CalculoRI method; print and open call it with Nothing
    ''' arguments, and it does not read them.
    ''' </summary>
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        Try
            ' Validando entradas de dados.
            ' Rendimento
            ' Potencia.
            ' Valor do kWh.

            Dim oCalculoRI As CalculoRI
            oCalculoRI = New CalculoRI

            Dim MotPotFinal As Double
            Dim strErro As String

            Dim strResultado As String = String.Empty
            Dim resultado() As String

            ' Index 0 takes the text as kW; otherwise the value is multiplied by 0.736, so 10 cv
            ' becomes 7.36, and Validate and the calculation always receive the converted figure.
            ' Text that is not a number raises InvalidCastException here, which the first Catch
            ' swallows, leaving the result boxes untouched.
            If cboUnPotencia.SelectedIndex = 0 Then 'kW
                MotPotFinal = txtPotenciaMotor.Text
            Else 'cv
                MotPotFinal = txtPotenciaMotor.Text * 0.736
            End If

            ' Validando entradas para o Calculo.
            strErro = oCalculoRI.Validate(component_resource_manager, objCulture, _
                MotPotFinal, txtRendimento.Text, txtValorkWh.Text, txtValorInversorDeFrequencia.Text, _
            Convert.ToDouble(nudVazao_100.Value), _
            Convert.ToDouble(nudVazao_90.Value), _
            Convert.ToDouble(nudVazao_80.Value), _
            Convert.ToDouble(nudVazao_70.Value), _
            Convert.ToDouble(nudVazao_60.Value), _
            Convert.ToDouble(nudVazao_50.Value) + Convert.ToDouble(nudVazao_40.Value) + Convert.ToDouble(nudVazao_30.Value) + Convert.ToDouble(nudVazao_20.Value) + Convert.ToDouble(nudVazao_10.Value),
            Convert.ToDouble(nudDiasEmOperacao.Value), cboUnPotencia.SelectedIndex, cboMoeda.Text)
            ' Validate returns an empty string when the inputs pass; any text is shown to the user
            ' after the results are cleared, and nothing is calculated. Validate and each
            ' calculation get the 50 to 10 % hours as a single summed argument, so 40 + 0 + 20 + 0
            ' + 10 hours arrive as 70.
            If strErro.Length > 0 Then
                LimparResultados()
                MsgBox(strErro, MsgBoxStyle.Information, Me.ParentForm.Text)
            Else
                ' The four application indexes map one-to-one to the four CalculoRI methods; with
                ' no selection (-1), strResultado stays empty, so Split gives one element and
                ' reading resultado(1) throws, which the general Catch reports.
                Select Case cboAplicacao.SelectedIndex
                    Case 0
                        strResultado = oCalculoRI.CRI_Inv_X_Valvula(MotPotFinal, txtRendimento.Text, txtValorkWh.Text, txtValorInversorDeFrequencia.Text, _
                            Convert.ToDouble(nudVazao_100.Value), _
                            Convert.ToDouble(nudVazao_90.Value), _
                            Convert.ToDouble(nudVazao_80.Value), _
                            Convert.ToDouble(nudVazao_70.Value), _
                            Convert.ToDouble(nudVazao_60.Value), _
                            Convert.ToDouble(nudVazao_50.Value) + Convert.ToDouble(nudVazao_40.Value) + Convert.ToDouble(nudVazao_30.Value) + Convert.ToDouble(nudVazao_20.Value) + Convert.ToDouble(nudVazao_10.Value),
                            Convert.ToDouble(nudDiasEmOperacao.Value))
                    Case 1
                        strResultado = oCalculoRI.CRI_Inv_X_ByPass(MotPotFinal, txtRendimento.Text, txtValorkWh.Text, txtValorInversorDeFrequencia.Text, _
                        Convert.ToDouble(nudVazao_100.Value), _
                        Convert.ToDouble(nudVazao_90.Value), _
                        Convert.ToDouble(nudVazao_80.Value), _
                        Convert.ToDouble(nudVazao_70.Value), _
                        Convert.ToDouble(nudVazao_60.Value), _
                        Convert.ToDouble(nudVazao_50.Value) + Convert.ToDouble(nudVazao_40.Value) + Convert.ToDouble(nudVazao_30.Value) + Convert.ToDouble(nudVazao_20.Value) + Convert.ToDouble(nudVazao_10.Value),
                        Convert.ToDouble(nudDiasEmOperacao.Value))
                    Case 2
                        strResultado = oCalculoRI.CRI_Inv_X_DamperEntrada(MotPotFinal, txtRendimento.Text, txtValorkWh.Text, txtValorInversorDeFrequencia.Text, _
                        Convert.ToDouble(nudVazao_100.Value), _
                        Convert.ToDouble(nudVazao_90.Value), _
                        Convert.ToDouble(nudVazao_80.Value), _
                        Convert.ToDouble(nudVazao_70.Value), _
                        Convert.ToDouble(nudVazao_60.Value), _
                        Convert.ToDouble(nudVazao_50.Value) + Convert.ToDouble(nudVazao_40.Value) + Convert.ToDouble(nudVazao_30.Value) + Convert.ToDouble(nudVazao_20.Value) + Convert.ToDouble(nudVazao_10.Value),
                        Convert.ToDouble(nudDiasEmOperacao.Value))
                    Case 3

                        strResultado = oCalculoRI.CRI_Inv_X_DamperSaida(MotPotFinal, txtRendimento.Text, txtValorkWh.Text, txtValorInversorDeFrequencia.Text, _
                        Convert.ToDouble(nudVazao_100.Value), _
                        Convert.ToDouble(nudVazao_90.Value), _
                        Convert.ToDouble(nudVazao_80.Value), _
                        Convert.ToDouble(nudVazao_70.Value), _
                        Convert.ToDouble(nudVazao_60.Value), _
                        Convert.ToDouble(nudVazao_50.Value) + Convert.ToDouble(nudVazao_40.Value) + Convert.ToDouble(nudVazao_30.Value) + Convert.ToDouble(nudVazao_20.Value) + Convert.ToDouble(nudVazao_10.Value),
                        Convert.ToDouble(nudDiasEmOperacao.Value))
                End Select
                ' The method's answer is read as three semicolon-separated parts, in the order
                ' kWh, value and payback; an answer with fewer parts throws
                ' IndexOutOfRangeException, which is shown as a message.
                resultado = strResultado.Split(";")
                txtEconomiaAnualkWh.Text = resultado(0)
                txtEconomiaAnualValor.Text = resultado(1)
                txtTempoDeRetornoDeInvestimento.Text = resultado(2)
            End If
        Catch ex As InvalidCastException
        Catch ex As Exception
            ' InvalidCastException is caught first and ignored, so only other exceptions reach
            ' this message box; the two Catch clauses must stay in this order, or the general one
            ' would take cast errors too.
            MsgBox(ex.Message, MsgBoxStyle.Information, Me.ParentForm.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the defaults that Load and Abrir rely on: 365 days, the currency from settings, kW
    ''' as the power unit, and zero hours in all ten flow steps, including the four that Abrir fills
    ''' only from longer files.
    ''' </summary>
    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        ' 2011_07_28.
        txtReferencia.Text = String.Empty
        cboMoeda.Text = My.MySettings.Default.Moeda()
        nudDiasEmOperacao.Value = 365
        ' 2011_08_10
        txtPotenciaMotor.Text = String.Empty
        cboUnPotencia.SelectedItem = cboUnPotencia.Items(0)
        ' 2011_08_11
        txtRendimento.Text = String.Empty
        ' 2011_08_13
        txtValorkWh.Text = String.Empty
        txtValorInversorDeFrequencia.Text = String.Empty
        ' 2011_08_23
        nudVazao_100.Value = 0
        nudVazao_90.Value = 0
        nudVazao_80.Value = 0
        nudVazao_70.Value = 0
        nudVazao_60.Value = 0
        nudVazao_50.Value = 0
        nudVazao_40.Value = 0
        nudVazao_30.Value = 0
        nudVazao_20.Value = 0
        nudVazao_10.Value = 0
        txtEconomiaAnualkWh.Text = String.Empty
        txtEconomiaAnualValor.Text = String.Empty
        txtTempoDeRetornoDeInvestimento.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Recalculates first so the printed results come from the current inputs; if that fails, the
    ''' result boxes keep their previous values (or are cleared when Validate rejected the inputs),
    ''' and those are what get copied.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Gerando documento para impressão.
        btnCalcular_Click(Nothing, Nothing)

        Dim oPrintCalc As PrintCalculoRI
        oPrintCalc = New PrintCalculoRI
        ' Strings...
        oPrintCalc.component_resource_manager = Me.component_resource_manager
        oPrintCalc.objCulture = Me.objCulture
        oPrintCalc.Aplicacao = cboAplicacao.Text

        oPrintCalc.Referencia = txtReferencia.Text
        oPrintCalc.DiaAno = nudDiasEmOperacao.Value
        oPrintCalc.Potencia = txtPotenciaMotor.Text
        oPrintCalc.Rendimento = txtRendimento.Text
        oPrintCalc.UnPotencia = cboUnPotencia.Text
        oPrintCalc.ValorInversor = txtValorInversorDeFrequencia.Text
        oPrintCalc.ValorkWh = txtValorkWh.Text

        oPrintCalc.Vazao100 = nudVazao_100.Value
        oPrintCalc.Vazao90 = nudVazao_90.Value
        oPrintCalc.Vazao80 = nudVazao_80.Value
        oPrintCalc.Vazao70 = nudVazao_70.Value
        oPrintCalc.Vazao60 = nudVazao_60.Value
        oPrintCalc.Vazao50 = nudVazao_50.Value
        oPrintCalc.Vazao40 = nudVazao_40.Value
        oPrintCalc.Vazao30 = nudVazao_30.Value
        oPrintCalc.Vazao20 = nudVazao_20.Value
        oPrintCalc.Vazao10 = nudVazao_10.Value

        oPrintCalc.Moeda = cboMoeda.Text
        oPrintCalc.EconomiaAnualkWh = txtEconomiaAnualkWh.Text
        oPrintCalc.EconomiaAnualValor = txtEconomiaAnualValor.Text
        oPrintCalc.TempoDeRetornoDeInvestimento = txtTempoDeRetornoDeInvestimento.Text

        ' The application index is passed as the chart type together with the culture name, so the
        ' printed document follows the same choice and language as the screen.
        oPrintCalc.oTipoGrafico = cboAplicacao.SelectedIndex
        oPrintCalc.culture = objCulture.Name

        ' The document is built before the dialog opens, but Print runs only when the user
        ' confirms with OK.
        With PrintDialog1
            .Document = oPrintCalc.PreparePrintDocument
            If .ShowDialog(Me) = DialogResult.OK Then
                .Document.Print()
            End If
        End With
    End Sub
    ''' <summary>
    ''' Stretches the background image and pins the two bottom images to the new height, then pulls
    ''' the currency back to the saved setting and runs its change handler so the text that depends
    ''' on it is refreshed. PictureBox1 is kept at the right edge and above the other controls.
    ''' </summary>
    Private Sub Calculo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        picTarefasFundo.Height = Me.Height
        picTarefasLeftBottom.Top = Me.Height - picTarefasLeftBottom.Height
        picTarefasRightBottom.Top = Me.Height - picTarefasRightBottom.Height
        If cboMoeda.Text <> My.MySettings.Default.Moeda() Then
            cboMoeda.Text = My.MySettings.Default.Moeda()
            cboMoeda_SelectedIndexChanged(Nothing, Nothing)
        End If
        PictureBox1.Location = New Point(Me.Width - PictureBox1.Width, PictureBox1.Top)
        PictureBox1.BringToFront()
    End Sub

    ''' <summary>
    ''' An unknown culture name makes the CultureInfo constructor throw, which is shown in a message
    ''' box before any text is changed. Location is saved and restored because applying the "$this"
    ''' resources can also apply a stored position.
    ''' </summary>
    Public Sub SetUICulture(ByVal culture As String)
        Try
            objCulture = New System.Globalization.CultureInfo(culture)

            Dim ptn As Point = Me.Location
            component_resource_manager.ApplyResources(Me, "$this", objCulture)
            Me.Location = ptn


            Dim ctlControl As Control

            ' Me.Controls holds only direct children, so the FlowLayoutPanel's contents need the
            ' second loop; each top-level control also keeps its new localized text in Tag.
            For Each ctlControl In Me.Controls
                component_resource_manager.ApplyResources(ctlControl, ctlControl.Name, objCulture)
                ctlControl.Tag = ctlControl.Text
            Next

            For Each ctlControl In FlowLayoutPanel1.Controls
                component_resource_manager.ApplyResources(ctlControl, ctlControl.Name, objCulture)
            Next

            ' Clearing a combo drops its selection, so each index is saved and put back after the
            ' localized items are added; the items are added in the same order as before, so
            ' indexes 0 to 3 still select the same calculation method.
            Dim selIndex As Integer = cboAplicacao.SelectedIndex
            cboAplicacao.Items.Clear()
            cboAplicacao.Items.Add(New ApplicationInfo(component_resource_manager.GetString("strMensagem_193", objCulture), "0"))
            cboAplicacao.Items.Add(New ApplicationInfo(component_resource_manager.GetString("strMensagem_194", objCulture), "1"))
            cboAplicacao.Items.Add(New ApplicationInfo(component_resource_manager.GetString("strMensagem_195", objCulture), "2"))
            cboAplicacao.Items.Add(New ApplicationInfo(component_resource_manager.GetString("strMensagem_196", objCulture), "3"))
            cboAplicacao.SelectedIndex = selIndex

            selIndex = cboUnPotencia.SelectedIndex
            cboUnPotencia.Items.Clear()
            cboUnPotencia.Items.Add(New ApplicationInfo(component_resource_manager.GetString("strMensagem_31", objCulture), "0"))
            cboUnPotencia.Items.Add(New ApplicationInfo(component_resource_manager.GetString("strMensagem_32", objCulture), "1"))
            cboUnPotencia.SelectedIndex = selIndex


            ' The thread culture is changed after the resources are applied, so later implicit
            ' conversions of the text boxes and CInt in Abrir use this culture's decimal
            ' separator.
            Threading.Thread.CurrentThread.CurrentCulture = objCulture
            Threading.Thread.CurrentThread.CurrentUICulture = objCulture

            picTarefasFundo.Height = Me.Height
            picTarefasLeftBottom.Top = Me.Height - picTarefasLeftBottom.Height
            picTarefasRightBottom.Top = Me.Height - picTarefasRightBottom.Height

            cboMoeda_SelectedIndexChanged(Nothing, Nothing)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each Validated handler passes the box's text to Validation.IsNumericString and sets the
    ''' returned message as the error provider's text for that box; the same pattern repeats for the
    ''' other three text inputs.
    ''' </summary>
    Private Sub txtPotenciaMotor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPotenciaMotor.Validated
        ' Definido em sistema regional BRASIL -> Numérico.
        Dim vts As New Validation
        Me.ErrorProvider1.SetError(txtPotenciaMotor, vts.IsNumericString(txtPotenciaMotor.Text))
    End Sub
    Private Sub txtRendimento_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRendimento.Validated
        Dim vts As New Validation
        Me.ErrorProvider1.SetError(txtRendimento, vts.IsNumericString(txtRendimento.Text))
    End Sub
    Private Sub txtValorkWh_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorkWh.Validated
        Dim vts As New Validation
        Me.ErrorProvider1.SetError(txtValorkWh, vts.IsNumericString(txtValorkWh.Text))
    End Sub
    Private Sub txtValorInversorDeFrequencia_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorInversorDeFrequencia.Validated
        Dim vts As New Validation
        Me.ErrorProvider1.SetError(txtValorInversorDeFrequencia, vts.IsNumericString(txtValorInversorDeFrequencia.Text))
    End Sub

#End Region

    ''' <summary>
    ''' Gives other code the application index as an Object; it is -1 when nothing is selected.
    ''' </summary>
    Friend ReadOnly Property TipoAplicacao() As Object
        Get
            Return cboAplicacao.SelectedIndex
        End Get
    End Property

    Private Sub lnkAbrir_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAbrir.LinkClicked
        Abrir()
    End Sub
    Private Sub lnkSalvar_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSalvar.LinkClicked
        Salvar()
    End Sub
    Private Sub lnkSalvarComo_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSalvarComo.LinkClicked
        SalvarComo()
    End Sub
    Private Sub lnkSalvarComoTexto_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSalvarComoTexto.LinkClicked
        SalvarComoTexto()
    End Sub

    ''' <summary>
    ''' Loads a saved calculation from the last line of the chosen file and then recalculates.
    ''' NomeArq is set before reading starts, so it holds the chosen path even if parsing fails.
    ''' </summary>
    Private Sub Abrir()
        Dim srLeitor As System.IO.StreamReader
        Dim fsArquivo As System.IO.FileStream
        Dim campos() As String
        Dim linha As String
        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName.Length > 0 Then
                NomeArq = OpenFileDialog1.FileName
                fsArquivo = New System.IO.FileStream(NomeArq, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                srLeitor = New System.IO.StreamReader(fsArquivo)
                linha = String.Empty
                ' The loop overwrites linha on every pass, so only the final line is parsed; an
                ' empty file leaves linha empty, and the Substring calls below throw.
                Do While srLeitor.Peek() > -1
                    linha = srLeitor.ReadLine()
                Loop
                srLeitor.Close()
                ' The first character is the application index, so only a single-digit index can
                ' be read back.
                cboAplicacao.SelectedIndex = CInt(linha.Substring(0, 1))
                ' The first three characters and the last one are dropped, the # marks around the
                ' flag are turned into quotes, and each "," quote pair becomes a semicolon before
                ' splitting. For example, 1,"A","365",#TRUE#,"0,9" becomes A;365;TRUE;0,9 and
                ' splits into four fields.
                campos = linha.Substring(3, linha.Length - 4).Replace(",#", ",""").Replace("#,", """,").Replace(""",""", ";").Split(";")
                txtReferencia.Text = campos(0)
                ' CInt rounds and converts with the current culture, and a value outside a
                ' NumericUpDown's Minimum to Maximum range throws, which ends the load at that
                ' field.
                nudDiasEmOperacao.Value = CInt(campos(1))
                nudVazao_100.Value = CInt(campos(2))
                nudVazao_90.Value = CInt(campos(3))
                nudVazao_80.Value = CInt(campos(4))
                nudVazao_70.Value = CInt(campos(5))
                nudVazao_60.Value = CInt(campos(6))
                nudVazao_50.Value = CInt(campos(7))
                txtPotenciaMotor.Text = campos(8)
                ' The flag that Salvar writes, #TRUE# or #FALSE#, selects index 0 or 1.
                cboUnPotencia.SelectedIndex = CInt(IIf(CBool(campos(9).Replace("#", "")), 0, 1))
                txtValorkWh.Text = campos(10)
                txtValorInversorDeFrequencia.Text = campos(11)
                txtRendimento.Text = campos(12)
                ' A file with 13 fields has no 40 to 10 % hours, so those controls are zeroed.
                If campos.Length > 13 Then
                    nudVazao_40.Value = CInt(campos(13))
                    nudVazao_30.Value = CInt(campos(14))
                    nudVazao_20.Value = CInt(campos(15))
                    nudVazao_10.Value = CInt(campos(16))
                Else
                    nudVazao_40.Value = 0
                    nudVazao_30.Value = 0
                    nudVazao_20.Value = 0
                    nudVazao_10.Value = 0
                End If
                ' Recalculates so the result boxes match the loaded inputs instead of showing
                ' values left from before.
                btnCalcular_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Any failure, whether a missing file, a short line, a bad number or an out-of-range
            ' value, gives this one localized message; fields assigned before the failure keep
            ' their new values.
            MsgBox(component_resource_manager.GetString("strMensagem_52", objCulture), MsgBoxStyle.Critical, Me.ParentForm.Text)
        End Try
    End Sub

End Class
