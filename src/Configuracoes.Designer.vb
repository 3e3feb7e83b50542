<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configuracoes
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Configuracoes))
        Me.picTarefasRightBottom = New System.Windows.Forms.PictureBox
        Me.picTarefasLeftBottom = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.picTarefasRightTop = New System.Windows.Forms.PictureBox
        Me.picTarefasLeftTop = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lnkSalvar = New System.Windows.Forms.LinkLabel
        Me.lnkAbrir = New System.Windows.Forms.LinkLabel
        Me.lblValorDoInversosDeFrequencia = New System.Windows.Forms.Label
        Me.lblValorDokWh = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtEstado = New System.Windows.Forms.TextBox
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtTelefone = New System.Windows.Forms.TextBox
        Me.txtEmpresa = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboMoeda = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboPais = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.picTarefasFundoTitulo = New System.Windows.Forms.PictureBox
        Me.picTarefasFundo = New System.Windows.Forms.PictureBox
        Me.txtCEP = New System.Windows.Forms.TextBox
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblPath = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        CType(Me.picTarefasRightBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasLeftBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasRightTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasLeftTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasFundoTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasFundo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTarefasRightBottom
        '
        Me.picTarefasRightBottom.AccessibleDescription = Nothing
        Me.picTarefasRightBottom.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasRightBottom, "picTarefasRightBottom")
        Me.picTarefasRightBottom.BackgroundImage = Nothing
        Me.picTarefasRightBottom.Font = Nothing
        Me.picTarefasRightBottom.Image = My.Resources.Resources.MenuRightBotton
        Me.picTarefasRightBottom.ImageLocation = Nothing
        Me.picTarefasRightBottom.Name = "picTarefasRightBottom"
        Me.picTarefasRightBottom.TabStop = False
        '
        'picTarefasLeftBottom
        '
        Me.picTarefasLeftBottom.AccessibleDescription = Nothing
        Me.picTarefasLeftBottom.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasLeftBottom, "picTarefasLeftBottom")
        Me.picTarefasLeftBottom.BackgroundImage = Nothing
        Me.picTarefasLeftBottom.Font = Nothing
        Me.picTarefasLeftBottom.Image = My.Resources.Resources.MenuLeftBotton
        Me.picTarefasLeftBottom.ImageLocation = Nothing
        Me.picTarefasLeftBottom.Name = "picTarefasLeftBottom"
        Me.picTarefasLeftBottom.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.AccessibleDescription = Nothing
        Me.PictureBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.BackgroundImage = Nothing
        Me.PictureBox8.Font = Nothing
        Me.PictureBox8.Image = My.Resources.Resources.MenuSeparador
        Me.PictureBox8.ImageLocation = Nothing
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.AccessibleDescription = Nothing
        Me.PictureBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.BackgroundImage = Nothing
        Me.PictureBox7.Font = Nothing
        Me.PictureBox7.Image = My.Resources.Resources.MenuSeparador
        Me.PictureBox7.ImageLocation = Nothing
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'picTarefasRightTop
        '
        Me.picTarefasRightTop.AccessibleDescription = Nothing
        Me.picTarefasRightTop.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasRightTop, "picTarefasRightTop")
        Me.picTarefasRightTop.BackgroundImage = Nothing
        Me.picTarefasRightTop.Font = Nothing
        Me.picTarefasRightTop.Image = My.Resources.Resources.MenuRightTopo
        Me.picTarefasRightTop.ImageLocation = Nothing
        Me.picTarefasRightTop.Name = "picTarefasRightTop"
        Me.picTarefasRightTop.TabStop = False
        '
        'picTarefasLeftTop
        '
        Me.picTarefasLeftTop.AccessibleDescription = Nothing
        Me.picTarefasLeftTop.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasLeftTop, "picTarefasLeftTop")
        Me.picTarefasLeftTop.BackgroundImage = Nothing
        Me.picTarefasLeftTop.Font = Nothing
        Me.picTarefasLeftTop.Image = My.Resources.Resources.MenuLeftTopo
        Me.picTarefasLeftTop.ImageLocation = Nothing
        Me.picTarefasLeftTop.Name = "picTarefasLeftTop"
        Me.picTarefasLeftTop.TabStop = False
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'lnkSalvar
        '
        Me.lnkSalvar.AccessibleDescription = Nothing
        Me.lnkSalvar.AccessibleName = Nothing
        resources.ApplyResources(Me.lnkSalvar, "lnkSalvar")
        Me.lnkSalvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkSalvar.Image = My.Resources.Resources.eip_save
        Me.lnkSalvar.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkSalvar.LinkColor = System.Drawing.Color.White
        Me.lnkSalvar.Name = "lnkSalvar"
        Me.lnkSalvar.TabStop = True
        Me.lnkSalvar.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkAbrir
        '
        Me.lnkAbrir.AccessibleDescription = Nothing
        Me.lnkAbrir.AccessibleName = Nothing
        resources.ApplyResources(Me.lnkAbrir, "lnkAbrir")
        Me.lnkAbrir.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkAbrir.Image = My.Resources.Resources.folderopen
        Me.lnkAbrir.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkAbrir.LinkColor = System.Drawing.Color.White
        Me.lnkAbrir.Name = "lnkAbrir"
        Me.lnkAbrir.TabStop = True
        Me.lnkAbrir.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblValorDoInversosDeFrequencia
        '
        Me.lblValorDoInversosDeFrequencia.AccessibleDescription = Nothing
        Me.lblValorDoInversosDeFrequencia.AccessibleName = Nothing
        resources.ApplyResources(Me.lblValorDoInversosDeFrequencia, "lblValorDoInversosDeFrequencia")
        Me.lblValorDoInversosDeFrequencia.Font = Nothing
        Me.lblValorDoInversosDeFrequencia.Name = "lblValorDoInversosDeFrequencia"
        Me.lblValorDoInversosDeFrequencia.Tag = "Valor do inversosr de frequência (R$):"
        '
        'lblValorDokWh
        '
        Me.lblValorDokWh.AccessibleDescription = Nothing
        Me.lblValorDokWh.AccessibleName = Nothing
        resources.ApplyResources(Me.lblValorDokWh, "lblValorDokWh")
        Me.lblValorDokWh.Font = Nothing
        Me.lblValorDokWh.Name = "lblValorDokWh"
        Me.lblValorDokWh.Tag = "Valor do kWh (R$):"
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Font = Nothing
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Font = Nothing
        Me.Label15.Name = "Label15"
        '
        'txtEstado
        '
        Me.txtEstado.AccessibleDescription = Nothing
        Me.txtEstado.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEstado, "txtEstado")
        Me.txtEstado.BackgroundImage = Nothing
        Me.txtEstado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEstado.Font = Nothing
        Me.txtEstado.Name = "txtEstado"
        '
        'txtEndereco
        '
        Me.txtEndereco.AccessibleDescription = Nothing
        Me.txtEndereco.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEndereco, "txtEndereco")
        Me.txtEndereco.BackgroundImage = Nothing
        Me.txtEndereco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEndereco.Font = Nothing
        Me.txtEndereco.Name = "txtEndereco"
        '
        'txtFax
        '
        Me.txtFax.AccessibleDescription = Nothing
        Me.txtFax.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.BackgroundImage = Nothing
        Me.txtFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFax.Font = Nothing
        Me.txtFax.Name = "txtFax"
        '
        'txtTelefone
        '
        Me.txtTelefone.AccessibleDescription = Nothing
        Me.txtTelefone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtTelefone, "txtTelefone")
        Me.txtTelefone.BackgroundImage = Nothing
        Me.txtTelefone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTelefone.Font = Nothing
        Me.txtTelefone.Name = "txtTelefone"
        '
        'txtEmpresa
        '
        Me.txtEmpresa.AccessibleDescription = Nothing
        Me.txtEmpresa.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEmpresa, "txtEmpresa")
        Me.txtEmpresa.BackgroundImage = Nothing
        Me.txtEmpresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmpresa.Font = Nothing
        Me.txtEmpresa.Name = "txtEmpresa"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'cboMoeda
        '
        Me.cboMoeda.AccessibleDescription = Nothing
        Me.cboMoeda.AccessibleName = Nothing
        resources.ApplyResources(Me.cboMoeda, "cboMoeda")
        Me.cboMoeda.BackgroundImage = Nothing
        Me.cboMoeda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMoeda.Font = Nothing
        Me.cboMoeda.FormattingEnabled = True
        Me.cboMoeda.Items.AddRange(New Object() {resources.GetString("cboMoeda.Items"), resources.GetString("cboMoeda.Items1"), resources.GetString("cboMoeda.Items2"), resources.GetString("cboMoeda.Items3"), resources.GetString("cboMoeda.Items4"), resources.GetString("cboMoeda.Items5"), resources.GetString("cboMoeda.Items6"), resources.GetString("cboMoeda.Items7"), resources.GetString("cboMoeda.Items8")})
        Me.cboMoeda.Name = "cboMoeda"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'cboPais
        '
        Me.cboPais.AccessibleDescription = Nothing
        Me.cboPais.AccessibleName = Nothing
        resources.ApplyResources(Me.cboPais, "cboPais")
        Me.cboPais.BackgroundImage = Nothing
        Me.cboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPais.Font = Nothing
        Me.cboPais.FormattingEnabled = True
        Me.cboPais.Items.AddRange(New Object() {resources.GetString("cboPais.Items"), resources.GetString("cboPais.Items1"), resources.GetString("cboPais.Items2"), resources.GetString("cboPais.Items3"), resources.GetString("cboPais.Items4"), resources.GetString("cboPais.Items5"), resources.GetString("cboPais.Items6"), resources.GetString("cboPais.Items7"), resources.GetString("cboPais.Items8"), resources.GetString("cboPais.Items9"), resources.GetString("cboPais.Items10"), resources.GetString("cboPais.Items11"), resources.GetString("cboPais.Items12"), resources.GetString("cboPais.Items13"), resources.GetString("cboPais.Items14"), resources.GetString("cboPais.Items15"), resources.GetString("cboPais.Items16"), resources.GetString("cboPais.Items17"), resources.GetString("cboPais.Items18"), resources.GetString("cboPais.Items19"), resources.GetString("cboPais.Items20"), resources.GetString("cboPais.Items21"), resources.GetString("cboPais.Items22"), resources.GetString("cboPais.Items23"), resources.GetString("cboPais.Items24"), resources.GetString("cboPais.Items25"), resources.GetString("cboPais.Items26"), resources.GetString("cboPais.Items27"), resources.GetString("cboPais.Items28"), resources.GetString("cboPais.Items29"), resources.GetString("cboPais.Items30"), resources.GetString("cboPais.Items31"), resources.GetString("cboPais.Items32"), resources.GetString("cboPais.Items33"), resources.GetString("cboPais.Items34"), resources.GetString("cboPais.Items35"), resources.GetString("cboPais.Items36"), resources.GetString("cboPais.Items37"), resources.GetString("cboPais.Items38"), resources.GetString("cboPais.Items39"), resources.GetString("cboPais.Items40"), resources.GetString("cboPais.Items41"), resources.GetString("cboPais.Items42"), resources.GetString("cboPais.Items43"), resources.GetString("cboPais.Items44"), resources.GetString("cboPais.Items45"), resources.GetString("cboPais.Items46"), resources.GetString("cboPais.Items47"), resources.GetString("cboPais.Items48"), resources.GetString("cboPais.Items49"), resources.GetString("cboPais.Items50"), resources.GetString("cboPais.Items51"), resources.GetString("cboPais.Items52"), resources.GetString("cboPais.Items53"), resources.GetString("cboPais.Items54"), resources.GetString("cboPais.Items55"), resources.GetString("cboPais.Items56"), resources.GetString("cboPais.Items57"), resources.GetString("cboPais.Items58"), resources.GetString("cboPais.Items59"), resources.GetString("cboPais.Items60"), resources.GetString("cboPais.Items61"), resources.GetString("cboPais.Items62"), resources.GetString("cboPais.Items63"), resources.GetString("cboPais.Items64"), resources.GetString("cboPais.Items65"), resources.GetString("cboPais.Items66"), resources.GetString("cboPais.Items67"), resources.GetString("cboPais.Items68"), resources.GetString("cboPais.Items69"), resources.GetString("cboPais.Items70"), resources.GetString("cboPais.Items71"), resources.GetString("cboPais.Items72"), resources.GetString("cboPais.Items73"), resources.GetString("cboPais.Items74"), resources.GetString("cboPais.Items75"), resources.GetString("cboPais.Items76"), resources.GetString("cboPais.Items77"), resources.GetString("cboPais.Items78"), resources.GetString("cboPais.Items79"), resources.GetString("cboPais.Items80"), resources.GetString("cboPais.Items81"), resources.GetString("cboPais.Items82"), resources.GetString("cboPais.Items83"), resources.GetString("cboPais.Items84"), resources.GetString("cboPais.Items85"), resources.GetString("cboPais.Items86"), resources.GetString("cboPais.Items87"), resources.GetString("cboPais.Items88"), resources.GetString("cboPais.Items89"), resources.GetString("cboPais.Items90"), resources.GetString("cboPais.Items91"), resources.GetString("cboPais.Items92"), resources.GetString("cboPais.Items93"), resources.GetString("cboPais.Items94"), resources.GetString("cboPais.Items95"), resources.GetString("cboPais.Items96"), resources.GetString("cboPais.Items97"), resources.GetString("cboPais.Items98"), resources.GetString("cboPais.Items99"), resources.GetString("cboPais.Items100"), resources.GetString("cboPais.Items101"), resources.GetString("cboPais.Items102"), resources.GetString("cboPais.Items103"), resources.GetString("cboPais.Items104"), resources.GetString("cboPais.Items105"), resources.GetString("cboPais.Items106"), resources.GetString("cboPais.Items107"), resources.GetString("cboPais.Items108"), resources.GetString("cboPais.Items109"), resources.GetString("cboPais.Items110"), resources.GetString("cboPais.Items111"), resources.GetString("cboPais.Items112"), resources.GetString("cboPais.Items113"), resources.GetString("cboPais.Items114"), resources.GetString("cboPais.Items115"), resources.GetString("cboPais.Items116"), resources.GetString("cboPais.Items117"), resources.GetString("cboPais.Items118"), resources.GetString("cboPais.Items119"), resources.GetString("cboPais.Items120"), resources.GetString("cboPais.Items121"), resources.GetString("cboPais.Items122"), resources.GetString("cboPais.Items123"), resources.GetString("cboPais.Items124"), resources.GetString("cboPais.Items125"), resources.GetString("cboPais.Items126"), resources.GetString("cboPais.Items127"), resources.GetString("cboPais.Items128"), resources.GetString("cboPais.Items129"), resources.GetString("cboPais.Items130"), resources.GetString("cboPais.Items131"), resources.GetString("cboPais.Items132"), resources.GetString("cboPais.Items133"), resources.GetString("cboPais.Items134"), resources.GetString("cboPais.Items135"), resources.GetString("cboPais.Items136"), resources.GetString("cboPais.Items137"), resources.GetString("cboPais.Items138"), resources.GetString("cboPais.Items139"), resources.GetString("cboPais.Items140"), resources.GetString("cboPais.Items141"), resources.GetString("cboPais.Items142"), resources.GetString("cboPais.Items143"), resources.GetString("cboPais.Items144"), resources.GetString("cboPais.Items145"), resources.GetString("cboPais.Items146"), resources.GetString("cboPais.Items147"), resources.GetString("cboPais.Items148"), resources.GetString("cboPais.Items149"), resources.GetString("cboPais.Items150"), resources.GetString("cboPais.Items151"), resources.GetString("cboPais.Items152"), resources.GetString("cboPais.Items153"), resources.GetString("cboPais.Items154"), resources.GetString("cboPais.Items155"), resources.GetString("cboPais.Items156"), resources.GetString("cboPais.Items157"), resources.GetString("cboPais.Items158"), resources.GetString("cboPais.Items159"), resources.GetString("cboPais.Items160"), resources.GetString("cboPais.Items161"), resources.GetString("cboPais.Items162"), resources.GetString("cboPais.Items163"), resources.GetString("cboPais.Items164"), resources.GetString("cboPais.Items165"), resources.GetString("cboPais.Items166"), resources.GetString("cboPais.Items167"), resources.GetString("cboPais.Items168"), resources.GetString("cboPais.Items169"), resources.GetString("cboPais.Items170"), resources.GetString("cboPais.Items171"), resources.GetString("cboPais.Items172"), resources.GetString("cboPais.Items173"), resources.GetString("cboPais.Items174"), resources.GetString("cboPais.Items175"), resources.GetString("cboPais.Items176"), resources.GetString("cboPais.Items177"), resources.GetString("cboPais.Items178"), resources.GetString("cboPais.Items179"), resources.GetString("cboPais.Items180"), resources.GetString("cboPais.Items181"), resources.GetString("cboPais.Items182"), resources.GetString("cboPais.Items183"), resources.GetString("cboPais.Items184"), resources.GetString("cboPais.Items185"), resources.GetString("cboPais.Items186"), resources.GetString("cboPais.Items187"), resources.GetString("cboPais.Items188"), resources.GetString("cboPais.Items189"), resources.GetString("cboPais.Items190"), resources.GetString("cboPais.Items191"), resources.GetString("cboPais.Items192"), resources.GetString("cboPais.Items193"), resources.GetString("cboPais.Items194"), resources.GetString("cboPais.Items195"), resources.GetString("cboPais.Items196"), resources.GetString("cboPais.Items197"), resources.GetString("cboPais.Items198"), resources.GetString("cboPais.Items199"), resources.GetString("cboPais.Items200"), resources.GetString("cboPais.Items201"), resources.GetString("cboPais.Items202"), resources.GetString("cboPais.Items203"), resources.GetString("cboPais.Items204"), resources.GetString("cboPais.Items205"), resources.GetString("cboPais.Items206"), resources.GetString("cboPais.Items207"), resources.GetString("cboPais.Items208"), resources.GetString("cboPais.Items209"), resources.GetString("cboPais.Items210"), resources.GetString("cboPais.Items211"), resources.GetString("cboPais.Items212"), resources.GetString("cboPais.Items213"), resources.GetString("cboPais.Items214"), resources.GetString("cboPais.Items215"), resources.GetString("cboPais.Items216"), resources.GetString("cboPais.Items217"), resources.GetString("cboPais.Items218"), resources.GetString("cboPais.Items219"), resources.GetString("cboPais.Items220"), resources.GetString("cboPais.Items221"), resources.GetString("cboPais.Items222"), resources.GetString("cboPais.Items223"), resources.GetString("cboPais.Items224"), resources.GetString("cboPais.Items225"), resources.GetString("cboPais.Items226"), resources.GetString("cboPais.Items227"), resources.GetString("cboPais.Items228"), resources.GetString("cboPais.Items229"), resources.GetString("cboPais.Items230"), resources.GetString("cboPais.Items231"), resources.GetString("cboPais.Items232"), resources.GetString("cboPais.Items233"), resources.GetString("cboPais.Items234"), resources.GetString("cboPais.Items235"), resources.GetString("cboPais.Items236"), resources.GetString("cboPais.Items237")})
        Me.cboPais.Name = "cboPais"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'picTarefasFundoTitulo
        '
        Me.picTarefasFundoTitulo.AccessibleDescription = Nothing
        Me.picTarefasFundoTitulo.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasFundoTitulo, "picTarefasFundoTitulo")
        Me.picTarefasFundoTitulo.BackgroundImage = Nothing
        Me.picTarefasFundoTitulo.Font = Nothing
        Me.picTarefasFundoTitulo.ImageLocation = Nothing
        Me.picTarefasFundoTitulo.Name = "picTarefasFundoTitulo"
        Me.picTarefasFundoTitulo.TabStop = False
        '
        'picTarefasFundo
        '
        Me.picTarefasFundo.AccessibleDescription = Nothing
        Me.picTarefasFundo.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasFundo, "picTarefasFundo")
        Me.picTarefasFundo.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.picTarefasFundo.BackgroundImage = Nothing
        Me.picTarefasFundo.Font = Nothing
        Me.picTarefasFundo.ImageLocation = Nothing
        Me.picTarefasFundo.Name = "picTarefasFundo"
        Me.picTarefasFundo.TabStop = False
        '
        'txtCEP
        '
        Me.txtCEP.AccessibleDescription = Nothing
        Me.txtCEP.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCEP, "txtCEP")
        Me.txtCEP.BackgroundImage = Nothing
        Me.txtCEP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCEP.Font = Nothing
        Me.txtCEP.Name = "txtCEP"
        '
        'txtCidade
        '
        Me.txtCidade.AccessibleDescription = Nothing
        Me.txtCidade.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCidade, "txtCidade")
        Me.txtCidade.BackgroundImage = Nothing
        Me.txtCidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCidade.Font = Nothing
        Me.txtCidade.Name = "txtCidade"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'lblPath
        '
        Me.lblPath.AccessibleDescription = Nothing
        Me.lblPath.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPath, "lblPath")
        Me.lblPath.BackColor = System.Drawing.Color.White
        Me.lblPath.ForeColor = System.Drawing.Color.Gray
        Me.lblPath.Name = "lblPath"
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = Nothing
        Me.PictureBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackgroundImage = Nothing
        Me.PictureBox1.Font = Nothing
        Me.PictureBox1.Image = My.Resources.Resources.PathRight
        Me.PictureBox1.ImageLocation = Nothing
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.AccessibleDescription = Nothing
        Me.PictureBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.PathMiddle
        Me.PictureBox6.Font = Nothing
        Me.PictureBox6.ImageLocation = Nothing
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.AccessibleDescription = Nothing
        Me.PictureBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.BackgroundImage = Nothing
        Me.PictureBox5.Font = Nothing
        Me.PictureBox5.Image = My.Resources.Resources.PathLeft
        Me.PictureBox5.ImageLocation = Nothing
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'Configuracoes
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.lblPath)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.txtCidade)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCEP)
        Me.Controls.Add(Me.picTarefasRightBottom)
        Me.Controls.Add(Me.picTarefasLeftBottom)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.picTarefasRightTop)
        Me.Controls.Add(Me.picTarefasLeftTop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lnkSalvar)
        Me.Controls.Add(Me.lnkAbrir)
        Me.Controls.Add(Me.lblValorDoInversosDeFrequencia)
        Me.Controls.Add(Me.lblValorDokWh)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.txtEndereco)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.txtTelefone)
        Me.Controls.Add(Me.txtEmpresa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboMoeda)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboPais)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picTarefasFundoTitulo)
        Me.Controls.Add(Me.picTarefasFundo)
        Me.Font = Nothing
        Me.Name = "Configuracoes"
        CType(Me.picTarefasRightBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasLeftBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasRightTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasLeftTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasFundoTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasFundo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picTarefasRightBottom As System.Windows.Forms.PictureBox
    Friend WithEvents picTarefasLeftBottom As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents picTarefasRightTop As System.Windows.Forms.PictureBox
    Friend WithEvents picTarefasLeftTop As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkSalvar As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkAbrir As System.Windows.Forms.LinkLabel
    Friend WithEvents lblValorDoInversosDeFrequencia As System.Windows.Forms.Label
    Friend WithEvents lblValorDokWh As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.TextBox
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboMoeda As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboPais As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picTarefasFundoTitulo As System.Windows.Forms.PictureBox
    Friend WithEvents picTarefasFundo As System.Windows.Forms.PictureBox
    Friend WithEvents txtCEP As System.Windows.Forms.TextBox
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

End Class
