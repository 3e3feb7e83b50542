<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents picLogoTitulo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lnkCalculo = New System.Windows.Forms.LinkLabel
        Me.lnkGrafico = New System.Windows.Forms.LinkLabel
        Me.lnkConfiguracoes = New System.Windows.Forms.LinkLabel
        Me.lnkModelos = New System.Windows.Forms.LinkLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.pnlLinksTopoEBandeiras = New System.Windows.Forms.Panel
        Me.cboIdioma = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lnkPortalGARRITIX = New System.Windows.Forms.LinkLabel
        Me.lnkContatos = New System.Windows.Forms.LinkLabel
        Me.picBarSelect_2 = New System.Windows.Forms.PictureBox
        Me.picBarSelect_1 = New System.Windows.Forms.PictureBox
        Me.picBarSelect_0 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.picLogoTitulo = New System.Windows.Forms.PictureBox
        Me.picGrid = New System.Windows.Forms.PictureBox
        Me.lnkGARRITIXNet = New System.Windows.Forms.LinkLabel
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Calculo1 = New GARRITIX.AUTOMACAO.CRI.Calculo
        Me.Grafico1 = New GARRITIX.AUTOMACAO.CRI.Grafico
        Me.Configuracoes1 = New GARRITIX.AUTOMACAO.CRI.Configuracoes
        Me.pnlLinksTopoEBandeiras.SuspendLayout()
        CType(Me.picBarSelect_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBarSelect_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBarSelect_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogoTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkCalculo
        '
        Me.lnkCalculo.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lnkCalculo, "lnkCalculo")
        Me.lnkCalculo.BackColor = System.Drawing.Color.White
        Me.lnkCalculo.ForeColor = System.Drawing.Color.Black
        Me.lnkCalculo.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkCalculo.LinkColor = System.Drawing.Color.Black
        Me.lnkCalculo.Name = "lnkCalculo"
        Me.lnkCalculo.TabStop = True
        Me.lnkCalculo.Tag = "Calculation of Energy Savings with Variable Frequency GARRITIX"
        Me.lnkCalculo.VisitedLinkColor = System.Drawing.Color.Black
        '
        'lnkGrafico
        '
        Me.lnkGrafico.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lnkGrafico, "lnkGrafico")
        Me.lnkGrafico.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkGrafico.ForeColor = System.Drawing.Color.Black
        Me.lnkGrafico.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkGrafico.LinkColor = System.Drawing.Color.White
        Me.lnkGrafico.Name = "lnkGrafico"
        Me.lnkGrafico.TabStop = True
        Me.lnkGrafico.Tag = "Graph"
        Me.lnkGrafico.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkConfiguracoes
        '
        Me.lnkConfiguracoes.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lnkConfiguracoes, "lnkConfiguracoes")
        Me.lnkConfiguracoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkConfiguracoes.ForeColor = System.Drawing.Color.Black
        Me.lnkConfiguracoes.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkConfiguracoes.LinkColor = System.Drawing.Color.White
        Me.lnkConfiguracoes.Name = "lnkConfiguracoes"
        Me.lnkConfiguracoes.TabStop = True
        Me.lnkConfiguracoes.Tag = "Setup"
        Me.lnkConfiguracoes.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkModelos
        '
        Me.lnkModelos.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lnkModelos, "lnkModelos")
        Me.lnkModelos.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkModelos.ForeColor = System.Drawing.Color.Black
        Me.lnkModelos.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkModelos.LinkColor = System.Drawing.Color.White
        Me.lnkModelos.Name = "lnkModelos"
        Me.lnkModelos.TabStop = True
        Me.lnkModelos.Tag = "Available Models"
        Me.lnkModelos.VisitedLinkColor = System.Drawing.Color.White
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Traduzir"
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'pnlLinksTopoEBandeiras
        '
        resources.ApplyResources(Me.pnlLinksTopoEBandeiras, "pnlLinksTopoEBandeiras")
        Me.pnlLinksTopoEBandeiras.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlLinksTopoEBandeiras.Controls.Add(Me.cboIdioma)
        Me.pnlLinksTopoEBandeiras.Controls.Add(Me.Label1)
        Me.pnlLinksTopoEBandeiras.Controls.Add(Me.Label2)
        Me.pnlLinksTopoEBandeiras.Controls.Add(Me.lnkPortalGARRITIX)
        Me.pnlLinksTopoEBandeiras.Controls.Add(Me.lnkContatos)
        Me.pnlLinksTopoEBandeiras.Name = "pnlLinksTopoEBandeiras"
        '
        'cboIdioma
        '
        Me.cboIdioma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboIdioma, "cboIdioma")
        Me.cboIdioma.FormattingEnabled = True
        Me.cboIdioma.Items.AddRange(New Object() {resources.GetString("cboIdioma.Items"), resources.GetString("cboIdioma.Items1"), resources.GetString("cboIdioma.Items2")})
        Me.cboIdioma.Name = "cboIdioma"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Name = "Label2"
        '
        'lnkPortalGARRITIX
        '
        Me.lnkPortalGARRITIX.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.lnkPortalGARRITIX, "lnkPortalGARRITIX")
        Me.lnkPortalGARRITIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkPortalGARRITIX.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkPortalGARRITIX.LinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnkPortalGARRITIX.Name = "lnkPortalGARRITIX"
        Me.lnkPortalGARRITIX.TabStop = True
        Me.lnkPortalGARRITIX.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'lnkContatos
        '
        Me.lnkContatos.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.lnkContatos, "lnkContatos")
        Me.lnkContatos.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkContatos.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkContatos.LinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnkContatos.Name = "lnkContatos"
        Me.lnkContatos.TabStop = True
        Me.lnkContatos.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'picBarSelect_2
        '
        Me.picBarSelect_2.Image = My.Resources.Resources.BarSelRg
        resources.ApplyResources(Me.picBarSelect_2, "picBarSelect_2")
        Me.picBarSelect_2.Name = "picBarSelect_2"
        Me.picBarSelect_2.TabStop = False
        '
        'picBarSelect_1
        '
        resources.ApplyResources(Me.picBarSelect_1, "picBarSelect_1")
        Me.picBarSelect_1.Name = "picBarSelect_1"
        Me.picBarSelect_1.TabStop = False
        '
        'picBarSelect_0
        '
        resources.ApplyResources(Me.picBarSelect_0, "picBarSelect_0")
        Me.picBarSelect_0.Name = "picBarSelect_0"
        Me.picBarSelect_0.TabStop = False
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Image = My.Resources.Resources.BarRight
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.BarMid
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'picLogoTitulo
        '
        Me.picLogoTitulo.BackColor = System.Drawing.Color.Transparent
        Me.picLogoTitulo.Image = My.Resources.Resources.logo_portuguese
        resources.ApplyResources(Me.picLogoTitulo, "picLogoTitulo")
        Me.picLogoTitulo.Name = "picLogoTitulo"
        Me.picLogoTitulo.TabStop = False
        '
        'picGrid
        '
        resources.ApplyResources(Me.picGrid, "picGrid")
        Me.picGrid.Image = My.Resources.Resources.grid
        Me.picGrid.Name = "picGrid"
        Me.picGrid.TabStop = False
        '
        'lnkGARRITIXNet
        '
        Me.lnkGARRITIXNet.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lnkGARRITIXNet, "lnkGARRITIXNet")
        Me.lnkGARRITIXNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lnkGARRITIXNet.ForeColor = System.Drawing.Color.Black
        Me.lnkGARRITIXNet.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkGARRITIXNet.LinkColor = System.Drawing.Color.White
        Me.lnkGARRITIXNet.Name = "lnkGARRITIXNet"
        Me.lnkGARRITIXNet.TabStop = True
        Me.lnkGARRITIXNet.Tag = "Available Models"
        Me.lnkGARRITIXNet.VisitedLinkColor = System.Drawing.Color.White
        '
        'ToolTip2
        '
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ShowAlways = True
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Translate"
        '
        'ToolTip3
        '
        Me.ToolTip3.IsBalloon = True
        Me.ToolTip3.ShowAlways = True
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip3.ToolTipTitle = "Traducir"
        '
        'Calculo1
        '
        resources.ApplyResources(Me.Calculo1, "Calculo1")
        Me.Calculo1.BackColor = System.Drawing.Color.White
        Me.Calculo1.Name = "Calculo1"
        '
        'Grafico1
        '
        resources.ApplyResources(Me.Grafico1, "Grafico1")
        Me.Grafico1.BackColor = System.Drawing.Color.White
        Me.Grafico1.Name = "Grafico1"
        '
        'Configuracoes1
        '
        resources.ApplyResources(Me.Configuracoes1, "Configuracoes1")
        Me.Configuracoes1.Name = "Configuracoes1"
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lnkGARRITIXNet)
        Me.Controls.Add(Me.picGrid)
        Me.Controls.Add(Me.pnlLinksTopoEBandeiras)
        Me.Controls.Add(Me.Calculo1)
        Me.Controls.Add(Me.lnkModelos)
        Me.Controls.Add(Me.picBarSelect_2)
        Me.Controls.Add(Me.lnkCalculo)
        Me.Controls.Add(Me.picBarSelect_1)
        Me.Controls.Add(Me.picBarSelect_0)
        Me.Controls.Add(Me.lnkConfiguracoes)
        Me.Controls.Add(Me.lnkGrafico)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.picLogoTitulo)
        Me.Controls.Add(Me.Grafico1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Configuracoes1)
        Me.Name = "frmMain"
        Me.pnlLinksTopoEBandeiras.ResumeLayout(False)
        Me.pnlLinksTopoEBandeiras.PerformLayout()
        CType(Me.picBarSelect_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBarSelect_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBarSelect_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogoTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkCalculo As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkGrafico As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkConfiguracoes As System.Windows.Forms.LinkLabel
    Friend WithEvents picBarSelect_0 As System.Windows.Forms.PictureBox
    Friend WithEvents picBarSelect_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picBarSelect_2 As System.Windows.Forms.PictureBox
    Friend WithEvents lnkModelos As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Calculo1 As GARRITIX.AUTOMACAO.CRI.Calculo
    Friend WithEvents Grafico1 As GARRITIX.AUTOMACAO.CRI.Grafico
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Configuracoes1 As GARRITIX.AUTOMACAO.CRI.Configuracoes
    Friend WithEvents pnlLinksTopoEBandeiras As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkPortalGARRITIX As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkContatos As System.Windows.Forms.LinkLabel
    Friend WithEvents cboIdioma As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picGrid As System.Windows.Forms.PictureBox
    Friend WithEvents lnkGARRITIXNet As System.Windows.Forms.LinkLabel

End Class
