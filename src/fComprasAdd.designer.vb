Partial Class fComprasAdd
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblNovo = New System.Windows.Forms.Label()
        Me.btnProximoInicio = New SolviVo.PN_BtnFA()
        Me.btnDesfazer = New SolviVo.PN_BtnFA()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTotalInicio = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblUF = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblChaveXml = New System.Windows.Forms.Label()
        Me.dtpRecebimento = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboEntrada = New System.Windows.Forms.ComboBox()
        Me.dtpEmissao = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNotaFiscal = New SolviVo.PN_Text()
        Me.btnFindXml = New SolviVo.PN_BtnFA()
        Me.lblXml = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCodigoFornec = New SolviVo.PN_Text()
        Me.txtCPF = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFindFornec = New SolviVo.PN_BtnFA()
        Me.lblFornecedor = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pnlST = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnCalcSTPF = New SolviVo.PN_BtnFA()
        Me.txtDespesasST = New SolviVo.PN_Text()
        Me.btnProdutoAdd = New SolviVo.PN_BtnFA()
        Me.btnPTributo = New SolviVo.PN_BtnFA()
        Me.btnFindProd = New SolviVo.PN_BtnFA()
        Me.chkDifEstatual = New System.Windows.Forms.CheckBox()
        Me.btnPBasico = New SolviVo.PN_BtnFA()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tabProd = New SolviVo.PN_Tab()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grdProdutos = New System.Windows.Forms.DataGridView()
        Me.colbItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCodigoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCodigoFornecedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCodigoBarras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCSTCad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCST_ICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbQtdEmb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbQtdTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCFOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbNCM_XML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbNCMProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbvBcIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCST_PIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbMVAST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCSTCadProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCSTICMSDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbBaseICMSNormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbPercICMSNormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorICMSNormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbBaseICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbPercICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbPDiferencaICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbSugestao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbPISCofins = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDespesa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDespesaCC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorPIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorCofins = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbMargem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbFrete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCustoMedio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDescricaoXML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDescricaoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDiferencaICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbPercIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbvBC_Temp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbvPerc_Temp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlConcluidoB = New System.Windows.Forms.Panel()
        Me.btnExcluirItem = New SolviVo.PN_BtnFA()
        Me.btnVoltarB = New SolviVo.PN_BtnFA()
        Me.btnProximoB = New SolviVo.PN_BtnFA()
        Me.LblConcluidoB = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.grdTributacao = New System.Windows.Forms.DataGridView()
        Me.coltItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltValorUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCustoUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCFOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDescCFOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltNCMProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltNCM_XML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCST_ICMSCad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCST_ICMSXml = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDescICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCST_PISProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCST_PIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDescPIS_Cofins = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltPercIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltValorIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltBaseICMSNormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltPercICMSNormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltValorICMSNormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDifICMS_Int = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltBaseICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltPercICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltValorICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltMVAST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDescontos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltFrete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltDespesa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltCSTICMSDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpCSTCadProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpDiferencaICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpSugestao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpPISCofins = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpDespesaCC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpMargem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpCustoMedio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpDescricaoXML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltpVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltValorPIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltValorCofins = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlConcluidoT = New System.Windows.Forms.Panel()
        Me.chkNCM = New System.Windows.Forms.CheckBox()
        Me.btnVoltarT = New SolviVo.PN_BtnFA()
        Me.btnProximoT = New SolviVo.PN_BtnFA()
        Me.LblConcluidoT = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cboCusto = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.grdPrecoVenda = New System.Windows.Forms.DataGridView()
        Me.colfItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfValorUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfCustoXML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfCustoTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfCustoMedio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfMargem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfSugestao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfValorAtual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfPrecoGravar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfSep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfFrete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfDespesas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlConcluidoF = New System.Windows.Forms.Panel()
        Me.chkMargem = New System.Windows.Forms.CheckBox()
        Me.btnVoltarF = New SolviVo.PN_BtnFA()
        Me.btnProximoF = New SolviVo.PN_BtnFA()
        Me.btnCalcular = New SolviVo.PN_BtnFA()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDespesas = New SolviVo.PN_Text()
        Me.txtFrete = New SolviVo.PN_Text()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnGerar = New SolviVo.PN_BtnFA()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnVoltarR = New SolviVo.PN_BtnFA()
        Me.btnGravar = New SolviVo.PN_BtnFA()
        Me.btnFindCC = New SolviVo.PN_BtnFA()
        Me.lblCentroCusto = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtCentroCusto = New SolviVo.PN_Text()
        Me.btnFindPC = New SolviVo.PN_BtnFA()
        Me.lblPlanoContas = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtPlanoContas = New SolviVo.PN_Text()
        Me.grdVencimentos = New System.Windows.Forms.DataGridView()
        Me.colrBoleto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colrVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colrValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboFormaPgto = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtParcelas = New SolviVo.PN_Text()
        Me.lblCofins = New System.Windows.Forms.Label()
        Me.lblPIS = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblTotalFinal = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblFrete = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblDespesas = New System.Windows.Forms.Label()
        Me.lblTotIPI = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblDescontos = New System.Windows.Forms.Label()
        Me.lblTotST = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblBaseST = New System.Windows.Forms.Label()
        Me.lblTotICMS = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblBaseICMS = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblTotalProdutos = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnMeuXML = New FontAwesome.Sharp.IconButton()
        Me.lblLoja = New System.Windows.Forms.Label()
        Me.btnAConsCompras = New FontAwesome.Sharp.IconButton()
        Me.btnLPagar = New FontAwesome.Sharp.IconButton()
        Me.btnProdutos = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnAResumo = New SolviVo.PN_BtnFA()
        Me.btnAPrecoVenda = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAProdutos = New SolviVo.PN_BtnFA()
        Me.btnAInicio = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlST.SuspendLayout()
        Me.tabProd.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConcluidoB.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.grdTributacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConcluidoT.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdPrecoVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConcluidoF.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.grdVencimentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.pnlTitulo.Controls.Add(Me.btnMenuH)
        Me.pnlTitulo.Controls.Add(Me.btnFlutuar)
        Me.pnlTitulo.Controls.Add(Me.btnMin)
        Me.pnlTitulo.Controls.Add(Me.lblTitulo)
        Me.pnlTitulo.Controls.Add(Me.picIcon)
        Me.pnlTitulo.Controls.Add(Me.btnMax)
        Me.pnlTitulo.Controls.Add(Me.btnFechar)
        Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitulo.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitulo.Name = "pnlTitulo"
        Me.pnlTitulo.Size = New System.Drawing.Size(1098, 58)
        Me.pnlTitulo.TabIndex = 3
        '
        'btnMenuH
        '
        Me.btnMenuH.BackColor = System.Drawing.Color.Transparent
        Me.btnMenuH.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMenuH.FlatAppearance.BorderSize = 0
        Me.btnMenuH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMenuH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMenuH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMenuH.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMenuH.IconChar = FontAwesome.Sharp.IconChar.Bars
        Me.btnMenuH.IconColor = System.Drawing.Color.White
        Me.btnMenuH.IconSize = 32
        Me.btnMenuH.Location = New System.Drawing.Point(885, 0)
        Me.btnMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMenuH.Name = "btnMenuH"
        Me.btnMenuH.Padding = New System.Windows.Forms.Padding(0, 10, 1, 0)
        Me.btnMenuH.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMenuH.PN_BorderRadius = 0
        Me.btnMenuH.PN_BorderSize = 0
        Me.btnMenuH.PN_Checked = False
        Me.btnMenuH.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMenuH.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMenuH.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMenuH.PN_IsCheck = False
        Me.btnMenuH.PN_Style = Nothing
        Me.btnMenuH.Rotation = 0R
        Me.btnMenuH.Size = New System.Drawing.Size(41, 58)
        Me.btnMenuH.TabIndex = 7
        Me.btnMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMenuH.UseVisualStyleBackColor = False
        '
        'btnFlutuar
        '
        Me.btnFlutuar.BackColor = System.Drawing.Color.Transparent
        Me.btnFlutuar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnFlutuar.FlatAppearance.BorderSize = 0
        Me.btnFlutuar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFlutuar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFlutuar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFlutuar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFlutuar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFlutuar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnFlutuar.IconChar = FontAwesome.Sharp.IconChar.UpRightFromSquare
        Me.btnFlutuar.IconColor = System.Drawing.Color.White
        Me.btnFlutuar.IconSize = 32
        Me.btnFlutuar.Location = New System.Drawing.Point(926, 0)
        Me.btnFlutuar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFlutuar.Name = "btnFlutuar"
        Me.btnFlutuar.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.btnFlutuar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFlutuar.PN_BorderRadius = 0
        Me.btnFlutuar.PN_BorderSize = 0
        Me.btnFlutuar.PN_Checked = False
        Me.btnFlutuar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFlutuar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFlutuar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFlutuar.PN_IsCheck = False
        Me.btnFlutuar.PN_Style = Nothing
        Me.btnFlutuar.Rotation = 0R
        Me.btnFlutuar.Size = New System.Drawing.Size(40, 58)
        Me.btnFlutuar.TabIndex = 8
        Me.btnFlutuar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFlutuar.UseVisualStyleBackColor = False
        Me.btnFlutuar.Visible = False
        '
        'btnMin
        '
        Me.btnMin.BackColor = System.Drawing.Color.Transparent
        Me.btnMin.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMin.FlatAppearance.BorderSize = 0
        Me.btnMin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMin.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMin.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMin.IconChar = FontAwesome.Sharp.IconChar.Minus
        Me.btnMin.IconColor = System.Drawing.Color.White
        Me.btnMin.IconSize = 32
        Me.btnMin.Location = New System.Drawing.Point(966, 0)
        Me.btnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.btnMin.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnMin.PN_BorderRadius = 0
        Me.btnMin.PN_BorderSize = 0
        Me.btnMin.PN_Checked = False
        Me.btnMin.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMin.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMin.PN_IconColorHover = System.Drawing.Color.DarkTurquoise
        Me.btnMin.PN_IsCheck = False
        Me.btnMin.PN_Style = Nothing
        Me.btnMin.Rotation = 0R
        Me.btnMin.Size = New System.Drawing.Size(42, 58)
        Me.btnMin.TabIndex = 6
        Me.btnMin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMin.UseVisualStyleBackColor = False
        Me.btnMin.Visible = False
        '
        'lblTitulo
        '
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(58, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblTitulo.Size = New System.Drawing.Size(469, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Lançamento de Compras"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'picIcon
        '
        Me.picIcon.BackColor = System.Drawing.Color.Transparent
        Me.picIcon.Dock = System.Windows.Forms.DockStyle.Left
        Me.picIcon.FlatAppearance.BorderSize = 0
        Me.picIcon.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.picIcon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.picIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picIcon.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.picIcon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.picIcon.IconColor = System.Drawing.Color.White
        Me.picIcon.IconSize = 48
        Me.picIcon.Location = New System.Drawing.Point(0, 0)
        Me.picIcon.Margin = New System.Windows.Forms.Padding(0)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.picIcon.Rotation = 0R
        Me.picIcon.Size = New System.Drawing.Size(58, 58)
        Me.picIcon.TabIndex = 5
        Me.picIcon.UseVisualStyleBackColor = False
        '
        'btnMax
        '
        Me.btnMax.BackColor = System.Drawing.Color.Transparent
        Me.btnMax.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMax.FlatAppearance.BorderSize = 0
        Me.btnMax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMax.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMax.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMax.IconChar = FontAwesome.Sharp.IconChar.WindowMaximize
        Me.btnMax.IconColor = System.Drawing.Color.White
        Me.btnMax.IconSize = 32
        Me.btnMax.Location = New System.Drawing.Point(1008, 0)
        Me.btnMax.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMax.Name = "btnMax"
        Me.btnMax.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.btnMax.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnMax.PN_BorderRadius = 0
        Me.btnMax.PN_BorderSize = 0
        Me.btnMax.PN_Checked = False
        Me.btnMax.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMax.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMax.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMax.PN_IsCheck = False
        Me.btnMax.PN_Style = Nothing
        Me.btnMax.Rotation = 0R
        Me.btnMax.Size = New System.Drawing.Size(36, 58)
        Me.btnMax.TabIndex = 3
        Me.btnMax.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMax.UseVisualStyleBackColor = False
        Me.btnMax.Visible = False
        '
        'btnFechar
        '
        Me.btnFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnFechar.FlatAppearance.BorderSize = 0
        Me.btnFechar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFechar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFechar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFechar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnFechar.IconChar = FontAwesome.Sharp.IconChar.CircleXmark
        Me.btnFechar.IconColor = System.Drawing.Color.White
        Me.btnFechar.IconSize = 42
        Me.btnFechar.Location = New System.Drawing.Point(1044, 0)
        Me.btnFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Padding = New System.Windows.Forms.Padding(0, 4, 5, 0)
        Me.btnFechar.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnFechar.PN_BorderRadius = 0
        Me.btnFechar.PN_BorderSize = 0
        Me.btnFechar.PN_Checked = False
        Me.btnFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFechar.PN_IconColorHover = System.Drawing.Color.Brown
        Me.btnFechar.PN_IsCheck = False
        Me.btnFechar.PN_Style = Nothing
        Me.btnFechar.Rotation = 0R
        Me.btnFechar.Size = New System.Drawing.Size(54, 58)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFechar.UseVisualStyleBackColor = False
        '
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(908, 504)
        Me.pnlBody.TabIndex = 8
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage4)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 0)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(908, 504)
        Me.tabAbas.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.LblNovo)
        Me.TabPage1.Controls.Add(Me.btnProximoInicio)
        Me.TabPage1.Controls.Add(Me.btnDesfazer)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.lblTotalInicio)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.lblUF)
        Me.TabPage1.Controls.Add(Me.lblStatus)
        Me.TabPage1.Controls.Add(Me.lblChaveXml)
        Me.TabPage1.Controls.Add(Me.dtpRecebimento)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.cboEntrada)
        Me.TabPage1.Controls.Add(Me.dtpEmissao)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtNotaFiscal)
        Me.TabPage1.Controls.Add(Me.btnFindXml)
        Me.TabPage1.Controls.Add(Me.lblXml)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtCodigoFornec)
        Me.TabPage1.Controls.Add(Me.txtCPF)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.btnFindFornec)
        Me.TabPage1.Controls.Add(Me.lblFornecedor)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(908, 489)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'LblNovo
        '
        Me.LblNovo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LblNovo.AutoSize = True
        Me.LblNovo.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNovo.ForeColor = System.Drawing.Color.Green
        Me.LblNovo.Location = New System.Drawing.Point(381, 161)
        Me.LblNovo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNovo.Name = "LblNovo"
        Me.LblNovo.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.LblNovo.Size = New System.Drawing.Size(0, 21)
        Me.LblNovo.TabIndex = 4631
        Me.LblNovo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnProximoInicio
        '
        Me.btnProximoInicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnProximoInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProximoInicio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoInicio.FlatAppearance.BorderSize = 0
        Me.btnProximoInicio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoInicio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnProximoInicio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProximoInicio.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProximoInicio.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProximoInicio.ForeColor = System.Drawing.Color.White
        Me.btnProximoInicio.IconChar = FontAwesome.Sharp.IconChar.CircleArrowRight
        Me.btnProximoInicio.IconColor = System.Drawing.Color.White
        Me.btnProximoInicio.IconSize = 24
        Me.btnProximoInicio.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProximoInicio.Location = New System.Drawing.Point(463, 452)
        Me.btnProximoInicio.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProximoInicio.Name = "btnProximoInicio"
        Me.btnProximoInicio.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnProximoInicio.PN_BorderRadius = 4
        Me.btnProximoInicio.PN_BorderSize = 1
        Me.btnProximoInicio.PN_Checked = False
        Me.btnProximoInicio.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnProximoInicio.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnProximoInicio.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnProximoInicio.PN_IsCheck = False
        Me.btnProximoInicio.PN_Style = "Info"
        Me.btnProximoInicio.Rotation = 0R
        Me.btnProximoInicio.Size = New System.Drawing.Size(132, 38)
        Me.btnProximoInicio.TabIndex = 4630
        Me.btnProximoInicio.Text = "Próximo"
        Me.btnProximoInicio.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProximoInicio.UseVisualStyleBackColor = False
        '
        'btnDesfazer
        '
        Me.btnDesfazer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDesfazer.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.btnDesfazer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnDesfazer.FlatAppearance.BorderSize = 0
        Me.btnDesfazer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnDesfazer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnDesfazer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDesfazer.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDesfazer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesfazer.ForeColor = System.Drawing.Color.White
        Me.btnDesfazer.IconChar = FontAwesome.Sharp.IconChar.ArrowRotateLeft
        Me.btnDesfazer.IconColor = System.Drawing.Color.White
        Me.btnDesfazer.IconSize = 24
        Me.btnDesfazer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDesfazer.Location = New System.Drawing.Point(87, 452)
        Me.btnDesfazer.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDesfazer.Name = "btnDesfazer"
        Me.btnDesfazer.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnDesfazer.PN_BorderRadius = 4
        Me.btnDesfazer.PN_BorderSize = 1
        Me.btnDesfazer.PN_Checked = False
        Me.btnDesfazer.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnDesfazer.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnDesfazer.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnDesfazer.PN_IsCheck = False
        Me.btnDesfazer.PN_Style = "Warning"
        Me.btnDesfazer.Rotation = 0R
        Me.btnDesfazer.Size = New System.Drawing.Size(132, 38)
        Me.btnDesfazer.TabIndex = 4629
        Me.btnDesfazer.Text = "Cancelar"
        Me.btnDesfazer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDesfazer.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(726, 244)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 15)
        Me.Label6.TabIndex = 4628
        Me.Label6.Text = "Total Nota Fiscal"
        '
        'lblTotalInicio
        '
        Me.lblTotalInicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotalInicio.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalInicio.ForeColor = System.Drawing.Color.Black
        Me.lblTotalInicio.Location = New System.Drawing.Point(725, 259)
        Me.lblTotalInicio.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalInicio.Name = "lblTotalInicio"
        Me.lblTotalInicio.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalInicio.Size = New System.Drawing.Size(104, 26)
        Me.lblTotalInicio.TabIndex = 4627
        Me.lblTotalInicio.Text = "0,00"
        Me.lblTotalInicio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(329, 244)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 4626
        Me.Label4.Text = "Chave NF-e"
        '
        'lblUF
        '
        Me.lblUF.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblUF.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblUF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUF.Location = New System.Drawing.Point(727, 174)
        Me.lblUF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblUF.Name = "lblUF"
        Me.lblUF.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblUF.Size = New System.Drawing.Size(62, 41)
        Me.lblUF.TabIndex = 4625
        Me.lblUF.Text = "RS"
        Me.lblUF.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(528, 30)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 24)
        Me.lblStatus.TabIndex = 4579
        Me.lblStatus.Text = "-"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatus.Visible = False
        '
        'lblChaveXml
        '
        Me.lblChaveXml.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblChaveXml.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblChaveXml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblChaveXml.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblChaveXml.ForeColor = System.Drawing.Color.Black
        Me.lblChaveXml.Location = New System.Drawing.Point(331, 261)
        Me.lblChaveXml.Name = "lblChaveXml"
        Me.lblChaveXml.Size = New System.Drawing.Size(373, 24)
        Me.lblChaveXml.TabIndex = 4578
        Me.lblChaveXml.Text = "--"
        Me.lblChaveXml.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpRecebimento
        '
        Me.dtpRecebimento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dtpRecebimento.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpRecebimento.Checked = False
        Me.dtpRecebimento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpRecebimento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpRecebimento.Location = New System.Drawing.Point(272, 338)
        Me.dtpRecebimento.Name = "dtpRecebimento"
        Me.dtpRecebimento.Size = New System.Drawing.Size(115, 27)
        Me.dtpRecebimento.TabIndex = 4576
        Me.dtpRecebimento.Tag = ""
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(269, 320)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 15)
        Me.Label8.TabIndex = 4577
        Me.Label8.Text = "Data Recebimento"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(84, 320)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 15)
        Me.Label7.TabIndex = 4575
        Me.Label7.Text = "Tipo de Entrada"
        '
        'cboEntrada
        '
        Me.cboEntrada.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboEntrada.BackColor = System.Drawing.Color.White
        Me.cboEntrada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEntrada.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboEntrada.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEntrada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboEntrada.FormattingEnabled = True
        Me.cboEntrada.Location = New System.Drawing.Point(87, 339)
        Me.cboEntrada.Margin = New System.Windows.Forms.Padding(2)
        Me.cboEntrada.Name = "cboEntrada"
        Me.cboEntrada.Size = New System.Drawing.Size(162, 25)
        Me.cboEntrada.TabIndex = 4574
        '
        'dtpEmissao
        '
        Me.dtpEmissao.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dtpEmissao.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEmissao.Checked = False
        Me.dtpEmissao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEmissao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEmissao.Location = New System.Drawing.Point(190, 262)
        Me.dtpEmissao.Name = "dtpEmissao"
        Me.dtpEmissao.Size = New System.Drawing.Size(115, 27)
        Me.dtpEmissao.TabIndex = 4570
        Me.dtpEmissao.Tag = ""
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(187, 244)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 15)
        Me.Label19.TabIndex = 4571
        Me.Label19.Text = "Data Emissão"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(84, 244)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 15)
        Me.Label5.TabIndex = 217
        Me.Label5.Text = "Nº Nota Fiscal"
        '
        'txtNotaFiscal
        '
        Me.txtNotaFiscal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtNotaFiscal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNotaFiscal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotaFiscal.Location = New System.Drawing.Point(87, 261)
        Me.txtNotaFiscal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtNotaFiscal.MaxLength = 32767
        Me.txtNotaFiscal.MultiLineScroll = False
        Me.txtNotaFiscal.Name = "txtNotaFiscal"
        Me.txtNotaFiscal.Password = False
        Me.txtNotaFiscal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtNotaFiscal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtNotaFiscal.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtNotaFiscal.Size = New System.Drawing.Size(79, 24)
        Me.txtNotaFiscal.TabIndex = 216
        Me.txtNotaFiscal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindXml
        '
        Me.btnFindXml.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFindXml.BackColor = System.Drawing.Color.Transparent
        Me.btnFindXml.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindXml.FlatAppearance.BorderSize = 0
        Me.btnFindXml.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindXml.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindXml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindXml.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindXml.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindXml.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindXml.IconChar = FontAwesome.Sharp.IconChar.MagnifyingGlass
        Me.btnFindXml.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindXml.IconSize = 42
        Me.btnFindXml.Location = New System.Drawing.Point(785, 75)
        Me.btnFindXml.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindXml.Name = "btnFindXml"
        Me.btnFindXml.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindXml.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindXml.PN_BorderRadius = 0
        Me.btnFindXml.PN_BorderSize = 0
        Me.btnFindXml.PN_Checked = False
        Me.btnFindXml.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindXml.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindXml.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindXml.PN_IsCheck = False
        Me.btnFindXml.PN_Style = Nothing
        Me.btnFindXml.Rotation = 0R
        Me.btnFindXml.Size = New System.Drawing.Size(44, 39)
        Me.btnFindXml.TabIndex = 213
        Me.btnFindXml.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindXml.UseVisualStyleBackColor = False
        '
        'lblXml
        '
        Me.lblXml.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.InitializeComponentProdutos()
        Me.InitializeComponentTributacaoPreco()
        Me.InitializeComponentResumo()
        Me.InitializeComponentMenuLateral()
    End Sub

End Class
