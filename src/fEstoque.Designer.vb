Partial Public Class fEstoque
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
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
        Me.btnAtuEstoqueAtual = New SolviVo.PN_BtnFA()
        Me.btnEFiltro = New SolviVo.PN_BtnFA()
        Me.tabEstoque = New SolviVo.PN_Tab()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lblETotCustoG = New System.Windows.Forms.Label()
        Me.btnDetEstoque = New SolviVo.PN_BtnFA()
        Me.lblETotVendaG = New System.Windows.Forms.Label()
        Me.grdEstoque = New System.Windows.Forms.DataGridView()
        Me.coleCodGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleQtdProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleEstTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleValorCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleValorVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.cboModRel = New System.Windows.Forms.ComboBox()
        Me.btnExcluir = New SolviVo.PN_BtnFA()
        Me.btnImpEstDetalhado = New SolviVo.PN_BtnFA()
        Me.btnEVoltar = New SolviVo.PN_BtnFA()
        Me.grdEDetalhado = New System.Windows.Forms.DataGridView()
        Me.coldCodProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coldDescricaoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coldProdEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coldValorCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coldValorVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cboAtivos = New System.Windows.Forms.ComboBox()
        Me.chkSomar = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cboCusto = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cboQuantidade = New System.Windows.Forms.ComboBox()
        Me.txtECLocal = New SolviVo.PN_Text()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblECLocal = New System.Windows.Forms.Label()
        Me.btnFindECLocal = New SolviVo.PN_BtnFA()
        Me.btnFindEGrupo = New SolviVo.PN_BtnFA()
        Me.lblEGrupo = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtECodGrupo = New SolviVo.PN_Text()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblETotCusto = New System.Windows.Forms.Label()
        Me.lblETotVenda = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.chkMinimos = New System.Windows.Forms.CheckBox()
        Me.btnAtualizarMin = New SolviVo.PN_BtnFA()
        Me.tabMin = New SolviVo.PN_Tab()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnRelMinimo = New SolviVo.PN_BtnFA()
        Me.btnAbaRecalcular = New SolviVo.PN_BtnFA()
        Me.btnGravar = New SolviVo.PN_BtnFA()
        Me.grdMinimos = New System.Windows.Forms.DataGridView()
        Me.colbId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCodigoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbEstoqueTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbEstoqueMinimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbFalta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbTotalVendasQ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbGravar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.btnAbaMinVoltar = New SolviVo.PN_BtnFA()
        Me.btnRecalcular = New SolviVo.PN_BtnFA()
        Me.chkZerarSemVendas = New System.Windows.Forms.CheckBox()
        Me.txtDiasMin = New SolviVo.PN_Text()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtMinDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtMinDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGrupoInterno = New SolviVo.PN_Text()
        Me.lblGrupo = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnFindGI = New SolviVo.PN_BtnFA()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblTotMovEntradas = New System.Windows.Forms.Label()
        Me.lblTotMovSaidas = New System.Windows.Forms.Label()
        Me.cboDirecao = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblTotCustoMov = New System.Windows.Forms.Label()
        Me.btnImpMov = New SolviVo.PN_BtnFA()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtComplemento = New SolviVo.PN_Text()
        Me.cboTipoMov = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLocal = New SolviVo.PN_Text()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.btnFindLocal = New SolviVo.PN_BtnFA()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCodigoProduto = New SolviVo.PN_Text()
        Me.txtCodigoBarras = New SolviVo.PN_Text()
        Me.btnFindProduto = New SolviVo.PN_BtnFA()
        Me.lblProduto = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAtualizarMov = New SolviVo.PN_BtnFA()
        Me.dtMovDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dtMovDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdMovimentos = New System.Windows.Forms.DataGridView()
        Me.colmData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmTipoMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmComplemento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmTipoES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmLocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmSaldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmCodProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmTotCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.btnAtuPromocoes = New SolviVo.PN_BtnFA()
        Me.grdPromocoes = New System.Windows.Forms.DataGridView()
        Me.colPCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPPrecoVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPPromocao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPEntrada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPSaida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.btnImpNegativos = New SolviVo.PN_BtnFA()
        Me.btnAtuNegativos = New SolviVo.PN_BtnFA()
        Me.grdNegativos = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNEstoque000001 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNEstoque000002 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.btnCancelar = New SolviVo.PN_BtnFA()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblCustoBaixa = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnFindEBCC = New SolviVo.PN_BtnFA()
        Me.lblEBCentroCusto = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtEBCentroCusto = New SolviVo.PN_Text()
        Me.btnFindEBPC = New SolviVo.PN_BtnFA()
        Me.lblEBPlanoContas = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtEBPlanoContas = New SolviVo.PN_Text()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtBxComplemento = New SolviVo.PN_Text()
        Me.PN_Text2 = New SolviVo.PN_Text()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PN_BtnFA2 = New SolviVo.PN_BtnFA()
        Me.btnAtuBaixas = New SolviVo.PN_BtnFA()
        Me.dtBxDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dtBxDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.grdBaixas = New System.Windows.Forms.DataGridView()
        Me.colBxId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBxAlterado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBxPC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBxClienteNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBxQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBxCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBxSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBxCC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBxLocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBxCodLocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cIdMovEst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.btnImpParados = New SolviVo.PN_BtnFA()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtGrupoInternoP = New SolviVo.PN_Text()
        Me.lblGrupoInternoP = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.btnFindGP = New SolviVo.PN_BtnFA()
        Me.chkParadoPositivo = New System.Windows.Forms.CheckBox()
        Me.btnAtuParados = New SolviVo.PN_BtnFA()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dtpParados = New System.Windows.Forms.DateTimePicker()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.grdParados = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cpUltimaData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAInventarios = New SolviVo.PN_BtnFA()
        Me.btnAVendas = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnAParados = New SolviVo.PN_BtnFA()
        Me.btnANegativos = New SolviVo.PN_BtnFA()
        Me.btnAPromo = New SolviVo.PN_BtnFA()
        Me.btnABaixas = New SolviVo.PN_BtnFA()
        Me.btnAMovimentacao = New SolviVo.PN_BtnFA()
        Me.btnAMinimo = New SolviVo.PN_BtnFA()
        Me.btnAEstoque = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.chkEstoqueSubgrupos = New System.Windows.Forms.CheckBox()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabEstoque.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.grdEstoque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.grdEDetalhado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tabMin.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.grdMinimos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdMovimentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.grdPromocoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.grdNegativos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.grdBaixas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.grdParados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlTitulo.Controls.Add(Me.lblStatus)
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1185, 58)
        Me.pnlTitulo.TabIndex = 3
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.lblStatus.Location = New System.Drawing.Point(399, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblStatus.Size = New System.Drawing.Size(560, 58)
        Me.lblStatus.TabIndex = 205
        Me.lblStatus.Text = "-"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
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
        Me.btnMenuH.Location = New System.Drawing.Point(972, 0)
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
        Me.btnMenuH.Rotation = 0.0R
        Me.btnMenuH.Size = New System.Drawing.Size(41, 58)
        Me.btnMenuH.TabIndex = 7
        Me.btnMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMenuH.UseVisualStyleBackColor = False
        Me.btnMenuH.Visible = False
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
        Me.btnFlutuar.Location = New System.Drawing.Point(1013, 0)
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
        Me.btnFlutuar.Rotation = 0.0R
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
        Me.btnMin.Location = New System.Drawing.Point(1053, 0)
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
        Me.btnMin.Rotation = 0.0R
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
        Me.lblTitulo.Size = New System.Drawing.Size(341, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Consulta Estoque"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.picIcon.IconColor = System.Drawing.Color.White
        Me.picIcon.IconSize = 48
        Me.picIcon.Location = New System.Drawing.Point(0, 0)
        Me.picIcon.Margin = New System.Windows.Forms.Padding(0)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.picIcon.Rotation = 0.0R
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
        Me.btnMax.Location = New System.Drawing.Point(1095, 0)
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
        Me.btnMax.Rotation = 0.0R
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
        Me.btnFechar.Location = New System.Drawing.Point(1131, 0)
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
        Me.btnFechar.Rotation = 0.0R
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
        Me.pnlBody.Size = New System.Drawing.Size(995, 580)
        Me.pnlBody.TabIndex = 8
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage4)
        Me.tabAbas.Controls.Add(Me.TabPage10)
        Me.tabAbas.Controls.Add(Me.TabPage11)
        Me.tabAbas.Controls.Add(Me.TabPage12)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 0)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(995, 580)
        Me.tabAbas.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.btnAtuEstoqueAtual)
        Me.TabPage1.Controls.Add(Me.btnEFiltro)
        Me.TabPage1.Controls.Add(Me.tabEstoque)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.lblETotCusto)
        Me.TabPage1.Controls.Add(Me.lblETotVenda)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(995, 565)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'btnAtuEstoqueAtual
        '
        Me.btnAtuEstoqueAtual.BackColor = System.Drawing.Color.Transparent
        Me.btnAtuEstoqueAtual.FlatAppearance.BorderSize = 0
        Me.btnAtuEstoqueAtual.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtuEstoqueAtual.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtuEstoqueAtual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtuEstoqueAtual.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtuEstoqueAtual.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtuEstoqueAtual.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuEstoqueAtual.IconChar = FontAwesome.Sharp.IconChar.ArrowsRotate
        Me.btnAtuEstoqueAtual.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnAtuEstoqueAtual.IconSize = 35
        Me.btnAtuEstoqueAtual.Location = New System.Drawing.Point(833, 54)
        Me.btnAtuEstoqueAtual.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtuEstoqueAtual.Name = "btnAtuEstoqueAtual"
        Me.btnAtuEstoqueAtual.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuEstoqueAtual.PN_BorderRadius = 0
        Me.btnAtuEstoqueAtual.PN_BorderSize = 0
        Me.btnAtuEstoqueAtual.PN_Checked = False
        Me.btnAtuEstoqueAtual.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtuEstoqueAtual.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtuEstoqueAtual.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtuEstoqueAtual.PN_IsCheck = False
        Me.btnAtuEstoqueAtual.PN_Style = Nothing
        Me.btnAtuEstoqueAtual.Rotation = 0.0R
        Me.btnAtuEstoqueAtual.Size = New System.Drawing.Size(42, 42)
        Me.btnAtuEstoqueAtual.TabIndex = 4651
        Me.btnAtuEstoqueAtual.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtuEstoqueAtual.UseVisualStyleBackColor = False
        '
        'btnEFiltro
        '
        Me.btnEFiltro.BackColor = System.Drawing.Color.Transparent
        Me.btnEFiltro.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnEFiltro.FlatAppearance.BorderSize = 0
        Me.btnEFiltro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEFiltro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnEFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEFiltro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEFiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEFiltro.ForeColor = System.Drawing.SystemColors.Control
        Me.btnEFiltro.IconChar = FontAwesome.Sharp.IconChar.Filter
        Me.btnEFiltro.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnEFiltro.IconSize = 35
        Me.btnEFiltro.Location = New System.Drawing.Point(911, 57)
        Me.btnEFiltro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEFiltro.Name = "btnEFiltro"
        Me.btnEFiltro.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnEFiltro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnEFiltro.PN_BorderRadius = 0
        Me.btnEFiltro.PN_BorderSize = 0
        Me.btnEFiltro.PN_Checked = False
        Me.btnEFiltro.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEFiltro.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEFiltro.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnEFiltro.PN_IsCheck = False
        Me.btnEFiltro.PN_Style = Nothing
        Me.btnEFiltro.Rotation = 0.0R
        Me.btnEFiltro.Size = New System.Drawing.Size(29, 31)
        Me.btnEFiltro.TabIndex = 4647
        Me.btnEFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEFiltro.UseVisualStyleBackColor = False
        '
        'tabEstoque
        '
        Me.tabEstoque.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabEstoque.Controls.Add(Me.TabPage7)
        Me.tabEstoque.Controls.Add(Me.TabPage8)
        Me.tabEstoque.Controls.Add(Me.TabPage9)
        Me.tabEstoque.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabEstoque.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabEstoque.Location = New System.Drawing.Point(3, 93)
        Me.tabEstoque.Name = "tabEstoque"
        Me.tabEstoque.PN_MostraAbas = True
        Me.tabEstoque.SelectedIndex = 0
        Me.tabEstoque.Size = New System.Drawing.Size(989, 469)
        Me.tabEstoque.TabIndex = 4646
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.lblETotCustoG)
        Me.TabPage7.Controls.Add(Me.btnDetEstoque)
        Me.TabPage7.Controls.Add(Me.lblETotVendaG)
        Me.TabPage7.Controls.Add(Me.grdEstoque)
        Me.TabPage7.Location = New System.Drawing.Point(0, -4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(989, 454)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "TabPage7"
        '
        'lblETotCustoG
        '
        Me.lblETotCustoG.BackColor = System.Drawing.Color.Transparent
        Me.lblETotCustoG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETotCustoG.ForeColor = System.Drawing.Color.Black
        Me.lblETotCustoG.Location = New System.Drawing.Point(424, -2)
        Me.lblETotCustoG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblETotCustoG.Name = "lblETotCustoG"
        Me.lblETotCustoG.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblETotCustoG.Size = New System.Drawing.Size(140, 26)
        Me.lblETotCustoG.TabIndex = 4653
        Me.lblETotCustoG.Text = "0,00"
        Me.lblETotCustoG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblETotCustoG.Visible = False
        '
        'btnDetEstoque
        '
        Me.btnDetEstoque.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDetEstoque.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDetEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnDetEstoque.FlatAppearance.BorderSize = 0
        Me.btnDetEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnDetEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnDetEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDetEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetEstoque.ForeColor = System.Drawing.Color.White
        Me.btnDetEstoque.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnDetEstoque.IconColor = System.Drawing.Color.White
        Me.btnDetEstoque.IconSize = 24
        Me.btnDetEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDetEstoque.Location = New System.Drawing.Point(826, 39)
        Me.btnDetEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDetEstoque.Name = "btnDetEstoque"
        Me.btnDetEstoque.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnDetEstoque.PN_BorderRadius = 4
        Me.btnDetEstoque.PN_BorderSize = 1
        Me.btnDetEstoque.PN_Checked = False
        Me.btnDetEstoque.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnDetEstoque.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnDetEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnDetEstoque.PN_IsCheck = False
        Me.btnDetEstoque.PN_Style = "Info"
        Me.btnDetEstoque.Rotation = 0.0R
        Me.btnDetEstoque.Size = New System.Drawing.Size(132, 38)
        Me.btnDetEstoque.TabIndex = 4638
        Me.btnDetEstoque.Text = "Detalhado"
        Me.btnDetEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDetEstoque.UseVisualStyleBackColor = False
        '
        'lblETotVendaG
        '
        Me.lblETotVendaG.BackColor = System.Drawing.Color.Transparent
        Me.lblETotVendaG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETotVendaG.ForeColor = System.Drawing.Color.Black
        Me.lblETotVendaG.Location = New System.Drawing.Point(622, -2)
        Me.lblETotVendaG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblETotVendaG.Name = "lblETotVendaG"
        Me.lblETotVendaG.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblETotVendaG.Size = New System.Drawing.Size(140, 26)
        Me.lblETotVendaG.TabIndex = 4652
        Me.lblETotVendaG.Text = "0,00"
        Me.lblETotVendaG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblETotVendaG.Visible = False
        '
        'grdEstoque
        '
        Me.grdEstoque.AllowUserToAddRows = False
        Me.grdEstoque.AllowUserToOrderColumns = True
        Me.grdEstoque.AllowUserToResizeRows = False
        Me.grdEstoque.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdEstoque.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdEstoque.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdEstoque.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEstoque.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdEstoque.ColumnHeadersHeight = 35
        Me.grdEstoque.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdEstoque.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coleCodGrupo, Me.coleGrupo, Me.coleQtdProd, Me.coleEstTotal, Me.coleValorCusto, Me.coleValorVenda})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEstoque.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdEstoque.EnableHeadersVisualStyles = False
        Me.grdEstoque.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdEstoque.Location = New System.Drawing.Point(29, 39)
        Me.grdEstoque.MultiSelect = False
        Me.grdEstoque.Name = "grdEstoque"
        Me.grdEstoque.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEstoque.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdEstoque.RowHeadersVisible = False
        Me.grdEstoque.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grdEstoque.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdEstoque.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEstoque.RowTemplate.Height = 28
        Me.grdEstoque.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdEstoque.ShowEditingIcon = False
        Me.grdEstoque.Size = New System.Drawing.Size(768, 385)
        Me.grdEstoque.TabIndex = 4636
        '
        'coleCodGrupo
        '
        Me.coleCodGrupo.DataPropertyName = "Grupo"
        Me.coleCodGrupo.HeaderText = "Cód. Grupo"
        Me.coleCodGrupo.Name = "coleCodGrupo"
        Me.coleCodGrupo.ReadOnly = True
        Me.coleCodGrupo.Visible = False
        '
        'coleGrupo
        '
        Me.coleGrupo.DataPropertyName = "GrupoDescricao"
        Me.coleGrupo.HeaderText = "Grupo"
        Me.coleGrupo.Name = "coleGrupo"
        Me.coleGrupo.ReadOnly = True
        Me.coleGrupo.Width = 320
        '
        'coleQtdProd
        '
        Me.coleQtdProd.DataPropertyName = "QtdProd"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.coleQtdProd.DefaultCellStyle = DataGridViewCellStyle5
        Me.coleQtdProd.HeaderText = "Mix"
        Me.coleQtdProd.Name = "coleQtdProd"
        Me.coleQtdProd.ReadOnly = True
        Me.coleQtdProd.Width = 80
        '
        'coleEstTotal
        '
        Me.coleEstTotal.DataPropertyName = "TotEstoque"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.coleEstTotal.DefaultCellStyle = DataGridViewCellStyle6
        Me.coleEstTotal.HeaderText = "Estoque"
        Me.coleEstTotal.Name = "coleEstTotal"
        Me.coleEstTotal.ReadOnly = True
        '
        'coleValorCusto
        '
        Me.coleValorCusto.DataPropertyName = "TotalCusto"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.coleValorCusto.DefaultCellStyle = DataGridViewCellStyle7
        Me.coleValorCusto.HeaderText = "Valor Custo"
        Me.coleValorCusto.Name = "coleValorCusto"
        Me.coleValorCusto.ReadOnly = True
        Me.coleValorCusto.Width = 120
        '
        'coleValorVenda
        '
        Me.coleValorVenda.DataPropertyName = "TotalVenda"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.coleValorVenda.DefaultCellStyle = DataGridViewCellStyle8
        Me.coleValorVenda.HeaderText = "Valor Venda"
        Me.coleValorVenda.Name = "coleValorVenda"
        Me.coleValorVenda.ReadOnly = True
        Me.coleValorVenda.Width = 120
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage8.Controls.Add(Me.Label42)
        Me.TabPage8.Controls.Add(Me.cboModRel)
        Me.TabPage8.Controls.Add(Me.btnExcluir)
        Me.TabPage8.Controls.Add(Me.btnImpEstDetalhado)
        Me.TabPage8.Controls.Add(Me.btnEVoltar)
        Me.TabPage8.Controls.Add(Me.grdEDetalhado)
        Me.TabPage8.Location = New System.Drawing.Point(0, -4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(989, 454)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "TabPage8"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkGray
        Me.Label42.Location = New System.Drawing.Point(524, 413)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(112, 15)
        Me.Label42.TabIndex = 4663
        Me.Label42.Text = "Modelo do relatório"
        '
        'cboModRel
        '
        Me.cboModRel.BackColor = System.Drawing.Color.White
        Me.cboModRel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModRel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboModRel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboModRel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboModRel.FormattingEnabled = True
        Me.cboModRel.Items.AddRange(New Object() {"para Contagem", "Custo / Venda"})
        Me.cboModRel.Location = New System.Drawing.Point(527, 431)
        Me.cboModRel.Margin = New System.Windows.Forms.Padding(2)
        Me.cboModRel.Name = "cboModRel"
        Me.cboModRel.Size = New System.Drawing.Size(139, 25)
        Me.cboModRel.TabIndex = 4662
        '
        'btnExcluir
        '
        Me.btnExcluir.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnExcluir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluir.FlatAppearance.BorderSize = 0
        Me.btnExcluir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.InitializeComponentEstoqueAtual()
        Me.InitializeComponentMovimentacao()
        Me.InitializeComponentBaixas()
        Me.InitializeComponentParados()
        Me.InitializeComponentMenuLateral()
    End Sub

End Class
