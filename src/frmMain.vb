''' <summary>
''' Main window that switches among calculation, chart and settings panels through a row of tab-like
''' link labels, and relocalizes itself into one of three languages. GuiaAtual records the chosen
''' tab. The tab handlers set it and call SetUICulture, which reapplies localized resources for the
''' tag held in culture, lays the links out again and passes the language to the child panels.
''' SetUICulture then calls AjustaExibicaoDosControles to show the matching panel and draw the
''' selection bar. Two tabs are selected only briefly: they open an external page, and UltimaGuia
''' then restores the previous tab. Resizing reruns the same layout routine.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Language tag that drives every text choice in this form. Only the language combo changes it,
    ''' and only to "pt-BR", "en-US" or "es-ES", so each Select Case on it has a matching branch.
    ''' </summary>
    Dim culture As String = "pt-BR"
    ''' <summary>
    ''' Tab whose panel and highlight AjustaExibicaoDosControles draws. Calculo at start.
    ''' </summary>
    Dim GuiaAtual As Guia = Guia.Calculo
    ''' <summary>
    ''' Tab to return to after the Modelos or GARRITIXNet link has opened its page. It is written
    ''' only just before GuiaAtual is switched to one of those two.
    ''' </summary>
    Dim UltimaGuia As Guia = Guia.Calculo

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Msg As String = String.Empty
        Select Case culture
            Case "pt-BR"
                Msg = "Tem certeza que quer fechar o software?"
            Case "es-ES"
                Msg = "¿Está seguro de que desea cerrar el programa?"
            Case "en-US"
                Msg = "Are you sure you want to close the software?"
        End Select

        ' Cancel is True only when the user answers No, so the close goes ahead on Yes.
        e.Cancel = (MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No)

    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moving the index from its initial -1 to 0 raises SelectedIndexChanged. That handler
        ' applies pt-BR resources and the matching logo when the form loads.
        cboIdioma.SelectedIndex = 0
    End Sub
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        AjustaExibicaoDosControles()

    End Sub
    Private Sub lnkPortalGARRITIX_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPortalGARRITIX.LinkClicked
        Dim link As String = "www.vendorportal.example"
        ' Passes the address as an argument to the browser executable, so the page opens outside
        ' this form's WebBrowser1 control.
        Process.Start("IExplore.exe", link)
    End Sub
    Private Sub lnkContatos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkContatos.LinkClicked
        Dim link As String = "http://www.vendorportal.example/br/Contato/Fale-Conosco"
        Process.Start("IExplore.exe", link)
    End Sub
    Private Sub lnkCalculo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCalculo.LinkClicked
        ' The tab handlers call SetUICulture and not only AjustaExibicaoDosControles, so link
        ' widths and texts are refreshed before the panel switch.
        GuiaAtual = Guia.Calculo
        SetUICulture()
    End Sub
    Private Sub lnkGrafico_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGrafico.LinkClicked
        GuiaAtual = Guia.Graficos
        SetUICulture()
    End Sub
    Private Sub lnkConfiguracoes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkConfiguracoes.LinkClicked
        GuiaAtual = Guia.Configuracoes
        SetUICulture()
    End Sub
    Private Sub lnkModelos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkModelos.LinkClicked

        ' Saves the current tab so that the highlight can return to it after the page is launched.
        UltimaGuia = GuiaAtual
        GuiaAtual = Guia.Modelos

        SetUICulture()

        ' This runs on the UI thread, so the form does not respond for three seconds. During that
        ' time the Modelos tab stays highlighted.
        Threading.Thread.Sleep(3000)

        ' Restoring GuiaAtual keeps later resizes and language changes from launching the page
        ' again.
        GuiaAtual = UltimaGuia
        SetUICulture()

    End Sub
    Private Sub lnkGARRITIXNet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGARRITIXNet.LinkClicked

        UltimaGuia = GuiaAtual
        GuiaAtual = Guia.GARRITIXNet

        SetUICulture()

        Threading.Thread.Sleep(3000)

        GuiaAtual = UltimaGuia
        SetUICulture()

    End Sub
    Private Sub SetUICulture()

        Try
            ' Throws CultureNotFoundException for an unknown tag. The Catch below turns that into
            ' a message box, and the UI stays in its old language.
            Dim NewCulture As New System.Globalization.CultureInfo(culture)
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(Me.GetType())
            ' ApplyResources on the form can also apply a stored Location, so the window position
            ' is saved here and put back right after.
            Dim l As Point = Me.Location
            ' Form-level resources are looked up with the culture string as the object name, not
            ' the form's Name.
            resources.ApplyResources(Me, culture, NewCulture)
            Me.Location = l
            ' Only top-level controls and the children of pnlLinksTopoEBandeiras get resources
            ' here. Calculo1 and Configuracoes1 localize themselves through their own SetUICulture
            ' below.
            For Each ctrl As Control In Me.Controls
                resources.ApplyResources(ctrl, ctrl.Name, NewCulture)
            Next

            For Each ctrl As Control In pnlLinksTopoEBandeiras.Controls
                resources.ApplyResources(ctrl, ctrl.Name, NewCulture)
            Next

            ' Thread culture must be set before AjustaExibicaoDosControles runs. In the Graficos
            ' case, Grafico1 reads its language tag from CurrentCulture.
            System.Threading.Thread.CurrentThread.CurrentCulture = NewCulture
            System.Threading.Thread.CurrentThread.CurrentUICulture = NewCulture

            ' Localized texts change link widths, so each tab link is placed 33 px after the right
            ' edge of the one before it, in the order Calculo, Grafico, Modelos, Configuracoes,
            ' GARRITIXNet. For example, lnkCalculo at Left 20 with Width 60 puts lnkGrafico at
            ' 113.
            lnkGrafico.Left = lnkCalculo.Left + lnkCalculo.Width + 33
            lnkModelos.Left = lnkGrafico.Left + lnkGrafico.Width + 33
            lnkConfiguracoes.Left = lnkModelos.Left + lnkModelos.Width + 33
            lnkGARRITIXNet.Left = lnkConfiguracoes.Left + lnkConfiguracoes.Width + 33

            Calculo1.SetUICulture(culture)
            Configuracoes1.SetUICulture(culture)

            ' Runs after the links have moved so that the selection bar lines up with their new
            ' positions.
            AjustaExibicaoDosControles()

            ' The title bar text is set here in code, after the resources, so it overrides any
            ' Text that ApplyResources gave the form.
            Select Case culture
                Case "pt-BR"
                    Me.Text = "GARRITIX - Retorno de Investimento em Inversores de Frequência"
                Case "es-ES"
                    Me.Text = "GARRITIX – Retorno de la Inversión en Convertidores de Frecuencia"
                Case "en-US"
                    Me.Text = "GARRITIX - VFD Calculator"
            End Select


        Catch ex As Exception
            ' Any failure stops the rest of the relocalization, including the child panels and
            ' layout, and shows only the exception text.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the panel for GuiaAtual, moves the three-piece selection bar under its link and
    ''' recolours the tab links. This also runs on every resize and language change. For Modelos and
    ''' GARRITIXNet, each call launches a browser, so those states must not be left in GuiaAtual.
    ''' </summary>
    Private Sub AjustaExibicaoDosControles()

        Select Case GuiaAtual
            Case Guia.Calculo

                ' Show alone does not settle overlap with the other docked-size panels, so
                ' BringToFront also puts the chosen panel on top.
                Calculo1.Show()
                Calculo1.BringToFront()

                Grafico1.Hide()
                Configuracoes1.Hide()
                WebBrowser1.Hide()

                ' The bar is made of three pieces. Piece 0 starts 11 px left of the link, piece 1
                ' spans the link width plus 11, and piece 2 follows. For example, a link at Left
                ' 113 with Width 70 and piece 0 Width 5 gives piece 0 Left 102, piece 1 Left 107
                ' with Width 81, and piece 2 Left 188.
                picBarSelect_0.Left = lnkCalculo.Left - 11
                picBarSelect_1.Left = picBarSelect_0.Left + picBarSelect_0.Width
                picBarSelect_1.Width = lnkCalculo.Width + 11
                picBarSelect_2.Left = picBarSelect_1.Left + picBarSelect_1.Width

                ' The selected link gets a white background with black text. The others get the
                ' blue background with white text. Visited colours are set to the same values so
                ' that clicked links keep this look.
                lnkCalculo.BackColor = Color.White
                lnkGrafico.BackColor = Color.FromArgb(37, 129, 190)
                lnkConfiguracoes.BackColor = Color.FromArgb(37, 129, 190)
                lnkModelos.BackColor = Color.FromArgb(37, 129, 190)
                lnkGARRITIXNet.BackColor = Color.FromArgb(37, 129, 190)
                lnkCalculo.VisitedLinkColor = Color.Black
                lnkGrafico.VisitedLinkColor = Color.White
                lnkConfiguracoes.VisitedLinkColor = Color.White
                lnkModelos.VisitedLinkColor = Color.White
                lnkGARRITIXNet.VisitedLinkColor = Color.White
                lnkCalculo.LinkColor = Color.Black
                lnkGrafico.LinkColor = Color.White
                lnkConfiguracoes.LinkColor = Color.White
                lnkModelos.LinkColor = Color.White
                lnkGARRITIXNet.LinkColor = Color.White

                ' Raised so the selected link draws above the selection bar pieces that now sit
                ' behind it.
                lnkCalculo.BringToFront()

            Case Guia.Configuracoes

                Configuracoes1.Show()
                Configuracoes1.BringToFront()

                Calculo1.Hide()
                Grafico1.Hide()
                WebBrowser1.Hide()

                picBarSelect_0.Left = lnkConfiguracoes.Left - 11
                picBarSelect_1.Left = picBarSelect_0.Left + picBarSelect_0.Width
                picBarSelect_1.Width = lnkConfiguracoes.Width + 11
                picBarSelect_2.Left = picBarSelect_1.Left + picBarSelect_1.Width

                lnkCalculo.BackColor = Color.FromArgb(37, 129, 190)
                lnkGrafico.BackColor = Color.FromArgb(37, 129, 190)
                lnkConfiguracoes.BackColor = Color.White
                lnkModelos.BackColor = Color.FromArgb(37, 129, 190)
                lnkGARRITIXNet.BackColor = Color.FromArgb(37, 129, 190)
                lnkCalculo.LinkColor = Color.White
                lnkGrafico.LinkColor = Color.White
                lnkConfiguracoes.LinkColor = Color.Black
                lnkModelos.LinkColor = Color.White
                lnkGARRITIXNet.LinkColor = Color.White
                lnkCalculo.VisitedLinkColor = Color.White
                lnkGrafico.VisitedLinkColor = Color.White
                lnkConfiguracoes.VisitedLinkColor = Color.Black
                lnkModelos.VisitedLinkColor = Color.White
                lnkGARRITIXNet.VisitedLinkColor = Color.White

                lnkConfiguracoes.BringToFront()

            Case Guia.Graficos

                Grafico1.Show()
                Grafico1.BringToFront()

                ' Each time the chart tab is drawn, the chart is rebuilt from the calculation
                ' panel's TipoAplicacao and the current thread language tag.
                Grafico1.SeGraficoToShow(Calculo1.TipoAplicacao, Threading.Thread.CurrentThread.CurrentCulture.IetfLanguageTag)

                Calculo1.Hide()
                Configuracoes1.Hide()
                WebBrowser1.Hide()

                picBarSelect_0.Left = lnkGrafico.Left - 11
                picBarSelect_1.Left = picBarSelect_0.Left + picBarSelect_0.Width
                picBarSelect_1.Width = lnkGrafico.Width + 11
                picBarSelect_2.Left = picBarSelect_1.Left + picBarSelect_1.Width

                lnkCalculo.BackColor = Color.FromArgb(37, 129, 190)
                lnkGrafico.BackColor = Color.White
                lnkConfiguracoes.BackColor = Color.FromArgb(37, 129, 190)
                lnkModelos.BackColor = Color.FromArgb(37, 129, 190)
                lnkGARRITIXNet.BackColor = Color.FromArgb(37, 129, 190)
                lnkCalculo.VisitedLinkColor = Color.White
                lnkGrafico.VisitedLinkColor = Color.Black
                lnkConfiguracoes.VisitedLinkColor = Color.White
                lnkModelos.VisitedLinkColor = Color.White
                lnkGARRITIXNet.VisitedLinkColor = Color.White
                lnkCalculo.LinkColor = Color.White
                lnkGrafico.LinkColor = Color.Black
                lnkConfiguracoes.LinkColor = Color.White
                lnkModelos.LinkColor = Color.White
                lnkGARRITIXNet.LinkColor = Color.White

                lnkGrafico.BringToFront()

            Case Guia.Modelos

                ' Only the three panels are hidden here. The visible content stays whatever was on
                ' top before.
                Calculo1.Hide()
                Grafico1.Hide()
                Configuracoes1.Hide()

                picBarSelect_0.Left = lnkModelos.Left - 11
                picBarSelect_1.Left = picBarSelect_0.Left + picBarSelect_0.Width
                picBarSelect_1.Width = lnkModelos.Width + 11
                picBarSelect_2.Left = picBarSelect_1.Left + picBarSelect_1.Width

                lnkCalculo.BackColor = Color.FromArgb(37, 129, 190)
                lnkGrafico.BackColor = Color.FromArgb(37, 129, 190)
                lnkConfiguracoes.BackColor = Color.FromArgb(37, 129, 190)
                lnkModelos.BackColor = Color.White
                lnkGARRITIXNet.BackColor = Color.FromArgb(37, 129, 190)

                lnkCalculo.LinkColor = Color.White
                lnkGrafico.LinkColor = Color.White
                lnkConfiguracoes.LinkColor = Color.White
                lnkModelos.LinkColor = Color.Black
                lnkGARRITIXNet.LinkColor = Color.White

                lnkCalculo.VisitedLinkColor = Color.White
                lnkGrafico.VisitedLinkColor = Color.White
                lnkConfiguracoes.VisitedLinkColor = Color.White
                lnkModelos.VisitedLinkColor = Color.Black
                lnkGARRITIXNet.VisitedLinkColor = Color.White

                lnkModelos.BringToFront()

                ' Lets the new highlight paint before the external process starts.
                Application.DoEvents()
                Dim link As String = String.Empty
                ' The page path follows the UI language. An unmatched culture would leave link
                ' empty.
                Select Case culture
                    Case "pt-BR"
                        link = "www.vendorportal.example/br/Produtos-e-Servicos/Automacao/Drives"
                    Case "es-ES"
                        link = "www.vendorportal.example/es/Productos-y-Servicios/Automatizacion/Drives"
                    Case "en-US"
                        link = "www.vendorportal.example/us/Products-Services/Automation/Variable-Frequency-Drives"
                End Select
                Process.Start("IExplore.exe", link)

            Case Guia.GARRITIXNet

                Calculo1.Hide()
                Grafico1.Hide()
                Configuracoes1.Hide()

                picBarSelect_0.Left = lnkGARRITIXNet.Left - 11
                picBarSelect_1.Left = picBarSelect_0.Left + picBarSelect_0.Width
                picBarSelect_1.Width = lnkGARRITIXNet.Width + 11
                picBarSelect_2.Left = picBarSelect_1.Left + picBarSelect_1.Width

                lnkCalculo.BackColor = Color.FromArgb(37, 129, 190)
                lnkGrafico.BackColor = Color.FromArgb(37, 129, 190)
                lnkConfiguracoes.BackColor = Color.FromArgb(37, 129, 190)
                lnkModelos.BackColor = Color.FromArgb(37, 129, 190)
                lnkGARRITIXNet.BackColor = Color.White

                lnkCalculo.LinkColor = Color.White
                lnkGrafico.LinkColor = Color.White
                lnkConfiguracoes.LinkColor = Color.White
                lnkModelos.LinkColor = Color.White
                lnkGARRITIXNet.LinkColor = Color.Black

                lnkCalculo.VisitedLinkColor = Color.White
                lnkGrafico.VisitedLinkColor = Color.White
                lnkConfiguracoes.VisitedLinkColor = Color.White
                lnkModelos.VisitedLinkColor = Color.White
                lnkGARRITIXNet.VisitedLinkColor = Color.Black

                lnkGARRITIXNet.BringToFront()

                Application.DoEvents()
                Dim link As String = "www.vendorportal.example"
                Process.Start("IExplore.exe", link)

        End Select

        ' Each panel fills the form from its own Left and Top, minus fixed margins of 17 px across
        ' and 40 px down. For example, a form Width of 1000 and Calculo1.Left of 10 give a Width
        ' of 973.
        Calculo1.Size = New Size(Me.Width - Calculo1.Left - 17, Me.Height - Calculo1.Top - 40)
        Grafico1.Size = New Size(Me.Width - Grafico1.Left - 17, Me.Height - Grafico1.Top - 40)
        Configuracoes1.Size = New Size(Me.Width - Configuracoes1.Left - 17, Me.Height - Configuracoes1.Top - 40)
        WebBrowser1.Size = New Size(Me.Width - WebBrowser1.Left - 20, Me.Height - WebBrowser1.Top - 40)

        ' Keeps the top links and flag panel pinned 24 px from the right edge as the form width
        ' changes.
        pnlLinksTopoEBandeiras.Location = New Point(Me.Width - pnlLinksTopoEBandeiras.Width - 17 - 7, pnlLinksTopoEBandeiras.Top)

        picGrid.Location = New Point(Me.Width - picGrid.Width - 17, picGrid.Top)
        PictureBox4.Location = New Point(Me.Width - PictureBox4.Width - 17, PictureBox4.Top)
        ' PictureBox3 stretches so that it ends just before PictureBox4, which was right-aligned
        ' on the line above. PictureBox4 must be placed first.
        PictureBox3.Size = New Size(Me.Width - PictureBox3.Left - PictureBox4.Width - 15, PictureBox3.Height)

    End Sub
    Private Sub cboIdioma_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIdioma.SelectedIndexChanged
        ' Index order is 0 pt-BR, 1 en-US, 2 es-ES. This differs from the order of the Select Case
        ' branches elsewhere, so new languages must be added in this same order in the combo.
        Select Case cboIdioma.SelectedIndex
            Case 0
                culture = "pt-BR"
                ' SetUICulture already calls AjustaExibicaoDosControles. The extra call repeats
                ' the panel and bar layout once more.
                SetUICulture()
                AjustaExibicaoDosControles()
                picLogoTitulo.Image = My.Resources.logo_portuguese
            Case 1
                culture = "en-US"
                SetUICulture()
                AjustaExibicaoDosControles()
                picLogoTitulo.Image = My.Resources.logo_english
            Case 2
                culture = "es-ES"
                SetUICulture()
                AjustaExibicaoDosControles()
                picLogoTitulo.Image = My.Resources.logo_spanish
        End Select
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try

            ' Reacts only when the control shows its navigation-cancelled page. Navigating to
            ' about:blank and setting DocumentText raises DocumentCompleted again, but with a
            ' different path, so this does not loop.
            If WebBrowser1.Document.Url.AbsolutePath.Equals("/navcancl.htm") Then
                WebBrowser1.Navigate("about:blank")
                WebBrowser1.DocumentText = My.Resources.navcancl
                Debug.Print(WebBrowser1.Document.Url.AbsolutePath)
            End If

        Catch ex As Exception
            ' Errors while reading the document, for example a missing Document or Url, are shown
            ' as the page content instead of being raised.
            WebBrowser1.Navigate("about:blank")
            WebBrowser1.DocumentText = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Only Calculo has an explicit value (0). The others follow as 1 to 4 in declaration order,
    ''' which is not the on-screen order of the tab links.
    ''' </summary>
    Private Enum Guia
        Calculo = 0
        Graficos
        Modelos
        Configuracoes
        GARRITIXNet
    End Enum
End Class
