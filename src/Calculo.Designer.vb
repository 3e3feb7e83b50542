Partial Class Calculo
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calculo))
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.btnLimpar = New System.Windows.Forms.Button()
        Me.btnCalcular = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblEconomiaAnualValor = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblValorDoInversosDeFrequencia = New System.Windows.Forms.Label()
        Me.lblValorDokWh = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTempoDeRetornoDeInvestimento = New System.Windows.Forms.TextBox()
        Me.txtEconomiaAnualValor = New System.Windows.Forms.TextBox()
        Me.txtEconomiaAnualkWh = New System.Windows.Forms.TextBox()
        Me.txtValorInversorDeFrequencia = New System.Windows.Forms.TextBox()
        Me.txtValorkWh = New System.Windows.Forms.TextBox()
        Me.txtRendimento = New System.Windows.Forms.TextBox()
        Me.nudVazao_50 = New System.Windows.Forms.NumericUpDown()
        Me.nudVazao_60 = New System.Windows.Forms.NumericUpDown()
        Me.nudVazao_70 = New System.Windows.Forms.NumericUpDown()
        Me.nudVazao_80 = New System.Windows.Forms.NumericUpDown()
        Me.nudVazao_90 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudVazao_100 = New System.Windows.Forms.NumericUpDown()
        Me.txtPotenciaMotor = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nudDiasEmOperacao = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboMoeda = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboAplicacao = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.cboUnPotencia = New System.Windows.Forms.ComboBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.picTarefasRightBottom = New System.Windows.Forms.PictureBox()
        Me.picTarefasLeftBottom = New System.Windows.Forms.PictureBox()
        Me.picTarefasRightTop = New System.Windows.Forms.PictureBox()
        Me.picTarefasLeftTop = New System.Windows.Forms.PictureBox()
        Me.lnkSalvarComoTexto = New System.Windows.Forms.LinkLabel()
        Me.lnkSalvarComo = New System.Windows.Forms.LinkLabel()
        Me.lnkSalvar = New System.Windows.Forms.LinkLabel()
        Me.lnkAbrir = New System.Windows.Forms.LinkLabel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.picTarefasFundoTitulo = New System.Windows.Forms.PictureBox()
        Me.picTarefasFundo = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.nudVazao_40 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.nudVazao_30 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.nudVazao_20 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.nudVazao_10 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        CType(Me.nudVazao_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDiasEmOperacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasRightBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasLeftBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasRightTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasLeftTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasFundoTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTarefasFundo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVazao_10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnImprimir
        '
        Me.btnImprimir.AccessibleDescription = Nothing
        Me.btnImprimir.AccessibleName = Nothing
        resources.ApplyResources(Me.btnImprimir, "btnImprimir")
        Me.btnImprimir.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.btnImprimir, resources.GetString("btnImprimir.Error"))
        Me.btnImprimir.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.btnImprimir, CType(resources.GetObject("btnImprimir.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.btnImprimir, CType(resources.GetObject("btnImprimir.IconPadding"), Integer))
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'btnLimpar
        '
        Me.btnLimpar.AccessibleDescription = Nothing
        Me.btnLimpar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLimpar, "btnLimpar")
        Me.btnLimpar.BackgroundImage = Nothing
        Me.btnLimpar.CausesValidation = False
        Me.ErrorProvider1.SetError(Me.btnLimpar, resources.GetString("btnLimpar.Error"))
        Me.btnLimpar.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.btnLimpar, CType(resources.GetObject("btnLimpar.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.btnLimpar, CType(resources.GetObject("btnLimpar.IconPadding"), Integer))
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'btnCalcular
        '
        Me.btnCalcular.AccessibleDescription = Nothing
        Me.btnCalcular.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCalcular, "btnCalcular")
        Me.btnCalcular.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.btnCalcular, resources.GetString("btnCalcular.Error"))
        Me.btnCalcular.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.btnCalcular, CType(resources.GetObject("btnCalcular.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.btnCalcular, CType(resources.GetObject("btnCalcular.IconPadding"), Integer))
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.ErrorProvider1.SetError(Me.Label21, resources.GetString("Label21.Error"))
        Me.Label21.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label21, CType(resources.GetObject("Label21.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label21, CType(resources.GetObject("Label21.IconPadding"), Integer))
        Me.Label21.Name = "Label21"
        '
        'lblEconomiaAnualValor
        '
        Me.lblEconomiaAnualValor.AccessibleDescription = Nothing
        Me.lblEconomiaAnualValor.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEconomiaAnualValor, "lblEconomiaAnualValor")
        Me.ErrorProvider1.SetError(Me.lblEconomiaAnualValor, resources.GetString("lblEconomiaAnualValor.Error"))
        Me.lblEconomiaAnualValor.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.lblEconomiaAnualValor, CType(resources.GetObject("lblEconomiaAnualValor.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblEconomiaAnualValor, CType(resources.GetObject("lblEconomiaAnualValor.IconPadding"), Integer))
        Me.lblEconomiaAnualValor.Name = "lblEconomiaAnualValor"
        Me.lblEconomiaAnualValor.Tag = "Economia anual (R$):"
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.ErrorProvider1.SetError(Me.Label19, resources.GetString("Label19.Error"))
        Me.Label19.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label19, CType(resources.GetObject("Label19.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label19, CType(resources.GetObject("Label19.IconPadding"), Integer))
        Me.Label19.Name = "Label19"
        '
        'lblValorDoInversosDeFrequencia
        '
        Me.lblValorDoInversosDeFrequencia.AccessibleDescription = Nothing
        Me.lblValorDoInversosDeFrequencia.AccessibleName = Nothing
        resources.ApplyResources(Me.lblValorDoInversosDeFrequencia, "lblValorDoInversosDeFrequencia")
        Me.ErrorProvider1.SetError(Me.lblValorDoInversosDeFrequencia, resources.GetString("lblValorDoInversosDeFrequencia.Error"))
        Me.lblValorDoInversosDeFrequencia.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.lblValorDoInversosDeFrequencia, CType(resources.GetObject("lblValorDoInversosDeFrequencia.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblValorDoInversosDeFrequencia, CType(resources.GetObject("lblValorDoInversosDeFrequencia.IconPadding"), Integer))
        Me.lblValorDoInversosDeFrequencia.Name = "lblValorDoInversosDeFrequencia"
        Me.lblValorDoInversosDeFrequencia.Tag = "Valor do inversosr de frequência (R$):"
        '
        'lblValorDokWh
        '
        Me.lblValorDokWh.AccessibleDescription = Nothing
        Me.lblValorDokWh.AccessibleName = Nothing
        resources.ApplyResources(Me.lblValorDokWh, "lblValorDokWh")
        Me.ErrorProvider1.SetError(Me.lblValorDokWh, resources.GetString("lblValorDokWh.Error"))
        Me.lblValorDokWh.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.lblValorDokWh, CType(resources.GetObject("lblValorDokWh.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblValorDokWh, CType(resources.GetObject("lblValorDokWh.IconPadding"), Integer))
        Me.lblValorDokWh.Name = "lblValorDokWh"
        Me.lblValorDokWh.Tag = "Valor do kWh (R$):"
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.ErrorProvider1.SetError(Me.Label16, resources.GetString("Label16.Error"))
        Me.Label16.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label16, CType(resources.GetObject("Label16.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label16, CType(resources.GetObject("Label16.IconPadding"), Integer))
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.ErrorProvider1.SetError(Me.Label15, resources.GetString("Label15.Error"))
        Me.Label15.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label15, CType(resources.GetObject("Label15.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label15, CType(resources.GetObject("Label15.IconPadding"), Integer))
        Me.Label15.Name = "Label15"
        '
        'txtTempoDeRetornoDeInvestimento
        '
        Me.txtTempoDeRetornoDeInvestimento.AccessibleDescription = Nothing
        Me.txtTempoDeRetornoDeInvestimento.AccessibleName = Nothing
        resources.ApplyResources(Me.txtTempoDeRetornoDeInvestimento, "txtTempoDeRetornoDeInvestimento")
        Me.txtTempoDeRetornoDeInvestimento.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.txtTempoDeRetornoDeInvestimento.BackgroundImage = Nothing
        Me.txtTempoDeRetornoDeInvestimento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ErrorProvider1.SetError(Me.txtTempoDeRetornoDeInvestimento, resources.GetString("txtTempoDeRetornoDeInvestimento.Error"))
        Me.txtTempoDeRetornoDeInvestimento.Font = Nothing
        Me.txtTempoDeRetornoDeInvestimento.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.txtTempoDeRetornoDeInvestimento, CType(resources.GetObject("txtTempoDeRetornoDeInvestimento.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtTempoDeRetornoDeInvestimento, CType(resources.GetObject("txtTempoDeRetornoDeInvestimento.IconPadding"), Integer))
        Me.txtTempoDeRetornoDeInvestimento.Name = "txtTempoDeRetornoDeInvestimento"
        Me.txtTempoDeRetornoDeInvestimento.ReadOnly = True
        Me.txtTempoDeRetornoDeInvestimento.TabStop = False
        '
        'txtEconomiaAnualValor
        '
        Me.txtEconomiaAnualValor.AccessibleDescription = Nothing
        Me.txtEconomiaAnualValor.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEconomiaAnualValor, "txtEconomiaAnualValor")
        Me.txtEconomiaAnualValor.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.txtEconomiaAnualValor.BackgroundImage = Nothing
        Me.txtEconomiaAnualValor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ErrorProvider1.SetError(Me.txtEconomiaAnualValor, resources.GetString("txtEconomiaAnualValor.Error"))
        Me.txtEconomiaAnualValor.Font = Nothing
        Me.txtEconomiaAnualValor.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.txtEconomiaAnualValor, CType(resources.GetObject("txtEconomiaAnualValor.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtEconomiaAnualValor, CType(resources.GetObject("txtEconomiaAnualValor.IconPadding"), Integer))
        Me.txtEconomiaAnualValor.Name = "txtEconomiaAnualValor"
        Me.txtEconomiaAnualValor.ReadOnly = True
        Me.txtEconomiaAnualValor.TabStop = False
        '
        'txtEconomiaAnualkWh
        '
        Me.txtEconomiaAnualkWh.AccessibleDescription = Nothing
        Me.txtEconomiaAnualkWh.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEconomiaAnualkWh, "txtEconomiaAnualkWh")
        Me.txtEconomiaAnualkWh.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.txtEconomiaAnualkWh.BackgroundImage = Nothing
        Me.txtEconomiaAnualkWh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ErrorProvider1.SetError(Me.txtEconomiaAnualkWh, resources.GetString("txtEconomiaAnualkWh.Error"))
        Me.txtEconomiaAnualkWh.Font = Nothing
        Me.txtEconomiaAnualkWh.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.txtEconomiaAnualkWh, CType(resources.GetObject("txtEconomiaAnualkWh.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtEconomiaAnualkWh, CType(resources.GetObject("txtEconomiaAnualkWh.IconPadding"), Integer))
        Me.txtEconomiaAnualkWh.Name = "txtEconomiaAnualkWh"
        Me.txtEconomiaAnualkWh.ReadOnly = True
        Me.txtEconomiaAnualkWh.TabStop = False
        '
        'txtValorInversorDeFrequencia
        '
        Me.txtValorInversorDeFrequencia.AccessibleDescription = Nothing
        Me.txtValorInversorDeFrequencia.AccessibleName = Nothing
        resources.ApplyResources(Me.txtValorInversorDeFrequencia, "txtValorInversorDeFrequencia")
        Me.txtValorInversorDeFrequencia.BackgroundImage = Nothing
        Me.txtValorInversorDeFrequencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.txtValorInversorDeFrequencia, resources.GetString("txtValorInversorDeFrequencia.Error"))
        Me.txtValorInversorDeFrequencia.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtValorInversorDeFrequencia, CType(resources.GetObject("txtValorInversorDeFrequencia.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtValorInversorDeFrequencia, CType(resources.GetObject("txtValorInversorDeFrequencia.IconPadding"), Integer))
        Me.txtValorInversorDeFrequencia.Name = "txtValorInversorDeFrequencia"
        '
        'txtValorkWh
        '
        Me.txtValorkWh.AccessibleDescription = Nothing
        Me.txtValorkWh.AccessibleName = Nothing
        resources.ApplyResources(Me.txtValorkWh, "txtValorkWh")
        Me.txtValorkWh.BackgroundImage = Nothing
        Me.txtValorkWh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.txtValorkWh, resources.GetString("txtValorkWh.Error"))
        Me.txtValorkWh.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtValorkWh, CType(resources.GetObject("txtValorkWh.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtValorkWh, CType(resources.GetObject("txtValorkWh.IconPadding"), Integer))
        Me.txtValorkWh.Name = "txtValorkWh"
        '
        'txtRendimento
        '
        Me.txtRendimento.AccessibleDescription = Nothing
        Me.txtRendimento.AccessibleName = Nothing
        resources.ApplyResources(Me.txtRendimento, "txtRendimento")
        Me.txtRendimento.BackgroundImage = Nothing
        Me.txtRendimento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.txtRendimento, resources.GetString("txtRendimento.Error"))
        Me.txtRendimento.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtRendimento, CType(resources.GetObject("txtRendimento.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtRendimento, CType(resources.GetObject("txtRendimento.IconPadding"), Integer))
        Me.txtRendimento.Name = "txtRendimento"
        '
        'nudVazao_50
        '
        Me.nudVazao_50.AccessibleDescription = Nothing
        Me.nudVazao_50.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_50, "nudVazao_50")
        Me.nudVazao_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_50, resources.GetString("nudVazao_50.Error"))
        Me.nudVazao_50.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_50, CType(resources.GetObject("nudVazao_50.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_50, CType(resources.GetObject("nudVazao_50.IconPadding"), Integer))
        Me.nudVazao_50.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_50.Name = "nudVazao_50"
        '
        'nudVazao_60
        '
        Me.nudVazao_60.AccessibleDescription = Nothing
        Me.nudVazao_60.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_60, "nudVazao_60")
        Me.nudVazao_60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_60, resources.GetString("nudVazao_60.Error"))
        Me.nudVazao_60.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_60, CType(resources.GetObject("nudVazao_60.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_60, CType(resources.GetObject("nudVazao_60.IconPadding"), Integer))
        Me.nudVazao_60.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_60.Name = "nudVazao_60"
        '
        'nudVazao_70
        '
        Me.nudVazao_70.AccessibleDescription = Nothing
        Me.nudVazao_70.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_70, "nudVazao_70")
        Me.nudVazao_70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_70, resources.GetString("nudVazao_70.Error"))
        Me.nudVazao_70.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_70, CType(resources.GetObject("nudVazao_70.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_70, CType(resources.GetObject("nudVazao_70.IconPadding"), Integer))
        Me.nudVazao_70.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_70.Name = "nudVazao_70"
        '
        'nudVazao_80
        '
        Me.nudVazao_80.AccessibleDescription = Nothing
        Me.nudVazao_80.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_80, "nudVazao_80")
        Me.nudVazao_80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_80, resources.GetString("nudVazao_80.Error"))
        Me.nudVazao_80.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_80, CType(resources.GetObject("nudVazao_80.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_80, CType(resources.GetObject("nudVazao_80.IconPadding"), Integer))
        Me.nudVazao_80.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_80.Name = "nudVazao_80"
        '
        'nudVazao_90
        '
        Me.nudVazao_90.AccessibleDescription = Nothing
        Me.nudVazao_90.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_90, "nudVazao_90")
        Me.nudVazao_90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_90, resources.GetString("nudVazao_90.Error"))
        Me.nudVazao_90.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_90, CType(resources.GetObject("nudVazao_90.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_90, CType(resources.GetObject("nudVazao_90.IconPadding"), Integer))
        Me.nudVazao_90.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_90.Name = "nudVazao_90"
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label14, resources.GetString("Label14.Error"))
        Me.Label14.Font = Nothing
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label14, CType(resources.GetObject("Label14.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label14, CType(resources.GetObject("Label14.IconPadding"), Integer))
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label13, resources.GetString("Label13.Error"))
        Me.Label13.Font = Nothing
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label13, CType(resources.GetObject("Label13.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label13, CType(resources.GetObject("Label13.IconPadding"), Integer))
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label12, resources.GetString("Label12.Error"))
        Me.Label12.Font = Nothing
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label12, CType(resources.GetObject("Label12.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label12, CType(resources.GetObject("Label12.IconPadding"), Integer))
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label11, resources.GetString("Label11.Error"))
        Me.Label11.Font = Nothing
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label11, CType(resources.GetObject("Label11.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label11, CType(resources.GetObject("Label11.IconPadding"), Integer))
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label10, resources.GetString("Label10.Error"))
        Me.Label10.Font = Nothing
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label10, CType(resources.GetObject("Label10.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label10, CType(resources.GetObject("Label10.IconPadding"), Integer))
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label9, resources.GetString("Label9.Error"))
        Me.Label9.Font = Nothing
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label9, CType(resources.GetObject("Label9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label9, CType(resources.GetObject("Label9.IconPadding"), Integer))
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label8, resources.GetString("Label8.Error"))
        Me.Label8.Font = Nothing
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label8, CType(resources.GetObject("Label8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label8, CType(resources.GetObject("Label8.IconPadding"), Integer))
        Me.Label8.Name = "Label8"
        '
        'nudVazao_100
        '
        Me.nudVazao_100.AccessibleDescription = Nothing
        Me.nudVazao_100.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_100, "nudVazao_100")
        Me.nudVazao_100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_100, resources.GetString("nudVazao_100.Error"))
        Me.nudVazao_100.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_100, CType(resources.GetObject("nudVazao_100.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_100, CType(resources.GetObject("nudVazao_100.IconPadding"), Integer))
        Me.nudVazao_100.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_100.Name = "nudVazao_100"
        '
        'txtPotenciaMotor
        '
        Me.txtPotenciaMotor.AccessibleDescription = Nothing
        Me.txtPotenciaMotor.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPotenciaMotor, "txtPotenciaMotor")
        Me.txtPotenciaMotor.BackgroundImage = Nothing
        Me.txtPotenciaMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.txtPotenciaMotor, resources.GetString("txtPotenciaMotor.Error"))
        Me.txtPotenciaMotor.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtPotenciaMotor, CType(resources.GetObject("txtPotenciaMotor.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtPotenciaMotor, CType(resources.GetObject("txtPotenciaMotor.IconPadding"), Integer))
        Me.txtPotenciaMotor.Name = "txtPotenciaMotor"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label7, resources.GetString("Label7.Error"))
        Me.Label7.Font = Nothing
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label7, CType(resources.GetObject("Label7.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label7, CType(resources.GetObject("Label7.IconPadding"), Integer))
        Me.Label7.Name = "Label7"
        '
        'txtReferencia
        '
        Me.txtReferencia.AccessibleDescription = Nothing
        Me.txtReferencia.AccessibleName = Nothing
        resources.ApplyResources(Me.txtReferencia, "txtReferencia")
        Me.txtReferencia.BackgroundImage = Nothing
        Me.txtReferencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.txtReferencia, resources.GetString("txtReferencia.Error"))
        Me.txtReferencia.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtReferencia, CType(resources.GetObject("txtReferencia.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtReferencia, CType(resources.GetObject("txtReferencia.IconPadding"), Integer))
        Me.txtReferencia.Name = "txtReferencia"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.ErrorProvider1.SetError(Me.Label6, resources.GetString("Label6.Error"))
        Me.Label6.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label6, CType(resources.GetObject("Label6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label6, CType(resources.GetObject("Label6.IconPadding"), Integer))
        Me.Label6.Name = "Label6"
        '
        'nudDiasEmOperacao
        '
        Me.nudDiasEmOperacao.AccessibleDescription = Nothing
        Me.nudDiasEmOperacao.AccessibleName = Nothing
        resources.ApplyResources(Me.nudDiasEmOperacao, "nudDiasEmOperacao")
        Me.nudDiasEmOperacao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudDiasEmOperacao, resources.GetString("nudDiasEmOperacao.Error"))
        Me.nudDiasEmOperacao.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudDiasEmOperacao, CType(resources.GetObject("nudDiasEmOperacao.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudDiasEmOperacao, CType(resources.GetObject("nudDiasEmOperacao.IconPadding"), Integer))
        Me.nudDiasEmOperacao.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.nudDiasEmOperacao.Name = "nudDiasEmOperacao"
        Me.nudDiasEmOperacao.Value = New Decimal(New Integer() {365, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.ErrorProvider1.SetError(Me.Label5, resources.GetString("Label5.Error"))
        Me.Label5.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label5, CType(resources.GetObject("Label5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label5, CType(resources.GetObject("Label5.IconPadding"), Integer))
        Me.Label5.Name = "Label5"
        '
        'cboMoeda
        '
        Me.cboMoeda.AccessibleDescription = Nothing
        Me.cboMoeda.AccessibleName = Nothing
        resources.ApplyResources(Me.cboMoeda, "cboMoeda")
        Me.cboMoeda.BackgroundImage = Nothing
        Me.cboMoeda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cboMoeda, resources.GetString("cboMoeda.Error"))
        Me.cboMoeda.Font = Nothing
        Me.cboMoeda.FormattingEnabled = True
        Me.ErrorProvider1.SetIconAlignment(Me.cboMoeda, CType(resources.GetObject("cboMoeda.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cboMoeda, CType(resources.GetObject("cboMoeda.IconPadding"), Integer))
        Me.cboMoeda.Items.AddRange(New Object() {resources.GetString("cboMoeda.Items"), resources.GetString("cboMoeda.Items1"), resources.GetString("cboMoeda.Items2"), resources.GetString("cboMoeda.Items3"), resources.GetString("cboMoeda.Items4"), resources.GetString("cboMoeda.Items5"), resources.GetString("cboMoeda.Items6"), resources.GetString("cboMoeda.Items7"), resources.GetString("cboMoeda.Items8")})
        Me.cboMoeda.Name = "cboMoeda"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.ErrorProvider1.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.Label4.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Name = "Label4"
        '
        'cboAplicacao
        '
        Me.cboAplicacao.AccessibleDescription = Nothing
        Me.cboAplicacao.AccessibleName = Nothing
        resources.ApplyResources(Me.cboAplicacao, "cboAplicacao")
        Me.cboAplicacao.BackgroundImage = Nothing
        Me.cboAplicacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cboAplicacao, resources.GetString("cboAplicacao.Error"))
        Me.cboAplicacao.Font = Nothing
        Me.cboAplicacao.FormattingEnabled = True
        Me.ErrorProvider1.SetIconAlignment(Me.cboAplicacao, CType(resources.GetObject("cboAplicacao.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cboAplicacao, CType(resources.GetObject("cboAplicacao.IconPadding"), Integer))
        Me.cboAplicacao.Items.AddRange(New Object() {resources.GetString("cboAplicacao.Items"), resources.GetString("cboAplicacao.Items1"), resources.GetString("cboAplicacao.Items2"), resources.GetString("cboAplicacao.Items3")})
        Me.cboAplicacao.Name = "cboAplicacao"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.ErrorProvider1.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.Label1.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.ErrorProvider1.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.ErrorProvider1.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
        Me.Label3.Name = "Label3"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        resources.ApplyResources(Me.ErrorProvider1, "ErrorProvider1")
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AccessibleDescription = Nothing
        Me.FlowLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.FlowLayoutPanel1.BackgroundImage = Nothing
        Me.FlowLayoutPanel1.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label20)
        Me.ErrorProvider1.SetError(Me.FlowLayoutPanel1, resources.GetString("FlowLayoutPanel1.Error"))
        Me.FlowLayoutPanel1.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.FlowLayoutPanel1, CType(resources.GetObject("FlowLayoutPanel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.FlowLayoutPanel1, CType(resources.GetObject("FlowLayoutPanel1.IconPadding"), Integer))
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.ErrorProvider1.SetError(Me.Label17, resources.GetString("Label17.Error"))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label17, CType(resources.GetObject("Label17.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label17, CType(resources.GetObject("Label17.IconPadding"), Integer))
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.ErrorProvider1.SetError(Me.Label18, resources.GetString("Label18.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label18, CType(resources.GetObject("Label18.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label18, CType(resources.GetObject("Label18.IconPadding"), Integer))
        Me.Label18.Name = "Label18"
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.ErrorProvider1.SetError(Me.Label20, resources.GetString("Label20.Error"))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label20, CType(resources.GetObject("Label20.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label20, CType(resources.GetObject("Label20.IconPadding"), Integer))
        Me.Label20.Name = "Label20"
        '
        'lblPath
        '
        Me.lblPath.AccessibleDescription = Nothing
        Me.lblPath.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPath, "lblPath")
        Me.lblPath.BackColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetError(Me.lblPath, resources.GetString("lblPath.Error"))
        Me.lblPath.ForeColor = System.Drawing.Color.Gray
        Me.ErrorProvider1.SetIconAlignment(Me.lblPath, CType(resources.GetObject("lblPath.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblPath, CType(resources.GetObject("lblPath.IconPadding"), Integer))
        Me.lblPath.Name = "lblPath"
        '
        'cboUnPotencia
        '
        Me.cboUnPotencia.AccessibleDescription = Nothing
        Me.cboUnPotencia.AccessibleName = Nothing
        resources.ApplyResources(Me.cboUnPotencia, "cboUnPotencia")
        Me.cboUnPotencia.BackgroundImage = Nothing
        Me.cboUnPotencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cboUnPotencia, resources.GetString("cboUnPotencia.Error"))
        Me.cboUnPotencia.Font = Nothing
        Me.cboUnPotencia.FormattingEnabled = True
        Me.ErrorProvider1.SetIconAlignment(Me.cboUnPotencia, CType(resources.GetObject("cboUnPotencia.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cboUnPotencia, CType(resources.GetObject("cboUnPotencia.IconPadding"), Integer))
        Me.cboUnPotencia.Items.AddRange(New Object() {resources.GetString("cboUnPotencia.Items"), resources.GetString("cboUnPotencia.Items1")})
        Me.cboUnPotencia.Name = "cboUnPotencia"
        '
        'PictureBox10
        '
        Me.PictureBox10.AccessibleDescription = Nothing
        Me.PictureBox10.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox10, resources.GetString("PictureBox10.Error"))
        Me.PictureBox10.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox10, CType(resources.GetObject("PictureBox10.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox10, CType(resources.GetObject("PictureBox10.IconPadding"), Integer))
        Me.PictureBox10.Image = My.Resources.Resources.MenuSeparador
        Me.PictureBox10.ImageLocation = Nothing
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.AccessibleDescription = Nothing
        Me.PictureBox9.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox9, resources.GetString("PictureBox9.Error"))
        Me.PictureBox9.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox9, CType(resources.GetObject("PictureBox9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox9, CType(resources.GetObject("PictureBox9.IconPadding"), Integer))
        Me.PictureBox9.Image = My.Resources.Resources.MenuSeparador
        Me.PictureBox9.ImageLocation = Nothing
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.AccessibleDescription = Nothing
        Me.PictureBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox8, resources.GetString("PictureBox8.Error"))
        Me.PictureBox8.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox8, CType(resources.GetObject("PictureBox8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox8, CType(resources.GetObject("PictureBox8.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.PictureBox7, resources.GetString("PictureBox7.Error"))
        Me.PictureBox7.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox7, CType(resources.GetObject("PictureBox7.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox7, CType(resources.GetObject("PictureBox7.IconPadding"), Integer))
        Me.PictureBox7.Image = My.Resources.Resources.MenuSeparador
        Me.PictureBox7.ImageLocation = Nothing
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'picTarefasRightBottom
        '
        Me.picTarefasRightBottom.AccessibleDescription = Nothing
        Me.picTarefasRightBottom.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasRightBottom, "picTarefasRightBottom")
        Me.picTarefasRightBottom.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.picTarefasRightBottom, resources.GetString("picTarefasRightBottom.Error"))
        Me.picTarefasRightBottom.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.picTarefasRightBottom, CType(resources.GetObject("picTarefasRightBottom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.picTarefasRightBottom, CType(resources.GetObject("picTarefasRightBottom.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.picTarefasLeftBottom, resources.GetString("picTarefasLeftBottom.Error"))
        Me.picTarefasLeftBottom.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.picTarefasLeftBottom, CType(resources.GetObject("picTarefasLeftBottom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.picTarefasLeftBottom, CType(resources.GetObject("picTarefasLeftBottom.IconPadding"), Integer))
        Me.picTarefasLeftBottom.Image = My.Resources.Resources.MenuLeftBotton
        Me.picTarefasLeftBottom.ImageLocation = Nothing
        Me.picTarefasLeftBottom.Name = "picTarefasLeftBottom"
        Me.picTarefasLeftBottom.TabStop = False
        '
        'picTarefasRightTop
        '
        Me.picTarefasRightTop.AccessibleDescription = Nothing
        Me.picTarefasRightTop.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasRightTop, "picTarefasRightTop")
        Me.picTarefasRightTop.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.picTarefasRightTop, resources.GetString("picTarefasRightTop.Error"))
        Me.picTarefasRightTop.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.picTarefasRightTop, CType(resources.GetObject("picTarefasRightTop.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.picTarefasRightTop, CType(resources.GetObject("picTarefasRightTop.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.picTarefasLeftTop, resources.GetString("picTarefasLeftTop.Error"))
        Me.picTarefasLeftTop.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.picTarefasLeftTop, CType(resources.GetObject("picTarefasLeftTop.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.picTarefasLeftTop, CType(resources.GetObject("picTarefasLeftTop.IconPadding"), Integer))
        Me.picTarefasLeftTop.Image = My.Resources.Resources.MenuLeftTopo
        Me.picTarefasLeftTop.ImageLocation = Nothing
        Me.picTarefasLeftTop.Name = "picTarefasLeftTop"
        Me.picTarefasLeftTop.TabStop = False
        '
        'lnkSalvarComoTexto
        '
        Me.lnkSalvarComoTexto.AccessibleDescription = Nothing
        Me.lnkSalvarComoTexto.AccessibleName = Nothing
        resources.ApplyResources(Me.lnkSalvarComoTexto, "lnkSalvarComoTexto")
        Me.lnkSalvarComoTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.lnkSalvarComoTexto, resources.GetString("lnkSalvarComoTexto.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lnkSalvarComoTexto, CType(resources.GetObject("lnkSalvarComoTexto.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lnkSalvarComoTexto, CType(resources.GetObject("lnkSalvarComoTexto.IconPadding"), Integer))
        Me.lnkSalvarComoTexto.Image = My.Resources.Resources.eip_save
        Me.lnkSalvarComoTexto.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkSalvarComoTexto.LinkColor = System.Drawing.Color.White
        Me.lnkSalvarComoTexto.Name = "lnkSalvarComoTexto"
        Me.lnkSalvarComoTexto.TabStop = True
        Me.lnkSalvarComoTexto.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkSalvarComo
        '
        Me.lnkSalvarComo.AccessibleDescription = Nothing
        Me.lnkSalvarComo.AccessibleName = Nothing
        resources.ApplyResources(Me.lnkSalvarComo, "lnkSalvarComo")
        Me.lnkSalvarComo.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.lnkSalvarComo, resources.GetString("lnkSalvarComo.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lnkSalvarComo, CType(resources.GetObject("lnkSalvarComo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lnkSalvarComo, CType(resources.GetObject("lnkSalvarComo.IconPadding"), Integer))
        Me.lnkSalvarComo.Image = My.Resources.Resources.eip_save
        Me.lnkSalvarComo.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkSalvarComo.LinkColor = System.Drawing.Color.White
        Me.lnkSalvarComo.Name = "lnkSalvarComo"
        Me.lnkSalvarComo.TabStop = True
        Me.lnkSalvarComo.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkSalvar
        '
        Me.lnkSalvar.AccessibleDescription = Nothing
        Me.lnkSalvar.AccessibleName = Nothing
        resources.ApplyResources(Me.lnkSalvar, "lnkSalvar")
        Me.lnkSalvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.lnkSalvar, resources.GetString("lnkSalvar.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lnkSalvar, CType(resources.GetObject("lnkSalvar.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lnkSalvar, CType(resources.GetObject("lnkSalvar.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.lnkAbrir, resources.GetString("lnkAbrir.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lnkAbrir, CType(resources.GetObject("lnkAbrir.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lnkAbrir, CType(resources.GetObject("lnkAbrir.IconPadding"), Integer))
        Me.lnkAbrir.Image = My.Resources.Resources.folderopen
        Me.lnkAbrir.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkAbrir.LinkColor = System.Drawing.Color.White
        Me.lnkAbrir.Name = "lnkAbrir"
        Me.lnkAbrir.TabStop = True
        Me.lnkAbrir.VisitedLinkColor = System.Drawing.Color.White
        '
        'PictureBox11
        '
        Me.PictureBox11.AccessibleDescription = Nothing
        Me.PictureBox11.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox11, resources.GetString("PictureBox11.Error"))
        Me.PictureBox11.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox11, CType(resources.GetObject("PictureBox11.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox11, CType(resources.GetObject("PictureBox11.IconPadding"), Integer))
        Me.PictureBox11.Image = My.Resources.Resources.Resultados
        Me.PictureBox11.ImageLocation = Nothing
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'picTarefasFundoTitulo
        '
        Me.picTarefasFundoTitulo.AccessibleDescription = Nothing
        Me.picTarefasFundoTitulo.AccessibleName = Nothing
        resources.ApplyResources(Me.picTarefasFundoTitulo, "picTarefasFundoTitulo")
        Me.picTarefasFundoTitulo.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.picTarefasFundoTitulo, resources.GetString("picTarefasFundoTitulo.Error"))
        Me.picTarefasFundoTitulo.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.picTarefasFundoTitulo, CType(resources.GetObject("picTarefasFundoTitulo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.picTarefasFundoTitulo, CType(resources.GetObject("picTarefasFundoTitulo.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.picTarefasFundo, resources.GetString("picTarefasFundo.Error"))
        Me.picTarefasFundo.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.picTarefasFundo, CType(resources.GetObject("picTarefasFundo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.picTarefasFundo, CType(resources.GetObject("picTarefasFundo.IconPadding"), Integer))
        Me.picTarefasFundo.ImageLocation = Nothing
        Me.picTarefasFundo.Name = "picTarefasFundo"
        Me.picTarefasFundo.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = Nothing
        Me.PictureBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox1, resources.GetString("PictureBox1.Error"))
        Me.PictureBox1.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox1, CType(resources.GetObject("PictureBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox1, CType(resources.GetObject("PictureBox1.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.PictureBox6, resources.GetString("PictureBox6.Error"))
        Me.PictureBox6.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox6, CType(resources.GetObject("PictureBox6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox6, CType(resources.GetObject("PictureBox6.IconPadding"), Integer))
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
        Me.ErrorProvider1.SetError(Me.PictureBox5, resources.GetString("PictureBox5.Error"))
        Me.PictureBox5.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox5, CType(resources.GetObject("PictureBox5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox5, CType(resources.GetObject("PictureBox5.IconPadding"), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.PathLeft
        Me.PictureBox5.ImageLocation = Nothing
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = Nothing
        Me.PictureBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PictureBox2.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox2, resources.GetString("PictureBox2.Error"))
        Me.PictureBox2.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox2, CType(resources.GetObject("PictureBox2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox2, CType(resources.GetObject("PictureBox2.IconPadding"), Integer))
        Me.PictureBox2.ImageLocation = Nothing
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleDescription = Nothing
        Me.PictureBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PictureBox3.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox3, resources.GetString("PictureBox3.Error"))
        Me.PictureBox3.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox3, CType(resources.GetObject("PictureBox3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox3, CType(resources.GetObject("PictureBox3.IconPadding"), Integer))
        Me.PictureBox3.ImageLocation = Nothing
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.AccessibleDescription = Nothing
        Me.PictureBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PictureBox4.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox4, resources.GetString("PictureBox4.Error"))
        Me.PictureBox4.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox4, CType(resources.GetObject("PictureBox4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox4, CType(resources.GetObject("PictureBox4.IconPadding"), Integer))
        Me.PictureBox4.ImageLocation = Nothing
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'nudVazao_40
        '
        Me.nudVazao_40.AccessibleDescription = Nothing
        Me.nudVazao_40.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_40, "nudVazao_40")
        Me.nudVazao_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_40, resources.GetString("nudVazao_40.Error"))
        Me.nudVazao_40.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_40, CType(resources.GetObject("nudVazao_40.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_40, CType(resources.GetObject("nudVazao_40.IconPadding"), Integer))
        Me.nudVazao_40.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_40.Name = "nudVazao_40"
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label22, resources.GetString("Label22.Error"))
        Me.Label22.Font = Nothing
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label22, CType(resources.GetObject("Label22.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label22, CType(resources.GetObject("Label22.IconPadding"), Integer))
        Me.Label22.Name = "Label22"
        '
        'nudVazao_30
        '
        Me.nudVazao_30.AccessibleDescription = Nothing
        Me.nudVazao_30.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_30, "nudVazao_30")
        Me.nudVazao_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_30, resources.GetString("nudVazao_30.Error"))
        Me.nudVazao_30.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_30, CType(resources.GetObject("nudVazao_30.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_30, CType(resources.GetObject("nudVazao_30.IconPadding"), Integer))
        Me.nudVazao_30.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_30.Name = "nudVazao_30"
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = Nothing
        Me.Label23.AccessibleName = Nothing
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label23, resources.GetString("Label23.Error"))
        Me.Label23.Font = Nothing
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label23, CType(resources.GetObject("Label23.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label23, CType(resources.GetObject("Label23.IconPadding"), Integer))
        Me.Label23.Name = "Label23"
        '
        'nudVazao_20
        '
        Me.nudVazao_20.AccessibleDescription = Nothing
        Me.nudVazao_20.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_20, "nudVazao_20")
        Me.nudVazao_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_20, resources.GetString("nudVazao_20.Error"))
        Me.nudVazao_20.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_20, CType(resources.GetObject("nudVazao_20.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_20, CType(resources.GetObject("nudVazao_20.IconPadding"), Integer))
        Me.nudVazao_20.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_20.Name = "nudVazao_20"
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = Nothing
        Me.Label24.AccessibleName = Nothing
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label24, resources.GetString("Label24.Error"))
        Me.Label24.Font = Nothing
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label24, CType(resources.GetObject("Label24.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label24, CType(resources.GetObject("Label24.IconPadding"), Integer))
        Me.Label24.Name = "Label24"
        '
        'nudVazao_10
        '
        Me.nudVazao_10.AccessibleDescription = Nothing
        Me.nudVazao_10.AccessibleName = Nothing
        resources.ApplyResources(Me.nudVazao_10, "nudVazao_10")
        Me.nudVazao_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorProvider1.SetError(Me.nudVazao_10, resources.GetString("nudVazao_10.Error"))
        Me.nudVazao_10.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.nudVazao_10, CType(resources.GetObject("nudVazao_10.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.nudVazao_10, CType(resources.GetObject("nudVazao_10.IconPadding"), Integer))
        Me.nudVazao_10.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudVazao_10.Name = "nudVazao_10"
        '
        'Label25
        '
        Me.Label25.AccessibleDescription = Nothing
        Me.Label25.AccessibleName = Nothing
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ErrorProvider1.SetError(Me.Label25, resources.GetString("Label25.Error"))
        Me.Label25.Font = Nothing
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.ErrorProvider1.SetIconAlignment(Me.Label25, CType(resources.GetObject("Label25.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label25, CType(resources.GetObject("Label25.IconPadding"), Integer))
        Me.Label25.Name = "Label25"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "SemNome.wau"
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'OpenFileDialog1
        '
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.FileName = "SemNome.txt"
        resources.ApplyResources(Me.SaveFileDialog2, "SaveFileDialog2")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AccessibleDescription = Nothing
        Me.PrintPreviewDialog1.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.BackgroundImage = Nothing
        Me.PrintPreviewDialog1.Font = Nothing
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'Calculo
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.nudVazao_10)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.nudVazao_20)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.nudVazao_30)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.nudVazao_40)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cboUnPotencia)
        Me.Controls.Add(Me.lblPath)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.picTarefasRightBottom)
        Me.Controls.Add(Me.picTarefasLeftBottom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.picTarefasRightTop)
        Me.Controls.Add(Me.picTarefasLeftTop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lnkSalvarComoTexto)
        Me.Controls.Add(Me.lnkSalvarComo)
        Me.Controls.Add(Me.lnkSalvar)
        Me.Controls.Add(Me.lnkAbrir)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.btnCalcular)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lblEconomiaAnualValor)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblValorDoInversosDeFrequencia)
        Me.Controls.Add(Me.lblValorDokWh)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtTempoDeRetornoDeInvestimento)
        Me.Controls.Add(Me.txtEconomiaAnualValor)
        Me.Controls.Add(Me.txtEconomiaAnualkWh)
        Me.Controls.Add(Me.txtValorInversorDeFrequencia)
        Me.Controls.Add(Me.txtValorkWh)
        Me.Controls.Add(Me.txtRendimento)
        Me.Controls.Add(Me.nudVazao_50)
        Me.Controls.Add(Me.nudVazao_60)
        Me.Controls.Add(Me.nudVazao_70)
        Me.Controls.Add(Me.nudVazao_80)
        Me.Controls.Add(Me.nudVazao_90)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.nudVazao_100)
        Me.Controls.Add(Me.txtPotenciaMotor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtReferencia)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nudDiasEmOperacao)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboMoeda)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboAplicacao)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picTarefasFundoTitulo)
        Me.Controls.Add(Me.picTarefasFundo)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox11)
        Me.ErrorProvider1.SetError(Me, resources.GetString("$this.Error"))
        Me.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me, CType(resources.GetObject("$this.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me, CType(resources.GetObject("$this.IconPadding"), Integer))
        Me.Name = "Calculo"
        CType(Me.nudVazao_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDiasEmOperacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasRightBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasLeftBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasRightTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasLeftTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasFundoTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarefasFundo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVazao_10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
