Partial Class fConfig
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.btnACadastro = New SolviVo.PN_BtnFA()
        Me.btnLAVendas = New SolviVo.PN_BtnFA()
        Me.btnLAReceber = New SolviVo.PN_BtnFA()
        Me.btnAEstoque = New SolviVo.PN_BtnFA()
        Me.btnNum = New SolviVo.PN_BtnFA()
        Me.btnTEF = New SolviVo.PN_BtnFA()
        Me.btnAPesquisa = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnEmpresa = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cboImpA4 = New System.Windows.Forms.ComboBox()
        Me.btnImpA4 = New SolviVo.PN_BtnFA()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboImp48 = New System.Windows.Forms.ComboBox()
        Me.btnImp48 = New SolviVo.PN_BtnFA()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboImpEtq = New System.Windows.Forms.ComboBox()
        Me.btnImpEtq = New SolviVo.PN_BtnFA()
        Me.btnSalvarGeral = New SolviVo.PN_BtnFA()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkContaReceberMFP = New System.Windows.Forms.CheckBox()
        Me.chkBotaoImpCarne = New System.Windows.Forms.CheckBox()
        Me.chkRecibo = New System.Windows.Forms.CheckBox()
        Me.chkContasPLoja = New System.Windows.Forms.CheckBox()
        Me.chkContasRLoja = New System.Windows.Forms.CheckBox()
        Me.chkPlanoContas = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtCarencia = New SolviVo.PN_Text()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCRMulta = New SolviVo.PN_Text()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtCRJuros = New SolviVo.PN_Text()
        Me.PN_BtnFA1 = New SolviVo.PN_BtnFA()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDesconto = New SolviVo.PN_Text()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtNFe = New SolviVo.PN_Text()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNFCe = New SolviVo.PN_Text()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblWS = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtObservacaoOrc = New SolviVo.PN_Text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtObservacaoVnd = New SolviVo.PN_Text()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkOpVenda = New System.Windows.Forms.CheckBox()
        Me.chkOpOrcamento = New System.Windows.Forms.CheckBox()
        Me.chkOpPreVenda = New System.Windows.Forms.CheckBox()
        Me.chkOpPedido = New System.Windows.Forms.CheckBox()
        Me.chkOpCondicional = New System.Windows.Forms.CheckBox()
        Me.chkNFCe = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkPgtoCartao = New System.Windows.Forms.CheckBox()
        Me.chkPgtoPrazo = New System.Windows.Forms.CheckBox()
        Me.chkPgtoPIX = New System.Windows.Forms.CheckBox()
        Me.chkDepBco = New System.Windows.Forms.CheckBox()
        Me.chkVale = New System.Windows.Forms.CheckBox()
        Me.chkTEF = New System.Windows.Forms.CheckBox()
        Me.LblOperacao = New System.Windows.Forms.Label()
        Me.chkVendedorObrigatorio = New System.Windows.Forms.CheckBox()
        Me.chkConsultaColunaID = New System.Windows.Forms.CheckBox()
        Me.chkOrcBtnSalvar = New System.Windows.Forms.CheckBox()
        Me.chkOrcamentoPgto = New System.Windows.Forms.CheckBox()
        Me.chkImpPreVenda = New System.Windows.Forms.CheckBox()
        Me.chkRetirada = New System.Windows.Forms.CheckBox()
        Me.chkNFCeNPresencial = New System.Windows.Forms.CheckBox()
        Me.chkAtacado = New System.Windows.Forms.CheckBox()
        Me.chkMultiTela = New System.Windows.Forms.CheckBox()
        Me.chkMostraEstoque = New System.Windows.Forms.CheckBox()
        Me.chkEditarDescricao = New System.Windows.Forms.CheckBox()
        Me.chkCaixaDiario = New System.Windows.Forms.CheckBox()
        Me.chkVendaBtnSalvar = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboTela = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboNFCePrint = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboNFCePDF = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboImpFormOrcamento = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cboCaixa = New System.Windows.Forms.ComboBox()
        Me.btnGravarVd = New SolviVo.PN_BtnFA()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkEtiquetas = New System.Windows.Forms.CheckBox()
        Me.chkZeradosCinza = New System.Windows.Forms.CheckBox()
        Me.chkEstoqueComprometido = New System.Windows.Forms.CheckBox()
        Me.chkReferencia = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboTelaProd = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboMargem = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboEstoqueCons = New System.Windows.Forms.ComboBox()
        Me.chkBalancas = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblPathBalancas = New System.Windows.Forms.Label()
        Me.btnFindGI = New SolviVo.PN_BtnFA()
        Me.btnSalvarEstoque = New SolviVo.PN_BtnFA()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPNSerieNFe = New SolviVo.PN_Text()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPNumNFe = New SolviVo.PN_Text()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtPNSerieNFCe = New SolviVo.PN_Text()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtPNumNFCe = New SolviVo.PN_Text()
        Me.txtPNumNFeAt = New SolviVo.PN_Text()
        Me.txtPNumNFCeAt = New SolviVo.PN_Text()
        Me.chkVendedorNFe = New System.Windows.Forms.CheckBox()
        Me.PN_BtnFA2 = New SolviVo.PN_BtnFA()
        Me.btnReloadNum = New SolviVo.PN_BtnFA()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtTEFLocal = New SolviVo.PN_Text()
        Me.btnTEFFolder = New SolviVo.PN_BtnFA()
        Me.btnTEFStatus = New SolviVo.PN_BtnFA()
        Me.btnTEFTeste = New SolviVo.PN_BtnFA()
        Me.btnLigar = New SolviVo.PN_BtnFA()
        Me.btnTEFVenda = New SolviVo.PN_BtnFA()
        Me.lblTEFStatus = New System.Windows.Forms.Label()
        Me.lblTEFTentativa = New System.Windows.Forms.Label()
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.Controls.Add(Me.btnMenuH)
        Me.pnlTitulo.Controls.Add(Me.btnFlutuar)
        Me.pnlTitulo.Controls.Add(Me.btnMin)
        Me.pnlTitulo.Controls.Add(Me.btnMax)
        Me.pnlTitulo.Controls.Add(Me.btnFechar)
        Me.pnlTitulo.Controls.Add(Me.lblTitulo)
        Me.pnlTitulo.Controls.Add(Me.picIcon)
        Me.pnlTitulo.Name = "pnlTitulo"
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitulo.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitulo.Size = New System.Drawing.Size(1000, 58)
        Me.pnlTitulo.TabIndex = 0
        '
        'picIcon
        '
        Me.picIcon.Name = "picIcon"
        Me.picIcon.BackColor = System.Drawing.Color.Transparent
        Me.picIcon.Dock = System.Windows.Forms.DockStyle.Left
        Me.picIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picIcon.FlatAppearance.BorderSize = 0
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.Cogs
        Me.picIcon.IconColor = System.Drawing.Color.White
        Me.picIcon.IconSize = 54
        Me.picIcon.Size = New System.Drawing.Size(58, 58)
        Me.picIcon.TabIndex = 1
        '
        'lblTitulo
        '
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Size = New System.Drawing.Size(600, 58)
        Me.lblTitulo.Text = "Configurações"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblTitulo.TabIndex = 2
        '
        'btnFechar
        '
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnFechar.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.btnFechar.IconColor = System.Drawing.Color.White
        Me.btnFechar.IconSize = 32
        Me.btnFechar.Size = New System.Drawing.Size(42, 58)
        Me.btnFechar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFechar.PN_BorderRadius = 0
        Me.btnFechar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFechar.TabIndex = 3
        '
        'btnMax
        '
        Me.btnMax.Name = "btnMax"
        Me.btnMax.BackColor = System.Drawing.Color.Transparent
        Me.btnMax.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMax.IconChar = FontAwesome.Sharp.IconChar.WindowMaximize
        Me.btnMax.IconColor = System.Drawing.Color.White
        Me.btnMax.IconSize = 32
        Me.btnMax.Size = New System.Drawing.Size(42, 58)
        Me.btnMax.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMax.PN_BorderRadius = 0
        Me.btnMax.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMax.Visible = False
        Me.btnMax.TabIndex = 4
        '
        'btnMin
        '
        Me.btnMin.Name = "btnMin"
        Me.btnMin.BackColor = System.Drawing.Color.Transparent
        Me.btnMin.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMin.IconChar = FontAwesome.Sharp.IconChar.Minus
        Me.btnMin.IconColor = System.Drawing.Color.White
        Me.btnMin.IconSize = 32
        Me.btnMin.Size = New System.Drawing.Size(42, 58)
        Me.btnMin.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMin.PN_BorderRadius = 0
        Me.btnMin.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMin.Visible = False
        Me.btnMin.TabIndex = 5
        '
        'btnFlutuar
        '
        Me.btnFlutuar.Name = "btnFlutuar"
        Me.btnFlutuar.BackColor = System.Drawing.Color.Transparent
        Me.btnFlutuar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnFlutuar.IconChar = FontAwesome.Sharp.IconChar.ExternalLinkAlt
        Me.btnFlutuar.IconColor = System.Drawing.Color.White
        Me.btnFlutuar.IconSize = 32
        Me.btnFlutuar.Size = New System.Drawing.Size(42, 58)
        Me.btnFlutuar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFlutuar.PN_BorderRadius = 0
        Me.btnFlutuar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFlutuar.Visible = False
        Me.btnFlutuar.TabIndex = 6
        '
        'btnMenuH
        '
        Me.btnMenuH.Name = "btnMenuH"
        Me.btnMenuH.BackColor = System.Drawing.Color.Transparent
        Me.btnMenuH.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMenuH.IconChar = FontAwesome.Sharp.IconChar.Bars
        Me.btnMenuH.IconColor = System.Drawing.Color.White
        Me.btnMenuH.IconSize = 32
        Me.btnMenuH.Size = New System.Drawing.Size(42, 58)
        Me.btnMenuH.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMenuH.PN_BorderRadius = 0
        Me.btnMenuH.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMenuH.TabIndex = 7
        '
        'pnlMenuL
        '
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnEmpresa)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAPesquisa)
        Me.pnlMenuL.Controls.Add(Me.btnTEF)
        Me.pnlMenuL.Controls.Add(Me.btnNum)
        Me.pnlMenuL.Controls.Add(Me.btnAEstoque)
        Me.pnlMenuL.Controls.Add(Me.btnLAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnLAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnACadastro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Size = New System.Drawing.Size(190, 582)
        Me.pnlMenuL.TabIndex = 8
        '
        'btnTitMenuL
        '
        Me.btnTitMenuL.Name = "btnTitMenuL"
        Me.btnTitMenuL.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuL.FlatAppearance.BorderSize = 0
        Me.btnTitMenuL.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnTitMenuL.ForeColor = System.Drawing.Color.White
        Me.btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.Bars
        Me.btnTitMenuL.IconColor = System.Drawing.Color.White
        Me.btnTitMenuL.IconSize = 24
        Me.btnTitMenuL.Size = New System.Drawing.Size(190, 42)
        Me.btnTitMenuL.Text = "Abas"
        Me.btnTitMenuL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuL.TabIndex = 9
        '
        'btnACadastro
        '
        Me.btnACadastro.Name = "btnACadastro"
        Me.btnACadastro.BackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACadastro.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnACadastro.ForeColor = System.Drawing.Color.White
        Me.btnACadastro.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnACadastro.IconColor = System.Drawing.Color.White
        Me.btnACadastro.IconSize = 24
        Me.btnACadastro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACadastro.Size = New System.Drawing.Size(190, 38)
        Me.btnACadastro.Text = "Impressoras"
        Me.btnACadastro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACadastro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.PN_BorderRadius = 0
        Me.btnACadastro.PN_IsCheck = True
        Me.btnACadastro.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACadastro.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACadastro.TabIndex = 10
        '
        'btnLAVendas
        '
        Me.btnLAVendas.Name = "btnLAVendas"
        Me.btnLAVendas.BackColor = System.Drawing.Color.Transparent
        Me.btnLAVendas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAVendas.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnLAVendas.ForeColor = System.Drawing.Color.White
        Me.btnLAVendas.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnLAVendas.IconColor = System.Drawing.Color.White
        Me.btnLAVendas.IconSize = 24
        Me.btnLAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAVendas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLAVendas.Size = New System.Drawing.Size(190, 38)
        Me.btnLAVendas.Text = "Vendas"
        Me.btnLAVendas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAVendas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAVendas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnLAVendas.PN_BorderRadius = 0
        Me.btnLAVendas.PN_IsCheck = True
        Me.btnLAVendas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLAVendas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLAVendas.TabIndex = 11
        '
        'btnLAReceber
        '
        Me.btnLAReceber.Name = "btnLAReceber"
        Me.btnLAReceber.BackColor = System.Drawing.Color.Transparent
        Me.btnLAReceber.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAReceber.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnLAReceber.ForeColor = System.Drawing.Color.White
        Me.btnLAReceber.IconChar = FontAwesome.Sharp.IconChar.HandHoldingUsd
        Me.btnLAReceber.IconColor = System.Drawing.Color.White
        Me.btnLAReceber.IconSize = 24
        Me.btnLAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAReceber.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLAReceber.Size = New System.Drawing.Size(190, 38)
        Me.btnLAReceber.Text = "Contas a receber"
        Me.btnLAReceber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAReceber.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnLAReceber.PN_BorderRadius = 0
        Me.btnLAReceber.PN_IsCheck = True
        Me.btnLAReceber.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLAReceber.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLAReceber.TabIndex = 12
        '
        'btnAEstoque
        '
        Me.btnAEstoque.Name = "btnAEstoque"
        Me.btnAEstoque.BackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnAEstoque.ForeColor = System.Drawing.Color.White
        Me.btnAEstoque.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnAEstoque.IconColor = System.Drawing.Color.White
        Me.btnAEstoque.IconSize = 24
        Me.btnAEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEstoque.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEstoque.Size = New System.Drawing.Size(190, 38)
        Me.btnAEstoque.Text = "Estoque"
        Me.btnAEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEstoque.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.PN_BorderRadius = 0
        Me.btnAEstoque.PN_IsCheck = True
        Me.btnAEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEstoque.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEstoque.TabIndex = 13
        '
        'btnNum
        '
        Me.btnNum.Name = "btnNum"
        Me.btnNum.BackColor = System.Drawing.Color.Transparent
        Me.btnNum.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnNum.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnNum.ForeColor = System.Drawing.Color.White
        Me.btnNum.IconChar = FontAwesome.Sharp.IconChar.ListAlt
        Me.btnNum.IconColor = System.Drawing.Color.White
        Me.btnNum.IconSize = 24
        Me.btnNum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNum.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnNum.Size = New System.Drawing.Size(190, 38)
        Me.btnNum.Text = "Numeração"
        Me.btnNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNum.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnNum.PN_BorderRadius = 0
        Me.btnNum.PN_IsCheck = True
        Me.btnNum.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnNum.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnNum.TabIndex = 14
        '
        'btnTEF
        '
        Me.btnTEF.Name = "btnTEF"
        Me.btnTEF.BackColor = System.Drawing.Color.Transparent
        Me.btnTEF.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTEF.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnTEF.ForeColor = System.Drawing.Color.White
        Me.btnTEF.IconChar = FontAwesome.Sharp.IconChar.CreditCard
        Me.btnTEF.IconColor = System.Drawing.Color.White
        Me.btnTEF.IconSize = 24
        Me.btnTEF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTEF.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnTEF.Size = New System.Drawing.Size(190, 38)
        Me.btnTEF.Text = "TEF"
        Me.btnTEF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTEF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTEF.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnTEF.PN_BorderRadius = 0
        Me.btnTEF.PN_IsCheck = True
        Me.btnTEF.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnTEF.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnTEF.TabIndex = 15
        '
        'btnAPesquisa
        '
        Me.btnAPesquisa.Name = "btnAPesquisa"
        Me.btnAPesquisa.BackColor = System.Drawing.Color.Transparent
        Me.btnAPesquisa.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPesquisa.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnAPesquisa.ForeColor = System.Drawing.Color.White
        Me.btnAPesquisa.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnAPesquisa.IconColor = System.Drawing.Color.White
        Me.btnAPesquisa.IconSize = 24
        Me.btnAPesquisa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPesquisa.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPesquisa.Size = New System.Drawing.Size(190, 38)
        Me.btnAPesquisa.Text = "Pesquisa"
        Me.btnAPesquisa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPesquisa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPesquisa.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPesquisa.PN_BorderRadius = 0
        Me.btnAPesquisa.PN_IsCheck = True
        Me.btnAPesquisa.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPesquisa.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPesquisa.Visible = False
        Me.btnAPesquisa.TabIndex = 16
        '
        'btnTitMenuH
        '
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuH.FlatAppearance.BorderSize = 0
        Me.btnTitMenuH.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.White
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        Me.btnTitMenuH.IconColor = System.Drawing.Color.White
        Me.btnTitMenuH.IconSize = 24
        Me.btnTitMenuH.Size = New System.Drawing.Size(190, 42)
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.TabIndex = 17
        '
        'btnEmpresa
        '
        Me.btnEmpresa.Name = "btnEmpresa"
        Me.btnEmpresa.BackColor = System.Drawing.Color.Transparent
        Me.btnEmpresa.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEmpresa.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnEmpresa.ForeColor = System.Drawing.Color.White
        Me.btnEmpresa.IconChar = FontAwesome.Sharp.IconChar.Store
        Me.btnEmpresa.IconColor = System.Drawing.Color.White
        Me.btnEmpresa.IconSize = 24
        Me.btnEmpresa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEmpresa.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnEmpresa.Size = New System.Drawing.Size(190, 38)
        Me.btnEmpresa.Text = "Empresa"
        Me.btnEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEmpresa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEmpresa.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnEmpresa.PN_BorderRadius = 0
        Me.btnEmpresa.TabIndex = 18
        '
        'btnMFechar
        '
        Me.btnMFechar.Name = "btnMFechar"
        Me.btnMFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnMFechar.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnMFechar.ForeColor = System.Drawing.Color.White
        Me.btnMFechar.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleLeft
        Me.btnMFechar.IconColor = System.Drawing.Color.White
        Me.btnMFechar.IconSize = 24
        Me.btnMFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMFechar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnMFechar.Size = New System.Drawing.Size(190, 38)
        Me.btnMFechar.Text = "Fechar menu"
        Me.btnMFechar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMFechar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.PN_BorderRadius = 0
        Me.btnMFechar.TabIndex = 19
        '
        'pnlBorda
        '
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(810, 582)
        Me.pnlBorda.TabIndex = 20
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Size = New System.Drawing.Size(808, 580)
        Me.pnlBody.TabIndex = 21
        '
        'tabAbas
        '
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage4)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Controls.Add(Me.TabPage6)
        Me.tabAbas.Controls.Add(Me.TabPage7)
        Me.tabAbas.Controls.Add(Me.TabPage8)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.Size = New System.Drawing.Size(808, 580)
        Me.tabAbas.TabIndex = 22
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnSalvarGeral)
        Me.TabPage1.Controls.Add(Me.btnImpEtq)
        Me.TabPage1.Controls.Add(Me.cboImpEtq)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.btnImp48)
        Me.TabPage1.Controls.Add(Me.cboImp48)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.btnImpA4)
        Me.TabPage1.Controls.Add(Me.cboImpA4)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Text = "Impressoras"
        Me.TabPage1.Size = New System.Drawing.Size(800, 550)
        Me.TabPage1.TabIndex = 23
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Text = "Pesquisa"
        Me.TabPage2.Size = New System.Drawing.Size(800, 550)
        Me.TabPage2.TabIndex = 24
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Text = "Outros"
        Me.TabPage3.Size = New System.Drawing.Size(800, 550)
        Me.TabPage3.TabIndex = 25
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PN_BtnFA1)
        Me.TabPage4.Controls.Add(Me.txtCRJuros)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.txtCRMulta)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.txtCarencia)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.chkPlanoContas)
        Me.TabPage4.Controls.Add(Me.chkContasRLoja)
        Me.TabPage4.Controls.Add(Me.chkContasPLoja)
        Me.TabPage4.Controls.Add(Me.chkRecibo)
        Me.TabPage4.Controls.Add(Me.chkBotaoImpCarne)
        Me.TabPage4.Controls.Add(Me.chkContaReceberMFP)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Text = "Contas a receber"
        Me.TabPage4.Size = New System.Drawing.Size(800, 550)
        Me.TabPage4.TabIndex = 26
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.btnGravarVd)
        Me.TabPage5.Controls.Add(Me.cboCaixa)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.cboImpFormOrcamento)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.cboNFCePDF)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.cboNFCePrint)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.cboTela)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.chkVendaBtnSalvar)
        Me.TabPage5.Controls.Add(Me.chkCaixaDiario)
        Me.TabPage5.Controls.Add(Me.chkEditarDescricao)
        Me.TabPage5.Controls.Add(Me.chkMostraEstoque)
        Me.TabPage5.Controls.Add(Me.chkMultiTela)
        Me.TabPage5.Controls.Add(Me.chkAtacado)
        Me.TabPage5.Controls.Add(Me.chkNFCeNPresencial)
        Me.TabPage5.Controls.Add(Me.chkRetirada)
        Me.TabPage5.Controls.Add(Me.chkImpPreVenda)
        Me.TabPage5.Controls.Add(Me.chkOrcamentoPgto)
        Me.TabPage5.Controls.Add(Me.chkOrcBtnSalvar)
        Me.TabPage5.Controls.Add(Me.chkConsultaColunaID)
        Me.TabPage5.Controls.Add(Me.chkVendedorObrigatorio)
        Me.TabPage5.Controls.Add(Me.LblOperacao)
        Me.TabPage5.Controls.Add(Me.chkTEF)
        Me.TabPage5.Controls.Add(Me.chkVale)
        Me.TabPage5.Controls.Add(Me.chkDepBco)
        Me.TabPage5.Controls.Add(Me.chkPgtoPIX)
        Me.TabPage5.Controls.Add(Me.chkPgtoPrazo)
        Me.TabPage5.Controls.Add(Me.chkPgtoCartao)
        Me.TabPage5.Controls.Add(Me.Label6)
        Me.TabPage5.Controls.Add(Me.chkNFCe)
        Me.TabPage5.Controls.Add(Me.chkOpCondicional)
        Me.TabPage5.Controls.Add(Me.chkOpPedido)
        Me.TabPage5.Controls.Add(Me.chkOpPreVenda)
        Me.TabPage5.Controls.Add(Me.chkOpOrcamento)
        Me.TabPage5.Controls.Add(Me.chkOpVenda)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Controls.Add(Me.txtObservacaoVnd)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.txtObservacaoOrc)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.lblWS)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.txtNFCe)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Controls.Add(Me.txtNFe)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.txtDesconto)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Text = "Vendas"
        Me.TabPage5.Size = New System.Drawing.Size(800, 550)
        Me.TabPage5.TabIndex = 27
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.btnSalvarEstoque)
        Me.TabPage6.Controls.Add(Me.btnFindGI)
        Me.TabPage6.Controls.Add(Me.lblPathBalancas)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.chkBalancas)
        Me.TabPage6.Controls.Add(Me.cboEstoqueCons)
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.cboMargem)
        Me.TabPage6.Controls.Add(Me.Label28)
        Me.TabPage6.Controls.Add(Me.cboTelaProd)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Controls.Add(Me.chkReferencia)
        Me.TabPage6.Controls.Add(Me.chkEstoqueComprometido)
        Me.TabPage6.Controls.Add(Me.chkZeradosCinza)
        Me.TabPage6.Controls.Add(Me.chkEtiquetas)
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Text = "Estoque"
        Me.TabPage6.Size = New System.Drawing.Size(800, 550)
        Me.TabPage6.TabIndex = 28
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.btnReloadNum)
        Me.TabPage7.Controls.Add(Me.PN_BtnFA2)
        Me.TabPage7.Controls.Add(Me.chkVendedorNFe)
        Me.TabPage7.Controls.Add(Me.txtPNumNFCeAt)
        Me.TabPage7.Controls.Add(Me.txtPNumNFeAt)
        Me.TabPage7.Controls.Add(Me.txtPNumNFCe)
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.txtPNSerieNFCe)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.txtPNumNFe)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.txtPNSerieNFe)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Text = "Numeração"
        Me.TabPage7.Size = New System.Drawing.Size(800, 550)
        Me.TabPage7.TabIndex = 29
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.lblTEFTentativa)
        Me.TabPage8.Controls.Add(Me.lblTEFStatus)
        Me.TabPage8.Controls.Add(Me.btnTEFVenda)
        Me.TabPage8.Controls.Add(Me.btnLigar)
        Me.TabPage8.Controls.Add(Me.btnTEFTeste)
        Me.TabPage8.Controls.Add(Me.btnTEFStatus)
        Me.TabPage8.Controls.Add(Me.btnTEFFolder)
        Me.TabPage8.Controls.Add(Me.txtTEFLocal)
        Me.TabPage8.Controls.Add(Me.Label33)
        Me.TabPage8.Controls.Add(Me.Label32)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage8.Text = "TEF"
        Me.TabPage8.Size = New System.Drawing.Size(800, 550)
        Me.TabPage8.TabIndex = 30
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(20, 15)
        Me.Label9.Text = "Impressoras padrão deste terminal"
        Me.Label9.TabIndex = 31
        '
        'Label36
        '
        Me.Label36.Name = "Label36"
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label36.ForeColor = System.Drawing.Color.DimGray
        Me.Label36.Location = New System.Drawing.Point(20, 60)
        Me.Label36.Text = "Impressora A4"
        Me.Label36.TabIndex = 32
        '
        'cboImpA4
        '
        Me.cboImpA4.Name = "cboImpA4"
        Me.cboImpA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImpA4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboImpA4.Location = New System.Drawing.Point(20, 80)
        Me.cboImpA4.Size = New System.Drawing.Size(420, 25)
        Me.cboImpA4.TabIndex = 33
        '
        'btnImpA4
        '
        Me.btnImpA4.Name = "btnImpA4"
        Me.btnImpA4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnImpA4.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImpA4.IconSize = 20
        Me.btnImpA4.Location = New System.Drawing.Point(450, 76)
        Me.btnImpA4.Size = New System.Drawing.Size(110, 34)
        Me.btnImpA4.Text = "Testar"
        Me.btnImpA4.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(20, 120)
        Me.Label14.Text = "Impressora 48 colunas (bobina)"
        Me.Label14.TabIndex = 35
        '
        'cboImp48
        '
        Me.cboImp48.Name = "cboImp48"
        Me.cboImp48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImp48.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboImp48.Location = New System.Drawing.Point(20, 140)
        Me.cboImp48.Size = New System.Drawing.Size(420, 25)
        Me.cboImp48.TabIndex = 36
        '
        'btnImp48
        '
        Me.btnImp48.Name = "btnImp48"
        Me.btnImp48.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnImp48.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImp48.IconSize = 20
        Me.btnImp48.Location = New System.Drawing.Point(450, 136)
        Me.btnImp48.Size = New System.Drawing.Size(110, 34)
        Me.btnImp48.Text = "Testar"
        Me.btnImp48.TabIndex = 37
        '
        'Label29
        '
        Me.Label29.Name = "Label29"
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.Location = New System.Drawing.Point(20, 180)
        Me.Label29.Text = "Impressora de etiquetas"
        Me.Label29.TabIndex = 38
        '
        'cboImpEtq
        '
        Me.cboImpEtq.Name = "cboImpEtq"
        Me.cboImpEtq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImpEtq.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboImpEtq.Location = New System.Drawing.Point(20, 200)
        Me.cboImpEtq.Size = New System.Drawing.Size(420, 25)
        Me.cboImpEtq.TabIndex = 39
        '
        'btnImpEtq
        '
        Me.btnImpEtq.Name = "btnImpEtq"
        Me.btnImpEtq.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnImpEtq.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImpEtq.IconSize = 20
        Me.btnImpEtq.Location = New System.Drawing.Point(450, 196)
        Me.btnImpEtq.Size = New System.Drawing.Size(110, 34)
        Me.btnImpEtq.Text = "Testar"
        Me.btnImpEtq.TabIndex = 40
        '
        'btnSalvarGeral
        '
        Me.btnSalvarGeral.Name = "btnSalvarGeral"
        Me.btnSalvarGeral.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnSalvarGeral.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnSalvarGeral.IconSize = 20
        Me.btnSalvarGeral.Location = New System.Drawing.Point(20, 260)
        Me.btnSalvarGeral.Size = New System.Drawing.Size(140, 34)
        Me.btnSalvarGeral.Text = "Salvar"
        Me.btnSalvarGeral.TabIndex = 41
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(20, 15)
        Me.Label2.Text = "Pesquisa"
        Me.Label2.TabIndex = 42
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(20, 15)
        Me.Label15.Text = "Contas a receber"
        Me.Label15.TabIndex = 43
        '
        'chkContaReceberMFP
        '
        Me.chkContaReceberMFP.Name = "chkContaReceberMFP"
        Me.chkContaReceberMFP.AutoSize = True
        Me.chkContaReceberMFP.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkContaReceberMFP.ForeColor = System.Drawing.Color.DimGray
        Me.chkContaReceberMFP.Location = New System.Drawing.Point(20, 60)
        Me.chkContaReceberMFP.Text = "Pagamento com várias formas (MFP)"
        Me.chkContaReceberMFP.TabIndex = 44
        '
        'chkBotaoImpCarne
        '
        Me.chkBotaoImpCarne.Name = "chkBotaoImpCarne"
        Me.chkBotaoImpCarne.AutoSize = True
        Me.chkBotaoImpCarne.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkBotaoImpCarne.ForeColor = System.Drawing.Color.DimGray
        Me.chkBotaoImpCarne.Location = New System.Drawing.Point(20, 85)
        Me.chkBotaoImpCarne.Text = "Botão de impressão de carnê"
        Me.chkBotaoImpCarne.TabIndex = 45
        '
        'chkRecibo
        '
        Me.chkRecibo.Name = "chkRecibo"
        Me.chkRecibo.AutoSize = True
        Me.chkRecibo.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkRecibo.ForeColor = System.Drawing.Color.DimGray
        Me.chkRecibo.Location = New System.Drawing.Point(20, 110)
        Me.chkRecibo.Text = "Imprimir recibo"
        Me.chkRecibo.TabIndex = 46
        '
        'chkContasPLoja
        '
        Me.chkContasPLoja.Name = "chkContasPLoja"
        Me.chkContasPLoja.AutoSize = True
        Me.chkContasPLoja.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkContasPLoja.ForeColor = System.Drawing.Color.DimGray
        Me.chkContasPLoja.Location = New System.Drawing.Point(20, 135)
        Me.chkContasPLoja.Text = "Contas a pagar/receber por loja"
        Me.chkContasPLoja.TabIndex = 47
        '
        'chkContasRLoja
        '
        Me.chkContasRLoja.Name = "chkContasRLoja"
        Me.chkContasRLoja.AutoSize = True
        Me.chkContasRLoja.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkContasRLoja.ForeColor = System.Drawing.Color.DimGray
        Me.chkContasRLoja.Location = New System.Drawing.Point(20, 160)
        Me.chkContasRLoja.Text = "Contas a receber por loja"
        Me.chkContasRLoja.TabIndex = 48
        '
        'chkPlanoContas
        '
        Me.chkPlanoContas.Name = "chkPlanoContas"
        Me.chkPlanoContas.AutoSize = True
        Me.chkPlanoContas.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkPlanoContas.ForeColor = System.Drawing.Color.DimGray
        Me.chkPlanoContas.Location = New System.Drawing.Point(20, 185)
        Me.chkPlanoContas.Text = "Exigir plano de contas"
        Me.chkPlanoContas.TabIndex = 49
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.Location = New System.Drawing.Point(20, 225)
        Me.Label31.Text = "Carência (dias)"
        Me.Label31.TabIndex = 50
        '
        'txtCarencia
        '
        Me.txtCarencia.Name = "txtCarencia"
        Me.txtCarencia.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtCarencia.Location = New System.Drawing.Point(20, 245)
        Me.txtCarencia.Size = New System.Drawing.Size(100, 24)
        Me.txtCarencia.MaxLength = 100
        Me.txtCarencia.Password = False
        Me.txtCarencia.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCarencia.TabIndex = 51
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Location = New System.Drawing.Point(140, 225)
        Me.Label17.Text = "Multa (%)"
        Me.Label17.TabIndex = 52
        '
        'txtCRMulta
        '
        Me.txtCRMulta.Name = "txtCRMulta"
        Me.txtCRMulta.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtCRMulta.Location = New System.Drawing.Point(140, 245)
        Me.txtCRMulta.Size = New System.Drawing.Size(100, 24)
        Me.txtCRMulta.MaxLength = 100
        Me.txtCRMulta.Password = False
        Me.txtCRMulta.PNFormato = SolviVo.PN_Text.TextFormato.PDouble
        Me.txtCRMulta.TabIndex = 53
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(260, 225)
        Me.Label19.Text = "Juros ao mês (%)"
        Me.Label19.TabIndex = 54
        '
        'txtCRJuros
        '
        Me.txtCRJuros.Name = "txtCRJuros"
        Me.txtCRJuros.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtCRJuros.Location = New System.Drawing.Point(260, 245)
        Me.txtCRJuros.Size = New System.Drawing.Size(100, 24)
        Me.txtCRJuros.MaxLength = 100
        Me.txtCRJuros.Password = False
        Me.txtCRJuros.PNFormato = SolviVo.PN_Text.TextFormato.PDouble
        Me.txtCRJuros.TabIndex = 55
        '
        'PN_BtnFA1
        '
        Me.PN_BtnFA1.Name = "PN_BtnFA1"
        Me.PN_BtnFA1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.PN_BtnFA1.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.PN_BtnFA1.IconSize = 20
        Me.PN_BtnFA1.Location = New System.Drawing.Point(20, 300)
        Me.PN_BtnFA1.Size = New System.Drawing.Size(140, 34)
        Me.PN_BtnFA1.Text = "Salvar"
        Me.PN_BtnFA1.TabIndex = 56
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(20, 10)
        Me.Label4.Text = "Vendas"
        Me.Label4.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(20, 45)
        Me.Label3.Text = "Desconto máximo (%)"
        Me.Label3.TabIndex = 58
        '
        'txtDesconto
        '
        Me.txtDesconto.Name = "txtDesconto"
        Me.txtDesconto.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtDesconto.Location = New System.Drawing.Point(20, 65)
        Me.txtDesconto.Size = New System.Drawing.Size(120, 24)
        Me.txtDesconto.MaxLength = 100
        Me.txtDesconto.Password = False
        Me.txtDesconto.PNFormato = SolviVo.PN_Text.TextFormato.PDouble
        Me.txtDesconto.TabIndex = 59
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Location = New System.Drawing.Point(160, 45)
        Me.Label12.Text = "Série NF-e"
        Me.Label12.TabIndex = 60
        '
        'txtNFe
        '
        Me.txtNFe.Name = "txtNFe"
        Me.txtNFe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtNFe.Location = New System.Drawing.Point(160, 65)
        Me.txtNFe.Size = New System.Drawing.Size(70, 24)
        Me.txtNFe.MaxLength = 100
        Me.txtNFe.Password = False
        Me.txtNFe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtNFe.TabIndex = 61
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(250, 45)
        Me.Label11.Text = "Série NFC-e"
        Me.Label11.TabIndex = 62
        '
        'txtNFCe
        '
        Me.txtNFCe.Name = "txtNFCe"
        Me.txtNFCe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtNFCe.Location = New System.Drawing.Point(250, 65)
        Me.txtNFCe.Size = New System.Drawing.Size(70, 24)
        Me.txtNFCe.MaxLength = 100
        Me.txtNFCe.Password = False
        Me.txtNFCe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtNFCe.TabIndex = 63
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.Location = New System.Drawing.Point(340, 45)
        Me.Label13.Text = "Conector DF-e"
        Me.Label13.TabIndex = 64
        '
        'lblWS
        '
        Me.lblWS.Name = "lblWS"
        Me.lblWS.AutoSize = True
        Me.lblWS.BackColor = System.Drawing.Color.Transparent
        Me.lblWS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblWS.ForeColor = System.Drawing.Color.Black
        Me.lblWS.Location = New System.Drawing.Point(340, 68)
        Me.lblWS.Text = "--"
        Me.lblWS.TabIndex = 65
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(20, 100)
        Me.Label18.Text = "Observação do orçamento"
        Me.Label18.TabIndex = 66
        '
        'txtObservacaoOrc
        '
        Me.txtObservacaoOrc.Name = "txtObservacaoOrc"
        Me.txtObservacaoOrc.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtObservacaoOrc.Location = New System.Drawing.Point(20, 120)
        Me.txtObservacaoOrc.Size = New System.Drawing.Size(370, 24)
        Me.txtObservacaoOrc.MaxLength = 100
        Me.txtObservacaoOrc.Password = False
        Me.txtObservacaoOrc.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtObservacaoOrc.TabIndex = 67
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(400, 100)
        Me.Label5.Text = "Observação da venda"
        Me.Label5.TabIndex = 68
        '
        'txtObservacaoVnd
        '
        Me.txtObservacaoVnd.Name = "txtObservacaoVnd"
        Me.txtObservacaoVnd.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtObservacaoVnd.Location = New System.Drawing.Point(400, 120)
        Me.txtObservacaoVnd.Size = New System.Drawing.Size(370, 24)
        Me.txtObservacaoVnd.MaxLength = 100
        Me.txtObservacaoVnd.Password = False
        Me.txtObservacaoVnd.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtObservacaoVnd.TabIndex = 69
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(20, 155)
        Me.Label7.Text = "Operações"
        Me.Label7.TabIndex = 70
        '
        'chkOpVenda
        '
        Me.chkOpVenda.Name = "chkOpVenda"
        Me.chkOpVenda.AutoSize = True
        Me.chkOpVenda.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOpVenda.ForeColor = System.Drawing.Color.DimGray
        Me.chkOpVenda.Location = New System.Drawing.Point(20, 177)
        Me.chkOpVenda.Text = "Venda"
        Me.chkOpVenda.TabIndex = 71
        '
        'chkOpOrcamento
        '
        Me.chkOpOrcamento.Name = "chkOpOrcamento"
        Me.chkOpOrcamento.AutoSize = True
        Me.chkOpOrcamento.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOpOrcamento.ForeColor = System.Drawing.Color.DimGray
        Me.chkOpOrcamento.Location = New System.Drawing.Point(20, 199)
        Me.chkOpOrcamento.Text = "Orçamento"
        Me.chkOpOrcamento.TabIndex = 72
        '
        'chkOpPreVenda
        '
        Me.chkOpPreVenda.Name = "chkOpPreVenda"
        Me.chkOpPreVenda.AutoSize = True
        Me.chkOpPreVenda.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOpPreVenda.ForeColor = System.Drawing.Color.DimGray
        Me.chkOpPreVenda.Location = New System.Drawing.Point(20, 221)
        Me.chkOpPreVenda.Text = "Pré-venda"
        Me.chkOpPreVenda.TabIndex = 73
        '
        'chkOpPedido
        '
        Me.chkOpPedido.Name = "chkOpPedido"
        Me.chkOpPedido.AutoSize = True
        Me.chkOpPedido.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOpPedido.ForeColor = System.Drawing.Color.DimGray
        Me.chkOpPedido.Location = New System.Drawing.Point(20, 243)
        Me.chkOpPedido.Text = "Pedido"
        Me.chkOpPedido.TabIndex = 74
        '
        'chkOpCondicional
        '
        Me.chkOpCondicional.Name = "chkOpCondicional"
        Me.chkOpCondicional.AutoSize = True
        Me.chkOpCondicional.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOpCondicional.ForeColor = System.Drawing.Color.DimGray
        Me.chkOpCondicional.Location = New System.Drawing.Point(20, 265)
        Me.chkOpCondicional.Text = "Condicional"
        Me.chkOpCondicional.TabIndex = 75
        '
        'chkNFCe
        '
        Me.chkNFCe.Name = "chkNFCe"
        Me.chkNFCe.AutoSize = True
        Me.chkNFCe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkNFCe.ForeColor = System.Drawing.Color.DimGray
        Me.chkNFCe.Location = New System.Drawing.Point(20, 287)
        Me.chkNFCe.Text = "NFC-e"
        Me.chkNFCe.TabIndex = 76
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(20, 315)
        Me.Label6.Text = "Pagamentos"
        Me.Label6.TabIndex = 77
        '
        'chkPgtoCartao
        '
        Me.chkPgtoCartao.Name = "chkPgtoCartao"
        Me.chkPgtoCartao.AutoSize = True
        Me.chkPgtoCartao.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkPgtoCartao.ForeColor = System.Drawing.Color.DimGray
        Me.chkPgtoCartao.Location = New System.Drawing.Point(20, 337)
        Me.chkPgtoCartao.Text = "Cartão"
        Me.chkPgtoCartao.TabIndex = 78
        '
        'chkPgtoPrazo
        '
        Me.chkPgtoPrazo.Name = "chkPgtoPrazo"
        Me.chkPgtoPrazo.AutoSize = True
        Me.chkPgtoPrazo.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkPgtoPrazo.ForeColor = System.Drawing.Color.DimGray
        Me.chkPgtoPrazo.Location = New System.Drawing.Point(20, 359)
        Me.chkPgtoPrazo.Text = "A prazo"
        Me.chkPgtoPrazo.TabIndex = 79
        '
        'chkPgtoPIX
        '
        Me.chkPgtoPIX.Name = "chkPgtoPIX"
        Me.chkPgtoPIX.AutoSize = True
        Me.chkPgtoPIX.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkPgtoPIX.ForeColor = System.Drawing.Color.DimGray
        Me.chkPgtoPIX.Location = New System.Drawing.Point(20, 381)
        Me.chkPgtoPIX.Text = "PIX"
        Me.chkPgtoPIX.TabIndex = 80
        '
        'chkDepBco
        '
        Me.chkDepBco.Name = "chkDepBco"
        Me.chkDepBco.AutoSize = True
        Me.chkDepBco.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkDepBco.ForeColor = System.Drawing.Color.DimGray
        Me.chkDepBco.Location = New System.Drawing.Point(20, 403)
        Me.chkDepBco.Text = "Depósito bancário"
        Me.chkDepBco.TabIndex = 81
        '
        'chkVale
        '
        Me.chkVale.Name = "chkVale"
        Me.chkVale.AutoSize = True
        Me.chkVale.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkVale.ForeColor = System.Drawing.Color.DimGray
        Me.chkVale.Location = New System.Drawing.Point(20, 425)
        Me.chkVale.Text = "Vale"
        Me.chkVale.TabIndex = 82
        '
        'chkTEF
        '
        Me.chkTEF.Name = "chkTEF"
        Me.chkTEF.AutoSize = True
        Me.chkTEF.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkTEF.ForeColor = System.Drawing.Color.DimGray
        Me.chkTEF.Location = New System.Drawing.Point(20, 447)
        Me.chkTEF.Text = "TEF"
        Me.chkTEF.TabIndex = 83
        '
        'LblOperacao
        '
        Me.LblOperacao.Name = "LblOperacao"
        Me.LblOperacao.AutoSize = True
        Me.LblOperacao.BackColor = System.Drawing.Color.Transparent
        Me.LblOperacao.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LblOperacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.LblOperacao.Location = New System.Drawing.Point(200, 155)
        Me.LblOperacao.Text = "Opções"
        Me.LblOperacao.TabIndex = 84
        '
        'chkVendedorObrigatorio
        '
        Me.chkVendedorObrigatorio.Name = "chkVendedorObrigatorio"
        Me.chkVendedorObrigatorio.AutoSize = True
        Me.chkVendedorObrigatorio.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkVendedorObrigatorio.ForeColor = System.Drawing.Color.DimGray
        Me.chkVendedorObrigatorio.Location = New System.Drawing.Point(200, 177)
        Me.chkVendedorObrigatorio.Text = "Exigir vendedor"
        Me.chkVendedorObrigatorio.TabIndex = 85
        '
        'chkConsultaColunaID
        '
        Me.chkConsultaColunaID.Name = "chkConsultaColunaID"
        Me.chkConsultaColunaID.AutoSize = True
        Me.chkConsultaColunaID.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkConsultaColunaID.ForeColor = System.Drawing.Color.DimGray
        Me.chkConsultaColunaID.Location = New System.Drawing.Point(200, 199)
        Me.chkConsultaColunaID.Text = "Coluna ID na consulta"
        Me.chkConsultaColunaID.TabIndex = 86
        '
        'chkOrcBtnSalvar
        '
        Me.chkOrcBtnSalvar.Name = "chkOrcBtnSalvar"
        Me.chkOrcBtnSalvar.AutoSize = True
        Me.chkOrcBtnSalvar.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOrcBtnSalvar.ForeColor = System.Drawing.Color.DimGray
        Me.chkOrcBtnSalvar.Location = New System.Drawing.Point(200, 221)
        Me.chkOrcBtnSalvar.Text = "Botão gravar no orçamento"
        Me.chkOrcBtnSalvar.TabIndex = 87
        '
        'chkOrcamentoPgto
        '
        Me.chkOrcamentoPgto.Name = "chkOrcamentoPgto"
        Me.chkOrcamentoPgto.AutoSize = True
        Me.chkOrcamentoPgto.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkOrcamentoPgto.ForeColor = System.Drawing.Color.DimGray
        Me.chkOrcamentoPgto.Location = New System.Drawing.Point(200, 243)
        Me.chkOrcamentoPgto.Text = "Pagamento no orçamento"
        Me.chkOrcamentoPgto.TabIndex = 88
        '
        'chkImpPreVenda
        '
        Me.chkImpPreVenda.Name = "chkImpPreVenda"
        Me.chkImpPreVenda.AutoSize = True
        Me.chkImpPreVenda.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkImpPreVenda.ForeColor = System.Drawing.Color.DimGray
        Me.chkImpPreVenda.Location = New System.Drawing.Point(200, 265)
        Me.chkImpPreVenda.Text = "Imprimir pré-venda"
        Me.chkImpPreVenda.TabIndex = 89
        '
        'chkRetirada
        '
        Me.chkRetirada.Name = "chkRetirada"
        Me.chkRetirada.AutoSize = True
        Me.chkRetirada.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkRetirada.ForeColor = System.Drawing.Color.DimGray
        Me.chkRetirada.Location = New System.Drawing.Point(200, 287)
        Me.chkRetirada.Text = "Comprovante de retirada"
        Me.chkRetirada.TabIndex = 90
        '
        'chkNFCeNPresencial
        '
        Me.chkNFCeNPresencial.Name = "chkNFCeNPresencial"
        Me.chkNFCeNPresencial.AutoSize = True
        Me.chkNFCeNPresencial.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkNFCeNPresencial.ForeColor = System.Drawing.Color.DimGray
        Me.chkNFCeNPresencial.Location = New System.Drawing.Point(200, 309)
        Me.chkNFCeNPresencial.Text = "NFC-e não presencial"
        Me.chkNFCeNPresencial.TabIndex = 91
        '
        'chkAtacado
        '
        Me.chkAtacado.Name = "chkAtacado"
        Me.chkAtacado.AutoSize = True
        Me.chkAtacado.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkAtacado.ForeColor = System.Drawing.Color.DimGray
        Me.chkAtacado.Location = New System.Drawing.Point(200, 331)
        Me.chkAtacado.Text = "Preço de atacado"
        Me.chkAtacado.TabIndex = 92
        '
        'chkMultiTela
        '
        Me.chkMultiTela.Name = "chkMultiTela"
        Me.chkMultiTela.AutoSize = True
        Me.chkMultiTela.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkMultiTela.ForeColor = System.Drawing.Color.DimGray
        Me.chkMultiTela.Location = New System.Drawing.Point(200, 353)
        Me.chkMultiTela.Text = "Várias telas de venda"
        Me.chkMultiTela.TabIndex = 93
        '
        'chkMostraEstoque
        '
        Me.chkMostraEstoque.Name = "chkMostraEstoque"
        Me.chkMostraEstoque.AutoSize = True
        Me.chkMostraEstoque.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkMostraEstoque.ForeColor = System.Drawing.Color.DimGray
        Me.chkMostraEstoque.Location = New System.Drawing.Point(200, 375)
        Me.chkMostraEstoque.Text = "Mostrar estoque"
        Me.chkMostraEstoque.TabIndex = 94
        '
        'chkEditarDescricao
        '
        Me.chkEditarDescricao.Name = "chkEditarDescricao"
        Me.chkEditarDescricao.AutoSize = True
        Me.chkEditarDescricao.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkEditarDescricao.ForeColor = System.Drawing.Color.DimGray
        Me.chkEditarDescricao.Location = New System.Drawing.Point(200, 397)
        Me.chkEditarDescricao.Text = "Editar descrição do produto"
        Me.chkEditarDescricao.TabIndex = 95
        '
        'chkCaixaDiario
        '
        Me.chkCaixaDiario.Name = "chkCaixaDiario"
        Me.chkCaixaDiario.AutoSize = True
        Me.chkCaixaDiario.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkCaixaDiario.ForeColor = System.Drawing.Color.DimGray
        Me.chkCaixaDiario.Location = New System.Drawing.Point(200, 419)
        Me.chkCaixaDiario.Text = "Abertura diária do caixa"
        Me.chkCaixaDiario.TabIndex = 96
        '
        'chkVendaBtnSalvar
        '
        Me.chkVendaBtnSalvar.Name = "chkVendaBtnSalvar"
        Me.chkVendaBtnSalvar.AutoSize = True
        Me.chkVendaBtnSalvar.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkVendaBtnSalvar.ForeColor = System.Drawing.Color.DimGray
        Me.chkVendaBtnSalvar.Location = New System.Drawing.Point(200, 441)
        Me.chkVendaBtnSalvar.Text = "Botão salvar na venda"
        Me.chkVendaBtnSalvar.TabIndex = 97
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(460, 155)
        Me.Label16.Text = "Tela de vendas padrão"
        Me.Label16.TabIndex = 98
        '
        'cboTela
        '
        Me.cboTela.Name = "cboTela"
        Me.cboTela.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTela.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboTela.Location = New System.Drawing.Point(460, 175)
        Me.cboTela.Size = New System.Drawing.Size(300, 25)
        Me.cboTela.TabIndex = 99
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.Location = New System.Drawing.Point(460, 210)
        Me.Label27.Text = "Impressão da NFC-e"
        Me.Label27.TabIndex = 100
        '
        'cboNFCePrint
        '
        Me.cboNFCePrint.Name = "cboNFCePrint"
        Me.cboNFCePrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNFCePrint.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboNFCePrint.Location = New System.Drawing.Point(460, 230)
        Me.cboNFCePrint.Size = New System.Drawing.Size(300, 25)
        Me.cboNFCePrint.TabIndex = 101
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.Location = New System.Drawing.Point(460, 265)
        Me.Label26.Text = "PDF da NFC-e"
        Me.Label26.TabIndex = 102
        '
        'cboNFCePDF
        '
        Me.cboNFCePDF.Name = "cboNFCePDF"
        Me.cboNFCePDF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNFCePDF.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboNFCePDF.Location = New System.Drawing.Point(460, 285)
        Me.cboNFCePDF.Size = New System.Drawing.Size(300, 25)
        Me.cboNFCePDF.TabIndex = 103
        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(460, 320)
        Me.Label8.Text = "Formato de impressão do orçamento"
        Me.Label8.TabIndex = 104
        '
        'cboImpFormOrcamento
        '
        Me.cboImpFormOrcamento.Name = "cboImpFormOrcamento"
        Me.cboImpFormOrcamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImpFormOrcamento.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboImpFormOrcamento.Location = New System.Drawing.Point(460, 340)
        Me.cboImpFormOrcamento.Size = New System.Drawing.Size(300, 25)
        Me.cboImpFormOrcamento.Items.AddRange(New Object() {"A4", "48"})
        Me.cboImpFormOrcamento.TabIndex = 105
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(460, 375)
        Me.Label21.Text = "Caixa padrão (PDV)"
        Me.Label21.TabIndex = 106
        '
        'cboCaixa
        '
        Me.cboCaixa.Name = "cboCaixa"
        Me.cboCaixa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCaixa.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboCaixa.Location = New System.Drawing.Point(460, 395)
        Me.cboCaixa.Size = New System.Drawing.Size(300, 25)
        Me.cboCaixa.TabIndex = 107
        '
        'btnGravarVd
        '
        Me.btnGravarVd.Name = "btnGravarVd"
        Me.btnGravarVd.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnGravarVd.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnGravarVd.IconSize = 20
        Me.btnGravarVd.Location = New System.Drawing.Point(620, 480)
        Me.btnGravarVd.Size = New System.Drawing.Size(140, 34)
        Me.btnGravarVd.Text = "Salvar"
        Me.btnGravarVd.TabIndex = 108
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Text = "Estoque"
        Me.Label1.TabIndex = 109
        '
        'chkEtiquetas
        '
        Me.chkEtiquetas.Name = "chkEtiquetas"
        Me.chkEtiquetas.AutoSize = True
        Me.chkEtiquetas.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkEtiquetas.ForeColor = System.Drawing.Color.DimGray
        Me.chkEtiquetas.Location = New System.Drawing.Point(20, 60)
        Me.chkEtiquetas.Text = "Etiquetas de produtos"
        Me.chkEtiquetas.TabIndex = 110
        '
        'chkZeradosCinza
        '
        Me.chkZeradosCinza.Name = "chkZeradosCinza"
        Me.chkZeradosCinza.AutoSize = True
        Me.chkZeradosCinza.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkZeradosCinza.ForeColor = System.Drawing.Color.DimGray
        Me.chkZeradosCinza.Location = New System.Drawing.Point(20, 85)
        Me.chkZeradosCinza.Text = "Produtos zerados em cinza na consulta"
        Me.chkZeradosCinza.TabIndex = 111
        '
        'chkEstoqueComprometido
        '
        Me.chkEstoqueComprometido.Name = "chkEstoqueComprometido"
        Me.chkEstoqueComprometido.AutoSize = True
        Me.chkEstoqueComprometido.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkEstoqueComprometido.ForeColor = System.Drawing.Color.DimGray
        Me.chkEstoqueComprometido.Location = New System.Drawing.Point(20, 110)
        Me.chkEstoqueComprometido.Text = "Estoque comprometido"
        Me.chkEstoqueComprometido.TabIndex = 112
        '
        'chkReferencia
        '
        Me.chkReferencia.Name = "chkReferencia"
        Me.chkReferencia.AutoSize = True
        Me.chkReferencia.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkReferencia.ForeColor = System.Drawing.Color.DimGray
        Me.chkReferencia.Location = New System.Drawing.Point(20, 135)
        Me.chkReferencia.Text = "Consulta por referência"
        Me.chkReferencia.TabIndex = 113
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(20, 175)
        Me.Label20.Text = "Tela de produtos"
        Me.Label20.TabIndex = 114
        '
        'cboTelaProd
        '
        Me.cboTelaProd.Name = "cboTelaProd"
        Me.cboTelaProd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTelaProd.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboTelaProd.Location = New System.Drawing.Point(20, 195)
        Me.cboTelaProd.Size = New System.Drawing.Size(200, 25)
        Me.cboTelaProd.TabIndex = 115
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.Location = New System.Drawing.Point(240, 175)
        Me.Label28.Text = "Margem de venda"
        Me.Label28.TabIndex = 116
        '
        'cboMargem
        '
        Me.cboMargem.Name = "cboMargem"
        Me.cboMargem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMargem.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboMargem.Location = New System.Drawing.Point(240, 195)
        Me.cboMargem.Size = New System.Drawing.Size(200, 25)
        Me.cboMargem.TabIndex = 117
        '
        'Label30
        '
        Me.Label30.Name = "Label30"
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.Location = New System.Drawing.Point(460, 175)
        Me.Label30.Text = "Estoque na consulta"
        Me.Label30.TabIndex = 118
        '
        'cboEstoqueCons
        '
        Me.cboEstoqueCons.Name = "cboEstoqueCons"
        Me.cboEstoqueCons.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstoqueCons.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cboEstoqueCons.Location = New System.Drawing.Point(460, 195)
        Me.cboEstoqueCons.Size = New System.Drawing.Size(200, 25)
        Me.cboEstoqueCons.TabIndex = 119
        '
        'chkBalancas
        '
        Me.chkBalancas.Name = "chkBalancas"
        Me.chkBalancas.AutoSize = True
        Me.chkBalancas.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkBalancas.ForeColor = System.Drawing.Color.DimGray
        Me.chkBalancas.Location = New System.Drawing.Point(20, 245)
        Me.chkBalancas.Text = "Exportar para balança Filizola"
        Me.chkBalancas.TabIndex = 120
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(20, 275)
        Me.Label10.Text = "Pasta :"
        Me.Label10.TabIndex = 121
        '
        'lblPathBalancas
        '
        Me.lblPathBalancas.Name = "lblPathBalancas"
        Me.lblPathBalancas.AutoSize = True
        Me.lblPathBalancas.BackColor = System.Drawing.Color.Transparent
        Me.lblPathBalancas.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblPathBalancas.ForeColor = System.Drawing.Color.Black
        Me.lblPathBalancas.Location = New System.Drawing.Point(75, 275)
        Me.lblPathBalancas.Text = ""
        Me.lblPathBalancas.TabIndex = 122
        '
        'btnFindGI
        '
        Me.btnFindGI.Name = "btnFindGI"
        Me.btnFindGI.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnFindGI.IconChar = FontAwesome.Sharp.IconChar.FolderOpen
        Me.btnFindGI.IconSize = 20
        Me.btnFindGI.Location = New System.Drawing.Point(20, 300)
        Me.btnFindGI.Size = New System.Drawing.Size(140, 34)
        Me.btnFindGI.Text = "Pasta..."
        Me.btnFindGI.TabIndex = 123
        '
        'btnSalvarEstoque
        '
        Me.btnSalvarEstoque.Name = "btnSalvarEstoque"
        Me.btnSalvarEstoque.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnSalvarEstoque.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnSalvarEstoque.IconSize = 20
        Me.btnSalvarEstoque.Location = New System.Drawing.Point(20, 360)
        Me.btnSalvarEstoque.Size = New System.Drawing.Size(140, 34)
        Me.btnSalvarEstoque.Text = "Salvar"
        Me.btnSalvarEstoque.TabIndex = 124
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(20, 25)
        Me.Label22.Text = "Série NF-e"
        Me.Label22.TabIndex = 125
        '
        'txtPNSerieNFe
        '
        Me.txtPNSerieNFe.Name = "txtPNSerieNFe"
        Me.txtPNSerieNFe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPNSerieNFe.Location = New System.Drawing.Point(20, 45)
        Me.txtPNSerieNFe.Size = New System.Drawing.Size(80, 24)
        Me.txtPNSerieNFe.MaxLength = 100
        Me.txtPNSerieNFe.Password = False
        Me.txtPNSerieNFe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtPNSerieNFe.TabIndex = 126
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Location = New System.Drawing.Point(120, 25)
        Me.Label23.Text = "Próximo número NF-e"
        Me.Label23.TabIndex = 127
        '
        'txtPNumNFe
        '
        Me.txtPNumNFe.Name = "txtPNumNFe"
        Me.txtPNumNFe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPNumNFe.Location = New System.Drawing.Point(120, 45)
        Me.txtPNumNFe.Size = New System.Drawing.Size(140, 24)
        Me.txtPNumNFe.MaxLength = 100
        Me.txtPNumNFe.Password = False
        Me.txtPNumNFe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtPNumNFe.TabIndex = 128
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Location = New System.Drawing.Point(20, 90)
        Me.Label24.Text = "Série NFC-e"
        Me.Label24.TabIndex = 129
        '
        'txtPNSerieNFCe
        '
        Me.txtPNSerieNFCe.Name = "txtPNSerieNFCe"
        Me.txtPNSerieNFCe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPNSerieNFCe.Location = New System.Drawing.Point(20, 110)
        Me.txtPNSerieNFCe.Size = New System.Drawing.Size(80, 24)
        Me.txtPNSerieNFCe.MaxLength = 100
        Me.txtPNSerieNFCe.Password = False
        Me.txtPNSerieNFCe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtPNSerieNFCe.TabIndex = 130
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Location = New System.Drawing.Point(120, 90)
        Me.Label25.Text = "Próximo número NFC-e"
        Me.Label25.TabIndex = 131
        '
        'txtPNumNFCe
        '
        Me.txtPNumNFCe.Name = "txtPNumNFCe"
        Me.txtPNumNFCe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPNumNFCe.Location = New System.Drawing.Point(120, 110)
        Me.txtPNumNFCe.Size = New System.Drawing.Size(140, 24)
        Me.txtPNumNFCe.MaxLength = 100
        Me.txtPNumNFCe.Password = False
        Me.txtPNumNFCe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtPNumNFCe.TabIndex = 132
        '
        'txtPNumNFeAt
        '
        Me.txtPNumNFeAt.Name = "txtPNumNFeAt"
        Me.txtPNumNFeAt.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPNumNFeAt.Location = New System.Drawing.Point(280, 45)
        Me.txtPNumNFeAt.Size = New System.Drawing.Size(100, 24)
        Me.txtPNumNFeAt.MaxLength = 100
        Me.txtPNumNFeAt.Password = False
        Me.txtPNumNFeAt.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtPNumNFeAt.Visible = False
        Me.txtPNumNFeAt.TabIndex = 133
        '
        'txtPNumNFCeAt
        '
        Me.txtPNumNFCeAt.Name = "txtPNumNFCeAt"
        Me.txtPNumNFCeAt.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtPNumNFCeAt.Location = New System.Drawing.Point(280, 110)
        Me.txtPNumNFCeAt.Size = New System.Drawing.Size(100, 24)
        Me.txtPNumNFCeAt.MaxLength = 100
        Me.txtPNumNFCeAt.Password = False
        Me.txtPNumNFCeAt.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtPNumNFCeAt.Visible = False
        Me.txtPNumNFCeAt.TabIndex = 134
        '
        'chkVendedorNFe
        '
        Me.chkVendedorNFe.Name = "chkVendedorNFe"
        Me.chkVendedorNFe.AutoSize = True
        Me.chkVendedorNFe.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkVendedorNFe.ForeColor = System.Drawing.Color.DimGray
        Me.chkVendedorNFe.Location = New System.Drawing.Point(20, 155)
        Me.chkVendedorNFe.Text = "Exigir vendedor na NF-e"
        Me.chkVendedorNFe.TabIndex = 135
        '
        'PN_BtnFA2
        '
        Me.PN_BtnFA2.Name = "PN_BtnFA2"
        Me.PN_BtnFA2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.PN_BtnFA2.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.PN_BtnFA2.IconSize = 20
        Me.PN_BtnFA2.Location = New System.Drawing.Point(20, 200)
        Me.PN_BtnFA2.Size = New System.Drawing.Size(140, 34)
        Me.PN_BtnFA2.Text = "Salvar"
        Me.PN_BtnFA2.TabIndex = 136
        '
        'btnReloadNum
        '
        Me.btnReloadNum.Name = "btnReloadNum"
        Me.btnReloadNum.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnReloadNum.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnReloadNum.IconSize = 20
        Me.btnReloadNum.Location = New System.Drawing.Point(180, 200)
        Me.btnReloadNum.Size = New System.Drawing.Size(140, 34)
        Me.btnReloadNum.Text = "Recarregar"
        Me.btnReloadNum.TabIndex = 137
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(20, 15)
        Me.Label32.Text = "TEF"
        Me.Label32.TabIndex = 138
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.Location = New System.Drawing.Point(20, 60)
        Me.Label33.Text = "Pasta do TEF"
        Me.Label33.TabIndex = 139
        '
        'txtTEFLocal
        '
        Me.txtTEFLocal.Name = "txtTEFLocal"
        Me.txtTEFLocal.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtTEFLocal.Location = New System.Drawing.Point(20, 80)
        Me.txtTEFLocal.Size = New System.Drawing.Size(500, 24)
        Me.txtTEFLocal.MaxLength = 100
        Me.txtTEFLocal.Password = False
        Me.txtTEFLocal.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtTEFLocal.ReadOnly2 = True
        Me.txtTEFLocal.TabIndex = 140
        '
        'btnTEFFolder
        '
        Me.btnTEFFolder.Name = "btnTEFFolder"
        Me.btnTEFFolder.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnTEFFolder.IconChar = FontAwesome.Sharp.IconChar.FolderOpen
        Me.btnTEFFolder.IconSize = 20
        Me.btnTEFFolder.Location = New System.Drawing.Point(530, 76)
        Me.btnTEFFolder.Size = New System.Drawing.Size(130, 34)
        Me.btnTEFFolder.Text = "Abrir pasta"
        Me.btnTEFFolder.TabIndex = 141
        '
        'btnTEFStatus
        '
        Me.btnTEFStatus.Name = "btnTEFStatus"
        Me.btnTEFStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnTEFStatus.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnTEFStatus.IconSize = 20
        Me.btnTEFStatus.Location = New System.Drawing.Point(20, 130)
        Me.btnTEFStatus.Size = New System.Drawing.Size(130, 34)
        Me.btnTEFStatus.Text = "Status"
        Me.btnTEFStatus.TabIndex = 142
        '
        'btnTEFTeste
        '
        Me.btnTEFTeste.Name = "btnTEFTeste"
        Me.btnTEFTeste.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnTEFTeste.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnTEFTeste.IconSize = 20
        Me.btnTEFTeste.Location = New System.Drawing.Point(160, 130)
        Me.btnTEFTeste.Size = New System.Drawing.Size(130, 34)
        Me.btnTEFTeste.Text = "Versão"
        Me.btnTEFTeste.TabIndex = 143
        '
        'btnLigar
        '
        Me.btnLigar.Name = "btnLigar"
        Me.btnLigar.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnLigar.IconChar = FontAwesome.Sharp.IconChar.Refresh
        Me.btnLigar.IconSize = 20
        Me.btnLigar.Location = New System.Drawing.Point(300, 130)
        Me.btnLigar.Size = New System.Drawing.Size(130, 34)
        Me.btnLigar.Text = "Reiniciar"
        Me.btnLigar.TabIndex = 144
        '
        'btnTEFVenda
        '
        Me.btnTEFVenda.Name = "btnTEFVenda"
        Me.btnTEFVenda.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnTEFVenda.IconChar = FontAwesome.Sharp.IconChar.CreditCard
        Me.btnTEFVenda.IconSize = 20
        Me.btnTEFVenda.Location = New System.Drawing.Point(440, 130)
        Me.btnTEFVenda.Size = New System.Drawing.Size(130, 34)
        Me.btnTEFVenda.Text = "Venda teste"
        Me.btnTEFVenda.TabIndex = 145
        '
        'lblTEFStatus
        '
        Me.lblTEFStatus.Name = "lblTEFStatus"
        Me.lblTEFStatus.AutoSize = True
        Me.lblTEFStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblTEFStatus.ForeColor = System.Drawing.Color.Black
        Me.lblTEFStatus.Location = New System.Drawing.Point(20, 185)
        Me.lblTEFStatus.Text = "--"
        Me.lblTEFStatus.TabIndex = 146
        '
        'lblTEFTentativa
        '
        Me.lblTEFTentativa.Name = "lblTEFTentativa"
        Me.lblTEFTentativa.AutoSize = True
        Me.lblTEFTentativa.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFTentativa.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblTEFTentativa.ForeColor = System.Drawing.Color.DimGray
        Me.lblTEFTentativa.Location = New System.Drawing.Point(20, 210)
        Me.lblTEFTentativa.Text = ""
        Me.lblTEFTentativa.TabIndex = 147
        '
        'fbd
        '
        '
        'fConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Text = "Configurações"
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.Name = "fConfig"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
