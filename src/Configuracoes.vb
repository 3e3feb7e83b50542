' Edits company details kept in the application's settings and can switch the form's language at
' runtime. Load copies each stored setting into its field, the save link writes the fields back
' and persists them, and the reset link restores default settings and reruns Load to refresh the
' fields. SetUICulture reapplies localized resources, then sets the thread cultures and re-lays
' out the side pictures.
Imports System
Imports System.Globalization
Imports System.ComponentModel
Public Class Configuracoes

    Public Sub SetUICulture(ByVal culture As String)
        Try
            ' Retorna o CultureInfo a partir do string culture.
            Dim CultureInfo As CultureInfo = New CultureInfo(culture)

            ' Cria uma variável ComponentResourceManager do formulário.
            Dim resources As New System.ComponentModel.ComponentResourceManager(Me.GetType)

            ' ApplyResources on "$this" can overwrite the form's Location, so the current position
            ' is kept and restored afterwards.
            Dim intLocation As Point = Me.Location
            ' Atribui o CultureInfo escolhido para qualquer informação localizável
            ' para cada controle no formulário.
            resources.ApplyResources(Me, "$this", CultureInfo)
            Me.Location = intLocation
            ' Atribui o CultureInfo escolhido para qualquer informação localizável
            ' para cada controle no formulário.
            Dim objeto As Control
            ' Only the form's direct children get resources here, so controls inside containers
            ' are not reached by this loop.
            For Each objeto In Me.Controls
                resources.ApplyResources(objeto, objeto.Name, CultureInfo)
            Next
            ' Atribui o CultureInfo ao CurrentUICulture do thread 
            ' para que qualquer recurso localizado seja carregado no tempo de execução.
            System.Threading.Thread.CurrentThread.CurrentCulture = CultureInfo
            ' The thread cultures are set after the controls are updated, so they affect only
            ' later formatting and resource lookups.
            System.Threading.Thread.CurrentThread.CurrentUICulture = CultureInfo


            ' The resources may change Height, so the pictures follow it: for example, a Height of
            ' 500 and a picture height of 20 give a Top of 480.
            Me.picTarefasFundo.Height = Me.Height
            Me.picTarefasLeftBottom.Top = Me.Height - Me.picTarefasLeftBottom.Height
            Me.picTarefasRightBottom.Top = Me.Height - Me.picTarefasRightBottom.Height
        Catch ex As Exception
            ' An unknown culture name makes the CultureInfo constructor throw, and the error is
            ' only shown in a message box.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub lnkSalvar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSalvar.LinkClicked
        My.MySettings.Default.Empresa = txtEmpresa.Text
        My.MySettings.Default.Telefone = txtTelefone.Text
        My.MySettings.Default.Fax = txtFax.Text
        My.MySettings.Default.Endereço = txtEndereco.Text
        My.MySettings.Default.Cidade = txtCidade.Text
        My.MySettings.Default.Estado = txtEstado.Text
        My.MySettings.Default.CEP = txtCEP.Text
        My.MySettings.Default.Pais = cboPais.Text
        My.MySettings.Default.Moeda = cboMoeda.Text
        My.MySettings.Default.Save()

        My.MySettings.Default.Reload()
    End Sub

    Private Sub Configuracoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtEmpresa.Text = My.MySettings.Default.Empresa
        txtTelefone.Text = My.MySettings.Default.Telefone
        txtFax.Text = My.MySettings.Default.Fax
        txtEndereco.Text = My.MySettings.Default.Endereço
        txtCidade.Text = My.MySettings.Default.Cidade
        txtEstado.Text = My.MySettings.Default.Estado
        txtCEP.Text = My.MySettings.Default.CEP
        cboPais.Text = My.MySettings.Default.Pais
        cboMoeda.Text = My.MySettings.Default.Moeda


    End Sub

    Private Sub lnkAbrir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAbrir.LinkClicked
        My.MySettings.Default.Reset()
        ' Passing Nothing is harmless because the handler reads neither sender nor e.
        Configuracoes_Load(Nothing, Nothing)
    End Sub
End Class
