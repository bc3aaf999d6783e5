Partial Class fEmissaoNFe
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEmissaoNFe))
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
        Me.pnlReferenciamento = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboReferenciamento = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtChaveDFe = New SolviVo.PN_Text()
        Me.LblGravado = New System.Windows.Forms.Label()
        Me.btnExcluirProduto = New SolviVo.PN_BtnFA()
        Me.btnFindProdutos = New SolviVo.PN_BtnFA()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblSubTotal = New System.Windows.Forms.Label()
        Me.txtDescontoRS = New SolviVo.PN_Text()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDscntPrcnt = New SolviVo.PN_Text()
        Me.lblTotalLiquido = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdProdutos = New System.Windows.Forms.DataGridView()
        Me.colbId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCodigoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbNCM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbNCMDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCFOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbTipoItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbSubTotalOrig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbPercBaseICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbBaseICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbAliquotaICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorICMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbBaseICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbAliquotaICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbValorICMSST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbMVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbFrete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbOutrasDesp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbCSTPIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colbIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.grdContasInc = New System.Windows.Forms.DataGridView()
        Me.cParcela = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPrazo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtObservacao = New SolviVo.PN_Text()
        Me.PN_BtnFA3 = New SolviVo.PN_BtnFA()
        Me.btnFindVd = New SolviVo.PN_BtnFA()
        Me.lblVendedor = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtVendedor = New SolviVo.PN_Text()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtOutrasDespesas = New SolviVo.PN_Text()
        Me.btnSalvaTransp = New SolviVo.PN_BtnFA()
        Me.grdVolumes = New System.Windows.Forms.DataGridView()
        Me.cVolVolume = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVolEspecie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVolPesoLiquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVolPesoBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtPlaca = New SolviVo.PN_Text()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTransInscEst = New SolviVo.PN_Text()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnCalcular = New SolviVo.PN_BtnFA()
        Me.txtTransCNPJ = New SolviVo.PN_Text()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTransNome = New SolviVo.PN_Text()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboFrete = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFrete = New SolviVo.PN_Text()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblModoteste = New System.Windows.Forms.Label()
        Me.btnDesfazer = New SolviVo.PN_BtnFA()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblEstoque = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlGrupoCFOP = New System.Windows.Forms.Panel()
        Me.lblReservaFaturouTudo = New System.Windows.Forms.Label()
        Me.lblTipoPreco = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblOperacao = New System.Windows.Forms.Label()
        Me.lblCFOPGrupo = New System.Windows.Forms.Label()
        Me.lblTipoNF = New System.Windows.Forms.Label()
        Me.lblTipoES = New System.Windows.Forms.Label()
        Me.btnFindOpF = New SolviVo.PN_BtnFA()
        Me.lblTipoOp = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboHora = New System.Windows.Forms.ComboBox()
        Me.PN_Text1 = New SolviVo.PN_Text()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtOperacao = New SolviVo.PN_Text()
        Me.dtDataSaida = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblIdOp = New System.Windows.Forms.Label()
        Me.cboTipoPagamento = New System.Windows.Forms.ComboBox()
        Me.lblOpOrig = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOpFiscal = New SolviVo.PN_Text()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCPF = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnAddCliente = New SolviVo.PN_BtnFA()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAConsEmissoes = New SolviVo.PN_BtnFA()
        Me.btnAVendas = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnARodape = New SolviVo.PN_BtnFA()
        Me.btnAFaturas = New SolviVo.PN_BtnFA()
        Me.btnATransporte = New SolviVo.PN_BtnFA()
        Me.btnACadastro = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnOpOutros = New SolviVo.PN_BtnFA()
        Me.btnOpFornecedor = New SolviVo.PN_BtnFA()
        Me.btnOpEstorno = New SolviVo.PN_BtnFA()
        Me.btnOpVenda = New SolviVo.PN_BtnFA()
        Me.IconButton1 = New FontAwesome.Sharp.IconButton()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlReferenciamento.SuspendLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdContasInc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdVolumes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnlGrupoCFOP.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1084, 58)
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
        Me.btnMenuH.Location = New System.Drawing.Point(871, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(912, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(952, 0)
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
        Me.lblTitulo.Size = New System.Drawing.Size(341, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Emissão de NF-e"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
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
        Me.btnMax.Location = New System.Drawing.Point(994, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1030, 0)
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
        Me.pnlBody.Controls.Add(Me.Panel2)
        Me.pnlBody.Controls.Add(Me.Label20)
        Me.pnlBody.Controls.Add(Me.pnlGrupoCFOP)
        Me.pnlBody.Controls.Add(Me.lblTipoES)
        Me.pnlBody.Controls.Add(Me.btnFindOpF)
        Me.pnlBody.Controls.Add(Me.lblTipoOp)
        Me.pnlBody.Controls.Add(Me.Label4)
        Me.pnlBody.Controls.Add(Me.Label19)
        Me.pnlBody.Controls.Add(Me.cboHora)
        Me.pnlBody.Controls.Add(Me.PN_Text1)
        Me.pnlBody.Controls.Add(Me.Label21)
        Me.pnlBody.Controls.Add(Me.txtOperacao)
        Me.pnlBody.Controls.Add(Me.dtDataSaida)
        Me.pnlBody.Controls.Add(Me.Label13)
        Me.pnlBody.Controls.Add(Me.lblIdOp)
        Me.pnlBody.Controls.Add(Me.cboTipoPagamento)
        Me.pnlBody.Controls.Add(Me.lblOpOrig)
        Me.pnlBody.Controls.Add(Me.Label2)
        Me.pnlBody.Controls.Add(Me.txtOpFiscal)
        Me.pnlBody.Controls.Add(Me.Label11)
        Me.pnlBody.Controls.Add(Me.txtCodigoCliente)
        Me.pnlBody.Controls.Add(Me.Label12)
        Me.pnlBody.Controls.Add(Me.txtCPF)
        Me.pnlBody.Controls.Add(Me.Label3)
        Me.pnlBody.Controls.Add(Me.btnAddCliente)
        Me.pnlBody.Controls.Add(Me.btnFindCliente)
        Me.pnlBody.Controls.Add(Me.lblCliente)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(894, 580)
        Me.pnlBody.TabIndex = 8
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 147)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(894, 373)
        Me.tabAbas.TabIndex = 203
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.pnlReferenciamento)
        Me.TabPage1.Controls.Add(Me.LblGravado)
        Me.TabPage1.Controls.Add(Me.btnExcluirProduto)
        Me.TabPage1.Controls.Add(Me.btnFindProdutos)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.lblSubTotal)
        Me.TabPage1.Controls.Add(Me.txtDescontoRS)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtDscntPrcnt)
        Me.TabPage1.Controls.Add(Me.lblTotalLiquido)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.grdProdutos)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(894, 358)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'pnlReferenciamento
        '
        Me.pnlReferenciamento.Controls.Add(Me.Label1)
        Me.pnlReferenciamento.Controls.Add(Me.cboReferenciamento)
        Me.pnlReferenciamento.Controls.Add(Me.Label5)
        Me.pnlReferenciamento.Controls.Add(Me.txtChaveDFe)
        Me.pnlReferenciamento.Location = New System.Drawing.Point(24, 284)
        Me.pnlReferenciamento.Name = "pnlReferenciamento"
        Me.pnlReferenciamento.Size = New System.Drawing.Size(520, 61)
        Me.pnlReferenciamento.TabIndex = 4690
        Me.pnlReferenciamento.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 4647
        Me.Label1.Text = "Referenciamento"
        '
        'cboReferenciamento
        '
        Me.cboReferenciamento.BackColor = System.Drawing.Color.White
        Me.cboReferenciamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReferenciamento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboReferenciamento.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReferenciamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboReferenciamento.FormattingEnabled = True
        Me.cboReferenciamento.Items.AddRange(New Object() {"Nenhum", "NFC-e", "NF-e"})
        Me.cboReferenciamento.Location = New System.Drawing.Point(5, 23)
        Me.cboReferenciamento.Margin = New System.Windows.Forms.Padding(2)
        Me.cboReferenciamento.Name = "cboReferenciamento"
        Me.cboReferenciamento.Size = New System.Drawing.Size(94, 25)
        Me.cboReferenciamento.TabIndex = 4646
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(103, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 15)
        Me.Label5.TabIndex = 4649
        Me.Label5.Text = "Chave DF-e"
        '
        'txtChaveDFe
        '
        Me.txtChaveDFe.BackColor = System.Drawing.Color.Gainsboro
        Me.txtChaveDFe.Enabled = False
        Me.txtChaveDFe.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveDFe.Location = New System.Drawing.Point(106, 23)
        Me.txtChaveDFe.Margin = New System.Windows.Forms.Padding(6)
        Me.txtChaveDFe.MaxLength = 50
        Me.txtChaveDFe.MultiLineScroll = False
        Me.txtChaveDFe.Name = "txtChaveDFe"
        Me.txtChaveDFe.Password = False
        Me.txtChaveDFe.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtChaveDFe.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtChaveDFe.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtChaveDFe.ReadOnly2 = False
        Me.txtChaveDFe.Size = New System.Drawing.Size(350, 24)
        Me.txtChaveDFe.TabIndex = 4648
        Me.txtChaveDFe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'LblGravado
        '
        Me.LblGravado.AutoSize = True
        Me.LblGravado.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGravado.ForeColor = System.Drawing.Color.DimGray
        Me.LblGravado.Location = New System.Drawing.Point(837, 564)
        Me.LblGravado.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblGravado.Name = "LblGravado"
        Me.LblGravado.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.LblGravado.Size = New System.Drawing.Size(59, 21)
        Me.LblGravado.TabIndex = 4689
        Me.LblGravado.Text = "Gravada."
        Me.LblGravado.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.LblGravado.Visible = False
        '
        'btnExcluirProduto
        '
        Me.btnExcluirProduto.BackColor = System.Drawing.Color.Transparent
        Me.btnExcluirProduto.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnExcluirProduto.FlatAppearance.BorderSize = 0
        Me.btnExcluirProduto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExcluirProduto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExcluirProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcluirProduto.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExcluirProduto.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluirProduto.ForeColor = System.Drawing.SystemColors.Control
        Me.btnExcluirProduto.IconChar = FontAwesome.Sharp.IconChar.TrashCan
        Me.btnExcluirProduto.IconColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnExcluirProduto.IconSize = 24
        Me.btnExcluirProduto.Location = New System.Drawing.Point(142, 13)
        Me.btnExcluirProduto.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcluirProduto.Name = "btnExcluirProduto"
        Me.btnExcluirProduto.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnExcluirProduto.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnExcluirProduto.PN_BorderRadius = 0
        Me.btnExcluirProduto.PN_BorderSize = 0
        Me.btnExcluirProduto.PN_Checked = False
        Me.btnExcluirProduto.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnExcluirProduto.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnExcluirProduto.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnExcluirProduto.PN_IsCheck = False
        Me.btnExcluirProduto.PN_Style = Nothing
        Me.btnExcluirProduto.Rotation = 0R
        Me.btnExcluirProduto.Size = New System.Drawing.Size(30, 30)
        Me.btnExcluirProduto.TabIndex = 4662
        Me.btnExcluirProduto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluirProduto.UseVisualStyleBackColor = False
        '
        'btnFindProdutos
        '
        Me.btnFindProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnFindProdutos.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindProdutos.FlatAppearance.BorderSize = 0
        Me.btnFindProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindProdutos.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindProdutos.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindProdutos.IconChar = FontAwesome.Sharp.IconChar.MagnifyingGlass
        Me.btnFindProdutos.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindProdutos.IconSize = 24
        Me.btnFindProdutos.Location = New System.Drawing.Point(108, 13)
        Me.btnFindProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindProdutos.Name = "btnFindProdutos"
        Me.btnFindProdutos.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindProdutos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindProdutos.PN_BorderRadius = 0
        Me.btnFindProdutos.PN_BorderSize = 0
        Me.btnFindProdutos.PN_Checked = False
        Me.btnFindProdutos.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindProdutos.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindProdutos.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindProdutos.PN_IsCheck = False
        Me.btnFindProdutos.PN_Style = Nothing
        Me.btnFindProdutos.Rotation = 0R
        Me.btnFindProdutos.Size = New System.Drawing.Size(30, 30)
        Me.btnFindProdutos.TabIndex = 4661
        Me.btnFindProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindProdutos.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(19, 17)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label14.Size = New System.Drawing.Size(103, 26)
        Me.Label14.TabIndex = 4660
        Me.Label14.Text = "Produtos"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSubTotal
        '
        Me.lblSubTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTotal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSubTotal.Location = New System.Drawing.Point(754, 284)
        Me.lblSubTotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblSubTotal.Size = New System.Drawing.Size(107, 26)
        Me.lblSubTotal.TabIndex = 4637
        Me.lblSubTotal.Text = "0,00"
        Me.lblSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDescontoRS
        '
        Me.txtDescontoRS.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDescontoRS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescontoRS.Location = New System.Drawing.Point(787, 318)
        Me.txtDescontoRS.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDescontoRS.MaxLength = 32767
        Me.txtDescontoRS.MultiLineScroll = False
        Me.txtDescontoRS.Name = "txtDescontoRS"
        Me.txtDescontoRS.Password = False
        Me.txtDescontoRS.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDescontoRS.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDescontoRS.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtDescontoRS.ReadOnly2 = False
        Me.txtDescontoRS.Size = New System.Drawing.Size(70, 24)
        Me.txtDescontoRS.TabIndex = 4655
        Me.txtDescontoRS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(645, 291)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 15)
        Me.Label6.TabIndex = 4638
        Me.Label6.Text = "Total dos produtos"
        '
        'txtDscntPrcnt
        '
        Me.txtDscntPrcnt.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDscntPrcnt.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDscntPrcnt.Location = New System.Drawing.Point(711, 318)
        Me.txtDscntPrcnt.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDscntPrcnt.MaxLength = 32767
        Me.txtDscntPrcnt.MultiLineScroll = False
        Me.txtDscntPrcnt.Name = "txtDscntPrcnt"
        Me.txtDscntPrcnt.Password = False
        Me.txtDscntPrcnt.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDscntPrcnt.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDscntPrcnt.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtDscntPrcnt.ReadOnly2 = False
        Me.txtDscntPrcnt.Size = New System.Drawing.Size(37, 24)
        Me.txtDscntPrcnt.TabIndex = 4652
        Me.txtDscntPrcnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalLiquido
        '
        Me.lblTotalLiquido.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalLiquido.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalLiquido.ForeColor = System.Drawing.Color.Black
        Me.lblTotalLiquido.Location = New System.Drawing.Point(717, 346)
        Me.lblTotalLiquido.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalLiquido.Name = "lblTotalLiquido"
        Me.lblTotalLiquido.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalLiquido.Size = New System.Drawing.Size(140, 26)
        Me.lblTotalLiquido.TabIndex = 4639
        Me.lblTotalLiquido.Text = "0,00"
        Me.lblTotalLiquido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(747, 323)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 15)
        Me.Label8.TabIndex = 4654
        Me.Label8.Text = "%   R$"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(637, 355)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 15)
        Me.Label7.TabIndex = 4640
        Me.Label7.Text = "Valor Líquido"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(641, 323)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 15)
        Me.Label9.TabIndex = 4653
        Me.Label9.Text = "Descontos"
        '
        'grdProdutos
        '
        Me.grdProdutos.AllowUserToDeleteRows = False
        Me.grdProdutos.AllowUserToResizeRows = False
        Me.grdProdutos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdProdutos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdProdutos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdProdutos.ColumnHeadersHeight = 35
        Me.grdProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colbId, Me.colbItem, Me.colbCodigoProduto, Me.colbDescricao, Me.colbQuantidade, Me.colbUnidade, Me.colbValorUnitario, Me.colbDesconto, Me.colbSubtotal, Me.colbNCM, Me.colbNCMDesc, Me.colbCST, Me.colbCFOP, Me.colbTipoItem, Me.colbSubTotalOrig, Me.colbPercBaseICMS, Me.colbBaseICMS, Me.colbAliquotaICMS, Me.colbValorICMS, Me.colbBaseICMSST, Me.colbAliquotaICMSST, Me.colbValorICMSST, Me.colbMVA, Me.colbFrete, Me.colbOutrasDesp, Me.colbCSTPIS, Me.colbIPI})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdProdutos.DefaultCellStyle = DataGridViewCellStyle12
        Me.grdProdutos.EnableHeadersVisualStyles = False
        Me.grdProdutos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdProdutos.Location = New System.Drawing.Point(24, 51)
        Me.grdProdutos.MultiSelect = False
        Me.grdProdutos.Name = "grdProdutos"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdProdutos.RowHeadersVisible = False
        Me.grdProdutos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.grdProdutos.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.grdProdutos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdProdutos.RowTemplate.Height = 28
        Me.grdProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdProdutos.ShowEditingIcon = False
        Me.grdProdutos.Size = New System.Drawing.Size(842, 219)
        Me.grdProdutos.TabIndex = 4641
        '
        'colbId
        '
        Me.colbId.HeaderText = "Id"
        Me.colbId.Name = "colbId"
        Me.colbId.Visible = False
        '
        'colbItem
        '
        Me.colbItem.HeaderText = "Item"
        Me.colbItem.Name = "colbItem"
        Me.colbItem.Visible = False
        '
        'colbCodigoProduto
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbCodigoProduto.DefaultCellStyle = DataGridViewCellStyle15
        Me.colbCodigoProduto.HeaderText = "Código"
        Me.colbCodigoProduto.Name = "colbCodigoProduto"
        Me.colbCodigoProduto.Width = 90
        '
        'colbDescricao
        '
        Me.colbDescricao.HeaderText = "Descrição"
        Me.colbDescricao.Name = "colbDescricao"
        Me.colbDescricao.ReadOnly = True
        Me.colbDescricao.Width = 200
        '
        'colbQuantidade
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colbQuantidade.DefaultCellStyle = DataGridViewCellStyle16
        Me.colbQuantidade.HeaderText = "Quant."
        Me.colbQuantidade.Name = "colbQuantidade"
        Me.colbQuantidade.Width = 60
        '
        'colbUnidade
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbUnidade.DefaultCellStyle = DataGridViewCellStyle17
        Me.colbUnidade.HeaderText = "Unid."
        Me.colbUnidade.Name = "colbUnidade"
        Me.colbUnidade.ReadOnly = True
        Me.colbUnidade.Width = 50
        '
        'colbValorUnitario
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.NullValue = Nothing
        Me.colbValorUnitario.DefaultCellStyle = DataGridViewCellStyle18
        Me.colbValorUnitario.HeaderText = "Vlr. Unit."
        Me.colbValorUnitario.Name = "colbValorUnitario"
        '
        'colbDesconto
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colbDesconto.DefaultCellStyle = DataGridViewCellStyle19
        Me.colbDesconto.HeaderText = "Desc. %"
        Me.colbDesconto.Name = "colbDesconto"
        Me.colbDesconto.Width = 90
        '
        'colbSubtotal
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.colbSubtotal.DefaultCellStyle = DataGridViewCellStyle20
        Me.colbSubtotal.HeaderText = "Subtotal"
        Me.colbSubtotal.Name = "colbSubtotal"
        Me.colbSubtotal.ReadOnly = True
        '
        'colbNCM
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbNCM.DefaultCellStyle = DataGridViewCellStyle21
        Me.colbNCM.HeaderText = "NCM"
        Me.colbNCM.Name = "colbNCM"
        Me.colbNCM.Width = 120
        '
        'colbNCMDesc
        '
        Me.colbNCMDesc.HeaderText = "colbNCMDesc"
        Me.colbNCMDesc.Name = "colbNCMDesc"
        Me.colbNCMDesc.Visible = False
        '
        'colbCST
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbCST.DefaultCellStyle = DataGridViewCellStyle22
        Me.colbCST.HeaderText = "CST"
        Me.colbCST.Name = "colbCST"
        Me.colbCST.Width = 60
        '
        'colbCFOP
        '
        Me.colbCFOP.HeaderText = "CFOP"
        Me.colbCFOP.Name = "colbCFOP"
        Me.colbCFOP.Width = 60
        '
        'colbTipoItem
        '
        Me.colbTipoItem.HeaderText = "TipoItem"
        Me.colbTipoItem.Name = "colbTipoItem"
        Me.colbTipoItem.Visible = False
        '
        'colbSubTotalOrig
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.colbSubTotalOrig.DefaultCellStyle = DataGridViewCellStyle23
        Me.colbSubTotalOrig.HeaderText = "SubTotalOrig"
        Me.colbSubTotalOrig.Name = "colbSubTotalOrig"
        Me.colbSubTotalOrig.ReadOnly = True
        Me.colbSubTotalOrig.Visible = False
        '
        'colbPercBaseICMS
        '
        Me.colbPercBaseICMS.HeaderText = "colbPercBaseICMS"
        Me.colbPercBaseICMS.Name = "colbPercBaseICMS"
        Me.colbPercBaseICMS.Visible = False
        '
        'colbBaseICMS
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.colbBaseICMS.DefaultCellStyle = DataGridViewCellStyle24
        Me.colbBaseICMS.HeaderText = "Base ICMS"
        Me.colbBaseICMS.Name = "colbBaseICMS"
        Me.colbBaseICMS.Width = 120
        '
        'colbAliquotaICMS
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N"
        Me.colbAliquotaICMS.DefaultCellStyle = DataGridViewCellStyle25
        Me.colbAliquotaICMS.HeaderText = "% ICMS"
        Me.colbAliquotaICMS.Name = "colbAliquotaICMS"
        Me.colbAliquotaICMS.Width = 80
        '
        'colbValorICMS
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.colbValorICMS.DefaultCellStyle = DataGridViewCellStyle1
        Me.colbValorICMS.HeaderText = "R$ ICMS"
        Me.colbValorICMS.Name = "colbValorICMS"
        '
        'colbBaseICMSST
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.colbBaseICMSST.DefaultCellStyle = DataGridViewCellStyle2
        Me.colbBaseICMSST.HeaderText = "Base ST"
        Me.colbBaseICMSST.Name = "colbBaseICMSST"
        Me.colbBaseICMSST.Width = 120
        '
        'colbAliquotaICMSST
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N"
        Me.colbAliquotaICMSST.DefaultCellStyle = DataGridViewCellStyle3
        Me.colbAliquotaICMSST.HeaderText = "% ST"
        Me.colbAliquotaICMSST.Name = "colbAliquotaICMSST"
        Me.colbAliquotaICMSST.Width = 80
        '
        'colbValorICMSST
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.colbValorICMSST.DefaultCellStyle = DataGridViewCellStyle4
        Me.colbValorICMSST.HeaderText = "R$ ST"
        Me.colbValorICMSST.Name = "colbValorICMSST"
        '
        'colbMVA
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colbMVA.DefaultCellStyle = DataGridViewCellStyle5
        Me.colbMVA.HeaderText = "MVA"
        Me.colbMVA.Name = "colbMVA"
        Me.colbMVA.Width = 60
        '
        'colbFrete
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.colbFrete.DefaultCellStyle = DataGridViewCellStyle6
        Me.colbFrete.HeaderText = "Frete"
        Me.colbFrete.Name = "colbFrete"
        '
        'colbOutrasDesp
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.colbOutrasDesp.DefaultCellStyle = DataGridViewCellStyle7
        Me.colbOutrasDesp.HeaderText = "Outras Desp."
        Me.colbOutrasDesp.Name = "colbOutrasDesp"
        '
        'colbCSTPIS
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbCSTPIS.DefaultCellStyle = DataGridViewCellStyle8
        Me.colbCSTPIS.HeaderText = "CST PIS/Cofins"
        Me.colbCSTPIS.Name = "colbCSTPIS"
        Me.colbCSTPIS.Width = 70
        '
        'colbIPI
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N"
        Me.colbIPI.DefaultCellStyle = DataGridViewCellStyle9
        Me.colbIPI.HeaderText = "IPI R$"
        Me.colbIPI.Name = "colbIPI"
        Me.colbIPI.Width = 80
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.grdContasInc)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.txtObservacao)
        Me.TabPage2.Controls.Add(Me.PN_BtnFA3)
        Me.TabPage2.Controls.Add(Me.btnFindVd)
        Me.TabPage2.Controls.Add(Me.lblVendedor)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.txtVendedor)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(894, 358)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGray
        Me.Label30.Location = New System.Drawing.Point(472, 145)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 15)
        Me.Label30.TabIndex = 4657
        Me.Label30.Text = "Faturas"
        Me.Label30.Visible = False
        '
        'grdContasInc
        '
        Me.grdContasInc.AllowUserToAddRows = False
        Me.grdContasInc.AllowUserToOrderColumns = True
        Me.grdContasInc.AllowUserToResizeRows = False
        Me.grdContasInc.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdContasInc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdContasInc.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdContasInc.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasInc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.grdContasInc.ColumnHeadersHeight = 35
        Me.grdContasInc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdContasInc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cParcela, Me.cPrazo, Me.cVencimento, Me.cValor})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdContasInc.DefaultCellStyle = DataGridViewCellStyle27
        Me.grdContasInc.EnableHeadersVisualStyles = False
        Me.grdContasInc.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdContasInc.Location = New System.Drawing.Point(475, 161)
        Me.grdContasInc.MultiSelect = False
        Me.grdContasInc.Name = "grdContasInc"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasInc.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.grdContasInc.RowHeadersVisible = False
        Me.grdContasInc.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        Me.grdContasInc.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.grdContasInc.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdContasInc.RowTemplate.Height = 28
        Me.grdContasInc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdContasInc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdContasInc.ShowEditingIcon = False
        Me.grdContasInc.Size = New System.Drawing.Size(390, 131)
        Me.grdContasInc.TabIndex = 4656
        Me.grdContasInc.Visible = False
        '
        'cParcela
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cParcela.DefaultCellStyle = DataGridViewCellStyle30
        Me.cParcela.HeaderText = "Parc."
        Me.cParcela.Name = "cParcela"
        Me.cParcela.ReadOnly = True
        Me.cParcela.Width = 60
        '
        'cPrazo
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cPrazo.DefaultCellStyle = DataGridViewCellStyle31
        Me.cPrazo.HeaderText = "Prazo"
        Me.cPrazo.Name = "cPrazo"
        Me.cPrazo.Width = 60
        '
        'cVencimento
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVencimento.DefaultCellStyle = DataGridViewCellStyle32
        Me.cVencimento.HeaderText = "Vencimento"
        Me.cVencimento.Name = "cVencimento"
        Me.cVencimento.Width = 120
        '
        'cValor
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cValor.DefaultCellStyle = DataGridViewCellStyle10
        Me.cValor.HeaderText = "Valor"
        Me.cValor.Name = "cValor"
        Me.cValor.Width = 120
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(63, 145)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 15)
        Me.Label29.TabIndex = 4644
        Me.Label29.Text = "Observação"
        '
        'txtObservacao
        '
        Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacao.Location = New System.Drawing.Point(66, 161)
        Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtObservacao.MaxLength = 3000
        Me.txtObservacao.MultiLineScroll = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.Password = False
        Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtObservacao.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtObservacao.ReadOnly2 = False
        Me.txtObservacao.Size = New System.Drawing.Size(275, 57)
        Me.txtObservacao.TabIndex = 4643
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'PN_BtnFA3
        '
        Me.PN_BtnFA3.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA3.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA3.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA3.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA3.ForeColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA3.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.PN_BtnFA3.IconColor = System.Drawing.Color.LightGray
        Me.PN_BtnFA3.IconSize = 24
        Me.PN_BtnFA3.Location = New System.Drawing.Point(412, 91)
        Me.PN_BtnFA3.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA3.Name = "PN_BtnFA3"
        Me.PN_BtnFA3.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.PN_BtnFA3.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA3.PN_BorderRadius = 0
        Me.PN_BtnFA3.PN_BorderSize = 0
        Me.PN_BtnFA3.PN_Checked = False
        Me.PN_BtnFA3.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA3.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA3.PN_IconColorHover = System.Drawing.Color.LightGray
        Me.PN_BtnFA3.PN_IsCheck = False
        Me.PN_BtnFA3.PN_Style = Nothing
        Me.PN_BtnFA3.Rotation = 0R
        Me.PN_BtnFA3.Size = New System.Drawing.Size(30, 30)
        Me.PN_BtnFA3.TabIndex = 4642
        Me.PN_BtnFA3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA3.UseVisualStyleBackColor = False
        '
        'btnFindVd
        '
        Me.btnFindVd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindVd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindVd.FlatAppearance.BorderSize = 0
        Me.btnFindVd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindVd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindVd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindVd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindVd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindVd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindVd.IconChar = FontAwesome.Sharp.IconChar.MagnifyingGlass
        Me.btnFindVd.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindVd.IconSize = 24
        Me.btnFindVd.Location = New System.Drawing.Point(382, 91)
        Me.btnFindVd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindVd.Name = "btnFindVd"
        Me.btnFindVd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindVd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindVd.PN_BorderRadius = 0
        Me.btnFindVd.PN_BorderSize = 0
        Me.btnFindVd.PN_Checked = False
        Me.btnFindVd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindVd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindVd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindVd.PN_IsCheck = False
        Me.btnFindVd.PN_Style = Nothing
        Me.btnFindVd.Rotation = 0R
        Me.btnFindVd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindVd.TabIndex = 4641
        Me.btnFindVd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindVd.UseVisualStyleBackColor = False
        '
        'lblVendedor
        '
        Me.lblVendedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblVendedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVendedor.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblVendedor.ForeColor = System.Drawing.Color.Black
        Me.lblVendedor.Location = New System.Drawing.Point(128, 97)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New System.Drawing.Size(251, 24)
        Me.lblVendedor.TabIndex = 4640
        Me.lblVendedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(63, 79)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 15)
        Me.Label18.TabIndex = 4639
        Me.Label18.Text = "Vendedor responsável"
        '
        'txtVendedor
        '
        Me.txtVendedor.BackColor = System.Drawing.Color.Gainsboro
        Me.txtVendedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVendedor.Location = New System.Drawing.Point(66, 97)
        Me.txtVendedor.Margin = New System.Windows.Forms.Padding(6)
        Me.txtVendedor.MaxLength = 32767
        Me.txtVendedor.MultiLineScroll = False
        Me.txtVendedor.Name = "txtVendedor"
        Me.txtVendedor.Password = False
        Me.txtVendedor.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtVendedor.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtVendedor.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtVendedor.ReadOnly2 = False
        Me.txtVendedor.Size = New System.Drawing.Size(59, 24)
        Me.txtVendedor.TabIndex = 4638
        Me.txtVendedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(40, 45)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label16.Size = New System.Drawing.Size(220, 29)
        Me.Label16.TabIndex = 4637
        Me.Label16.Text = "Dados complementares"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.txtOutrasDespesas)
        Me.TabPage3.Controls.Add(Me.btnSalvaTransp)
        Me.TabPage3.Controls.Add(Me.grdVolumes)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.txtPlaca)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.txtTransInscEst)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.btnCalcular)
        Me.TabPage3.Controls.Add(Me.txtTransCNPJ)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.txtTransNome)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.cboFrete)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.txtFrete)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(894, 358)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGray
        Me.Label31.Location = New System.Drawing.Point(380, 63)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 15)
        Me.Label31.TabIndex = 4677
        Me.Label31.Text = "Outras desp. (R$)"
        '
        'txtOutrasDespesas
        '
        Me.txtOutrasDespesas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOutrasDespesas.Enabled = False
        Me.txtOutrasDespesas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutrasDespesas.Location = New System.Drawing.Point(383, 81)
        Me.txtOutrasDespesas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtOutrasDespesas.MaxLength = 32767
        Me.txtOutrasDespesas.MultiLineScroll = False
        Me.txtOutrasDespesas.Name = "txtOutrasDespesas"
        Me.txtOutrasDespesas.Password = False
        Me.txtOutrasDespesas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtOutrasDespesas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtOutrasDespesas.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtOutrasDespesas.ReadOnly2 = False
        Me.txtOutrasDespesas.Size = New System.Drawing.Size(90, 24)
        Me.txtOutrasDespesas.TabIndex = 4678
        Me.txtOutrasDespesas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSalvaTransp
        '
        Me.btnSalvaTransp.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnSalvaTransp.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSalvaTransp.FlatAppearance.BorderSize = 0
        Me.btnSalvaTransp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnSalvaTransp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnSalvaTransp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalvaTransp.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSalvaTransp.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnSalvaTransp.ForeColor = System.Drawing.Color.White
        Me.btnSalvaTransp.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnSalvaTransp.IconColor = System.Drawing.Color.White
        Me.btnSalvaTransp.IconSize = 18
        Me.btnSalvaTransp.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvaTransp.Location = New System.Drawing.Point(749, 138)
        Me.btnSalvaTransp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalvaTransp.Name = "btnSalvaTransp"
        Me.btnSalvaTransp.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnSalvaTransp.PN_BorderRadius = 4
        Me.btnSalvaTransp.PN_BorderSize = 1
        Me.btnSalvaTransp.PN_Checked = False
        Me.btnSalvaTransp.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSalvaTransp.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSalvaTransp.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnSalvaTransp.PN_IsCheck = False
        Me.btnSalvaTransp.PN_Style = Nothing
        Me.btnSalvaTransp.Rotation = 0R
        Me.btnSalvaTransp.Size = New System.Drawing.Size(92, 24)
        Me.btnSalvaTransp.TabIndex = 4676
        Me.btnSalvaTransp.Text = "Salvar"
        Me.btnSalvaTransp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSalvaTransp.UseVisualStyleBackColor = False
        '
        'grdVolumes
        '
        Me.grdVolumes.AllowUserToAddRows = False
        Me.grdVolumes.AllowUserToDeleteRows = False
        Me.grdVolumes.AllowUserToResizeRows = False
        Me.grdVolumes.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdVolumes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdVolumes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVolumes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.grdVolumes.ColumnHeadersHeight = 35
        Me.grdVolumes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdVolumes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cVolVolume, Me.cVolEspecie, Me.cVolPesoLiquido, Me.cVolPesoBruto})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVolumes.DefaultCellStyle = DataGridViewCellStyle34
        Me.grdVolumes.EnableHeadersVisualStyles = False
        Me.grdVolumes.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdVolumes.Location = New System.Drawing.Point(24, 179)
        Me.grdVolumes.MultiSelect = False
        Me.grdVolumes.Name = "grdVolumes"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVolumes.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.grdVolumes.RowHeadersVisible = False
        Me.grdVolumes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.grdVolumes.RowsDefaultCellStyle = DataGridViewCellStyle36
        Me.grdVolumes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdVolumes.RowTemplate.Height = 28
        Me.grdVolumes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdVolumes.ShowEditingIcon = False
        Me.grdVolumes.Size = New System.Drawing.Size(432, 157)
        Me.grdVolumes.TabIndex = 4674
        '
        'cVolVolume
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVolVolume.DefaultCellStyle = DataGridViewCellStyle37
        Me.cVolVolume.HeaderText = "Volumes"
        Me.cVolVolume.Name = "cVolVolume"
        Me.cVolVolume.Width = 90
        '
        'cVolEspecie
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVolEspecie.DefaultCellStyle = DataGridViewCellStyle38
        Me.cVolEspecie.HeaderText = "Espécie"
        Me.cVolEspecie.Name = "cVolEspecie"
        Me.cVolEspecie.Width = 60
        '
        'cVolPesoLiquido
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cVolPesoLiquido.DefaultCellStyle = DataGridViewCellStyle39
        Me.cVolPesoLiquido.HeaderText = "Peso Líq. (kg)"
        Me.cVolPesoLiquido.Name = "cVolPesoLiquido"
        Me.cVolPesoLiquido.Width = 140
        '
        'cVolPesoBruto
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.NullValue = Nothing
        Me.cVolPesoBruto.DefaultCellStyle = DataGridViewCellStyle40
        Me.cVolPesoBruto.HeaderText = "Peso Bruto (kg)"
        Me.cVolPesoBruto.Name = "cVolPesoBruto"
        Me.cVolPesoBruto.Width = 140
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(679, 28)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(155, 15)
        Me.Label28.TabIndex = 4673
        Me.Label28.Text = "Distribuir valor nos produtos"
        Me.Label28.Visible = False
        '
        'txtPlaca
        '
        Me.txtPlaca.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPlaca.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaca.Location = New System.Drawing.Point(534, 138)
        Me.txtPlaca.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPlaca.MaxLength = 32767
        Me.txtPlaca.MultiLineScroll = False
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Password = False
        Me.txtPlaca.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPlaca.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPlaca.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtPlaca.ReadOnly2 = False
        Me.txtPlaca.Size = New System.Drawing.Size(73, 24)
        Me.txtPlaca.TabIndex = 4671
        Me.txtPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(531, 123)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 15)
        Me.Label27.TabIndex = 4672
        Me.Label27.Text = "Placa Veículo"
        '
        'txtTransInscEst
        '
        Me.txtTransInscEst.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTransInscEst.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransInscEst.Location = New System.Drawing.Point(618, 138)
        Me.txtTransInscEst.Margin = New System.Windows.Forms.Padding(6)
        Me.txtTransInscEst.MaxLength = 32767
        Me.txtTransInscEst.MultiLineScroll = False
        Me.txtTransInscEst.Name = "txtTransInscEst"
        Me.txtTransInscEst.Password = False
        Me.txtTransInscEst.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtTransInscEst.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtTransInscEst.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtTransInscEst.ReadOnly2 = False
        Me.txtTransInscEst.Size = New System.Drawing.Size(110, 24)
        Me.txtTransInscEst.TabIndex = 4669
        Me.txtTransInscEst.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(615, 123)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 15)
        Me.Label26.TabIndex = 4670
        Me.Label26.Text = "Insc. Estadual"
        '
        'btnCalcular
        '
        Me.btnCalcular.BackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnCalcular.FlatAppearance.BorderSize = 0
        Me.btnCalcular.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalcular.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCalcular.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcular.ForeColor = System.Drawing.SystemColors.Control
        Me.btnCalcular.IconChar = FontAwesome.Sharp.IconChar.Calculator
        Me.btnCalcular.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnCalcular.IconSize = 28
        Me.btnCalcular.Location = New System.Drawing.Point(647, 14)
        Me.btnCalcular.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnCalcular.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnCalcular.PN_BorderRadius = 0
        Me.btnCalcular.PN_BorderSize = 0
        Me.btnCalcular.PN_Checked = False
        Me.btnCalcular.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCalcular.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCalcular.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnCalcular.PN_IsCheck = False
        Me.btnCalcular.PN_Style = Nothing
        Me.btnCalcular.Rotation = 0R
        Me.btnCalcular.Size = New System.Drawing.Size(30, 30)
        Me.btnCalcular.TabIndex = 4668
        Me.btnCalcular.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCalcular.UseVisualStyleBackColor = False
        Me.btnCalcular.Visible = False
        '
        'txtTransCNPJ
        '
        Me.txtTransCNPJ.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTransCNPJ.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransCNPJ.Location = New System.Drawing.Point(383, 138)
        Me.txtTransCNPJ.Margin = New System.Windows.Forms.Padding(6)
        Me.txtTransCNPJ.MaxLength = 32767
        Me.txtTransCNPJ.MultiLineScroll = False
        Me.txtTransCNPJ.Name = "txtTransCNPJ"
        Me.txtTransCNPJ.Password = False
        Me.txtTransCNPJ.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtTransCNPJ.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtTransCNPJ.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtTransCNPJ.ReadOnly2 = False
        Me.txtTransCNPJ.Size = New System.Drawing.Size(140, 24)
        Me.txtTransCNPJ.TabIndex = 4666
        Me.txtTransCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(380, 123)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 15)
        Me.Label25.TabIndex = 4667
        Me.Label25.Text = "CPF / CNPJ"
        '
        'txtTransNome
        '
        Me.txtTransNome.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTransNome.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransNome.Location = New System.Drawing.Point(24, 138)
        Me.txtTransNome.Margin = New System.Windows.Forms.Padding(6)
        Me.txtTransNome.MaxLength = 32767
        Me.txtTransNome.MultiLineScroll = False
        Me.txtTransNome.Name = "txtTransNome"
        Me.txtTransNome.Password = False
        Me.txtTransNome.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtTransNome.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtTransNome.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtTransNome.ReadOnly2 = False
        Me.txtTransNome.Size = New System.Drawing.Size(350, 24)
        Me.txtTransNome.TabIndex = 4664
        Me.txtTransNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(21, 123)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 15)
        Me.Label24.TabIndex = 4665
        Me.Label24.Text = "Transportador"
        '
        'cboFrete
        '
        Me.cboFrete.BackColor = System.Drawing.Color.White
        Me.cboFrete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFrete.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFrete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFrete.FormattingEnabled = True
        Me.cboFrete.Location = New System.Drawing.Point(25, 80)
        Me.cboFrete.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFrete.Name = "cboFrete"
        Me.cboFrete.Size = New System.Drawing.Size(242, 25)
        Me.cboFrete.TabIndex = 4662
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(22, 62)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 15)
        Me.Label17.TabIndex = 4663
        Me.Label17.Text = "Frete por conta"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(19, 17)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label23.Size = New System.Drawing.Size(103, 26)
        Me.Label23.TabIndex = 4661
        Me.Label23.Text = "Transporte"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(281, 62)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 15)
        Me.Label10.TabIndex = 4656
        Me.Label10.Text = "Frete   (R$)"
        '
        'txtFrete
        '
        Me.txtFrete.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFrete.Enabled = False
        Me.txtFrete.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrete.Location = New System.Drawing.Point(284, 80)
        Me.txtFrete.Margin = New System.Windows.Forms.Padding(6)
        Me.txtFrete.MaxLength = 32767
        Me.txtFrete.MultiLineScroll = False
        Me.txtFrete.Name = "txtFrete"
        Me.txtFrete.Password = False
        Me.txtFrete.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtFrete.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtFrete.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtFrete.ReadOnly2 = False
        Me.txtFrete.Size = New System.Drawing.Size(90, 24)
        Me.txtFrete.TabIndex = 4657
        Me.txtFrete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblModoteste)
        Me.Panel2.Controls.Add(Me.btnDesfazer)
        Me.Panel2.Controls.Add(Me.btnImprimir)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.lblEstoque)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 520)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(894, 60)
        Me.Panel2.TabIndex = 4698
        '
        'LblModoteste
        '
        Me.LblModoteste.AutoSize = True
        Me.LblModoteste.BackColor = System.Drawing.Color.Transparent
        Me.LblModoteste.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblModoteste.ForeColor = System.Drawing.Color.Brown
        Me.LblModoteste.Location = New System.Drawing.Point(544, 23)
        Me.LblModoteste.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblModoteste.Name = "LblModoteste"
        Me.LblModoteste.Size = New System.Drawing.Size(75, 15)
        Me.LblModoteste.TabIndex = 4667
        Me.LblModoteste.Text = "Modo TESTE"
        Me.LblModoteste.Visible = False
        '
        'btnDesfazer
        '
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
        Me.btnDesfazer.Location = New System.Drawing.Point(24, 9)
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
        Me.btnDesfazer.TabIndex = 4650
        Me.btnDesfazer.Text = "Limpar"
        Me.btnDesfazer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDesfazer.UseVisualStyleBackColor = False
        '
        'btnImprimir
        '
        Me.btnImprimir.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImprimir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImprimir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImprimir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.ForeColor = System.Drawing.Color.White
        Me.btnImprimir.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImprimir.IconColor = System.Drawing.Color.White
        Me.btnImprimir.IconSize = 24
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.Location = New System.Drawing.Point(390, 9)
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImprimir.PN_BorderRadius = 4
        Me.btnImprimir.PN_BorderSize = 1
        Me.btnImprimir.PN_Checked = False
        Me.btnImprimir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImprimir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImprimir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImprimir.PN_IsCheck = False
        Me.btnImprimir.PN_Style = "Primary"
        Me.btnImprimir.Rotation = 0R
        Me.btnImprimir.Size = New System.Drawing.Size(132, 38)
        Me.btnImprimir.TabIndex = 4651
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(214, 23)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 15)
        Me.Label15.TabIndex = 4666
        Me.Label15.Text = "Baixa estque :"
        '
        'lblEstoque
        '
        Me.lblEstoque.AutoSize = True
        Me.lblEstoque.BackColor = System.Drawing.Color.Transparent
        Me.lblEstoque.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoque.ForeColor = System.Drawing.Color.Green
        Me.lblEstoque.Location = New System.Drawing.Point(297, 23)
        Me.lblEstoque.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEstoque.Name = "lblEstoque"
        Me.lblEstoque.Size = New System.Drawing.Size(29, 15)
        Me.lblEstoque.TabIndex = 4665
        Me.lblEstoque.Text = "SIM"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(507, 37)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 15)
        Me.Label20.TabIndex = 4697
        Me.Label20.Text = "Tipo E/S"
        '
        'pnlGrupoCFOP
        '
        Me.pnlGrupoCFOP.Controls.Add(Me.lblReservaFaturouTudo)
        Me.pnlGrupoCFOP.Controls.Add(Me.lblTipoPreco)
        Me.pnlGrupoCFOP.Controls.Add(Me.Label22)
        Me.pnlGrupoCFOP.Controls.Add(Me.lblOperacao)
        Me.pnlGrupoCFOP.Controls.Add(Me.lblCFOPGrupo)
        Me.pnlGrupoCFOP.Controls.Add(Me.lblTipoNF)
        Me.pnlGrupoCFOP.Location = New System.Drawing.Point(1, 0)
        Me.pnlGrupoCFOP.Name = "pnlGrupoCFOP"
        Me.pnlGrupoCFOP.Size = New System.Drawing.Size(500, 25)
        Me.pnlGrupoCFOP.TabIndex = 4693
        '
        'lblReservaFaturouTudo
        '
        Me.lblReservaFaturouTudo.AutoSize = True
        Me.lblReservaFaturouTudo.BackColor = System.Drawing.Color.Transparent
        Me.lblReservaFaturouTudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReservaFaturouTudo.ForeColor = System.Drawing.Color.DarkGray
        Me.lblReservaFaturouTudo.Location = New System.Drawing.Point(385, 5)
        Me.lblReservaFaturouTudo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblReservaFaturouTudo.Name = "lblReservaFaturouTudo"
        Me.lblReservaFaturouTudo.Size = New System.Drawing.Size(128, 15)
        Me.lblReservaFaturouTudo.TabIndex = 4700
        Me.lblReservaFaturouTudo.Text = "lblReservaFaturouTudo"
        Me.lblReservaFaturouTudo.Visible = False
        '
        'lblTipoPreco
        '
        Me.lblTipoPreco.AutoSize = True
        Me.lblTipoPreco.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoPreco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPreco.ForeColor = System.Drawing.Color.DarkGray
        Me.lblTipoPreco.Location = New System.Drawing.Point(227, 5)
        Me.lblTipoPreco.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTipoPreco.Name = "lblTipoPreco"
        Me.lblTipoPreco.Size = New System.Drawing.Size(73, 15)
        Me.lblTipoPreco.TabIndex = 4699
        Me.lblTipoPreco.Text = "lblTipoPreco"
        Me.lblTipoPreco.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(21, 37)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 15)
        Me.Label22.TabIndex = 4698
        Me.Label22.Text = "Operação"
        '
        'lblOperacao
        '
        Me.lblOperacao.AutoSize = True
        Me.lblOperacao.BackColor = System.Drawing.Color.Transparent
        Me.lblOperacao.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblOperacao.Location = New System.Drawing.Point(26, 49)
        Me.lblOperacao.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblOperacao.Name = "lblOperacao"
        Me.lblOperacao.Size = New System.Drawing.Size(219, 30)
        Me.lblOperacao.TabIndex = 4693
        Me.lblOperacao.Text = "Venda de mercadorias"
        '
        'lblCFOPGrupo
        '
        Me.lblCFOPGrupo.AutoSize = True
        Me.lblCFOPGrupo.BackColor = System.Drawing.Color.Transparent
        Me.lblCFOPGrupo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCFOPGrupo.ForeColor = System.Drawing.Color.DimGray
        Me.lblCFOPGrupo.Location = New System.Drawing.Point(2, 6)
        Me.lblCFOPGrupo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCFOPGrupo.Name = "lblCFOPGrupo"
        Me.lblCFOPGrupo.Size = New System.Drawing.Size(22, 15)
        Me.lblCFOPGrupo.TabIndex = 4692
        Me.lblCFOPGrupo.Text = "---"
        Me.lblCFOPGrupo.Visible = False
        '
        'lblTipoNF
        '
        Me.lblTipoNF.AutoSize = True
        Me.lblTipoNF.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoNF.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoNF.ForeColor = System.Drawing.Color.DarkGray
        Me.lblTipoNF.Location = New System.Drawing.Point(319, 6)
        Me.lblTipoNF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTipoNF.Name = "lblTipoNF"
        Me.lblTipoNF.Size = New System.Drawing.Size(58, 15)
        Me.lblTipoNF.TabIndex = 4690
        Me.lblTipoNF.Text = "lblTipoNF"
        Me.lblTipoNF.Visible = False
        '
        'lblTipoES
        '
        Me.lblTipoES.AutoSize = True
        Me.lblTipoES.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoES.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoES.ForeColor = System.Drawing.Color.Green
        Me.lblTipoES.Location = New System.Drawing.Point(515, 56)
        Me.lblTipoES.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTipoES.Name = "lblTipoES"
        Me.lblTipoES.Size = New System.Drawing.Size(40, 17)
        Me.lblTipoES.TabIndex = 4691
        Me.lblTipoES.Text = "Saída"
        '
        'btnFindOpF
        '
        Me.btnFindOpF.BackColor = System.Drawing.Color.Transparent
        Me.btnFindOpF.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindOpF.FlatAppearance.BorderSize = 0
        Me.btnFindOpF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindOpF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindOpF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindOpF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindOpF.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindOpF.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindOpF.IconChar = FontAwesome.Sharp.IconChar.MagnifyingGlass
        Me.btnFindOpF.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindOpF.IconSize = 24
        Me.btnFindOpF.Location = New System.Drawing.Point(405, 50)
        Me.btnFindOpF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindOpF.Name = "btnFindOpF"
        Me.btnFindOpF.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindOpF.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindOpF.PN_BorderRadius = 0
        Me.btnFindOpF.PN_BorderSize = 0
        Me.btnFindOpF.PN_Checked = False
        Me.btnFindOpF.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindOpF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindOpF.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindOpF.PN_IsCheck = False
        Me.btnFindOpF.PN_Style = Nothing
        Me.btnFindOpF.Rotation = 0R
        Me.btnFindOpF.Size = New System.Drawing.Size(30, 30)
        Me.btnFindOpF.TabIndex = 332
        Me.btnFindOpF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindOpF.UseVisualStyleBackColor = False
        '
        'lblTipoOp
        '
        Me.lblTipoOp.AutoSize = True
        Me.lblTipoOp.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoOp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoOp.ForeColor = System.Drawing.Color.DarkGray
        Me.lblTipoOp.Location = New System.Drawing.Point(826, 9)
        Me.lblTipoOp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTipoOp.Name = "lblTipoOp"
        Me.lblTipoOp.Size = New System.Drawing.Size(59, 15)
        Me.lblTipoOp.TabIndex = 4696
        Me.lblTipoOp.Text = "lblTipoOp"
        Me.lblTipoOp.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(758, 98)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 15)
        Me.Label4.TabIndex = 4645
        Me.Label4.Text = "Hora Saída"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(428, 40)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 15)
        Me.Label19.TabIndex = 4695
        Me.Label19.Text = "CFOP (*)"
        Me.Label19.Visible = False
        '
        'cboHora
        '
        Me.cboHora.BackColor = System.Drawing.Color.White
        Me.cboHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHora.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboHora.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHora.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboHora.FormattingEnabled = True
        Me.cboHora.Location = New System.Drawing.Point(761, 116)
        Me.cboHora.Margin = New System.Windows.Forms.Padding(2)
        Me.cboHora.Name = "cboHora"
        Me.cboHora.Size = New System.Drawing.Size(104, 25)
        Me.cboHora.TabIndex = 4644
        '
        'PN_Text1
        '
        Me.PN_Text1.BackColor = System.Drawing.Color.Gainsboro
        Me.PN_Text1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_Text1.Location = New System.Drawing.Point(431, 56)
        Me.PN_Text1.Margin = New System.Windows.Forms.Padding(6)
        Me.PN_Text1.MaxLength = 32767
        Me.PN_Text1.MultiLineScroll = False
        Me.PN_Text1.Name = "PN_Text1"
        Me.PN_Text1.Password = False
        Me.PN_Text1.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.PN_Text1.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.PN_Text1.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.PN_Text1.ReadOnly2 = False
        Me.PN_Text1.Size = New System.Drawing.Size(53, 24)
        Me.PN_Text1.TabIndex = 4694
        Me.PN_Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PN_Text1.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(758, 37)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 15)
        Me.Label21.TabIndex = 4643
        Me.Label21.Text = "Data Saída"
        '
        'txtOperacao
        '
        Me.txtOperacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOperacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOperacao.Location = New System.Drawing.Point(79, 56)
        Me.txtOperacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtOperacao.MaxLength = 32767
        Me.txtOperacao.MultiLineScroll = False
        Me.txtOperacao.Name = "txtOperacao"
        Me.txtOperacao.Password = False
        Me.txtOperacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtOperacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtOperacao.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtOperacao.ReadOnly2 = False
        Me.txtOperacao.Size = New System.Drawing.Size(325, 24)
        Me.txtOperacao.TabIndex = 4692
        Me.txtOperacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'dtDataSaida
        '
        Me.dtDataSaida.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataSaida.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataSaida.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDataSaida.Location = New System.Drawing.Point(761, 55)
        Me.dtDataSaida.Name = "dtDataSaida"
        Me.dtDataSaida.Size = New System.Drawing.Size(104, 27)
        Me.dtDataSaida.TabIndex = 4642
        Me.dtDataSaida.Tag = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(244, 97)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 15)
        Me.Label13.TabIndex = 4635
        Me.Label13.Text = "Destinatário"
        '
        'lblIdOp
        '
        Me.lblIdOp.AutoSize = True
        Me.lblIdOp.BackColor = System.Drawing.Color.Transparent
        Me.lblIdOp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdOp.ForeColor = System.Drawing.Color.DarkGray
        Me.lblIdOp.Location = New System.Drawing.Point(700, 9)
        Me.lblIdOp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIdOp.Name = "lblIdOp"
        Me.lblIdOp.Size = New System.Drawing.Size(46, 15)
        Me.lblIdOp.TabIndex = 4663
        Me.lblIdOp.Text = "lblIdOp"
        Me.lblIdOp.Visible = False
        '
        'cboTipoPagamento
        '
        Me.cboTipoPagamento.BackColor = System.Drawing.Color.White
        Me.cboTipoPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoPagamento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboTipoPagamento.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoPagamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipoPagamento.FormattingEnabled = True
        Me.cboTipoPagamento.Location = New System.Drawing.Point(601, 54)
        Me.cboTipoPagamento.Margin = New System.Windows.Forms.Padding(2)
        Me.cboTipoPagamento.Name = "cboTipoPagamento"
        Me.cboTipoPagamento.Size = New System.Drawing.Size(135, 25)
        Me.cboTipoPagamento.TabIndex = 4658
        '
        'lblOpOrig
        '
        Me.lblOpOrig.AutoSize = True
        Me.lblOpOrig.BackColor = System.Drawing.Color.Transparent
        Me.lblOpOrig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpOrig.ForeColor = System.Drawing.Color.DarkGray
        Me.lblOpOrig.Location = New System.Drawing.Point(760, 9)
        Me.lblOpOrig.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblOpOrig.Name = "lblOpOrig"
        Me.lblOpOrig.Size = New System.Drawing.Size(59, 15)
        Me.lblOpOrig.TabIndex = 4688
        Me.lblOpOrig.Text = "lblOpOrig"
        Me.lblOpOrig.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(22, 97)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 4629
        Me.Label2.Text = "Código"
        '
        'txtOpFiscal
        '
        Me.txtOpFiscal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOpFiscal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpFiscal.Location = New System.Drawing.Point(25, 56)
        Me.txtOpFiscal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtOpFiscal.MaxLength = 32767
        Me.txtOpFiscal.MultiLineScroll = False
        Me.txtOpFiscal.Name = "txtOpFiscal"
        Me.txtOpFiscal.Password = False
        Me.txtOpFiscal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtOpFiscal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtOpFiscal.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtOpFiscal.ReadOnly2 = False
        Me.txtOpFiscal.Size = New System.Drawing.Size(50, 24)
        Me.txtOpFiscal.TabIndex = 329
        Me.txtOpFiscal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(598, 36)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 15)
        Me.Label11.TabIndex = 4659
        Me.Label11.Text = "Tipo pagamento"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(25, 114)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCodigoCliente.ReadOnly2 = False
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 4628
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(22, 38)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 15)
        Me.Label12.TabIndex = 330
        Me.Label12.Text = "Operação Fiscal"
        '
        'txtCPF
        '
        Me.txtCPF.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Location = New System.Drawing.Point(97, 114)
        Me.txtCPF.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPF.MaxLength = 32767
        Me.txtCPF.MultiLineScroll = False
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Password = False
        Me.txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPF.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCPF.ReadOnly2 = False
        Me.txtCPF.Size = New System.Drawing.Size(140, 24)
        Me.txtCPF.TabIndex = 4633
        Me.txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(94, 97)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 4634
        Me.Label3.Text = "CPF / CNPJ"
        '
        'btnAddCliente
        '
        Me.btnAddCliente.BackColor = System.Drawing.Color.Transparent
        Me.btnAddCliente.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnAddCliente.FlatAppearance.BorderSize = 0
        Me.btnAddCliente.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAddCliente.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAddCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddCliente.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAddCliente.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCliente.ForeColor = System.Drawing.SystemColors.Control
        Me.btnAddCliente.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnAddCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAddCliente.IconSize = 24
        Me.btnAddCliente.Location = New System.Drawing.Point(592, 107)
        Me.btnAddCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAddCliente.Name = "btnAddCliente"
        Me.btnAddCliente.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnAddCliente.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAddCliente.PN_BorderRadius = 0
        Me.btnAddCliente.PN_BorderSize = 0
        Me.btnAddCliente.PN_Checked = False
        Me.btnAddCliente.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAddCliente.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAddCliente.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnAddCliente.PN_IsCheck = False
        Me.btnAddCliente.PN_Style = Nothing
        Me.btnAddCliente.Rotation = 0R
        Me.btnAddCliente.Size = New System.Drawing.Size(30, 30)
        Me.btnAddCliente.TabIndex = 4631
        Me.btnAddCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddCliente.UseVisualStyleBackColor = False
        Me.btnAddCliente.Visible = False
        '
        'btnFindCliente
        '
        Me.btnFindCliente.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCliente.FlatAppearance.BorderSize = 0
        Me.btnFindCliente.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCliente.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCliente.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCliente.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCliente.IconChar = FontAwesome.Sharp.IconChar.MagnifyingGlass
        Me.btnFindCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindCliente.IconSize = 24
        Me.btnFindCliente.Location = New System.Drawing.Point(562, 107)
        Me.btnFindCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCliente.Name = "btnFindCliente"
        Me.btnFindCliente.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCliente.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCliente.PN_BorderRadius = 0
        Me.btnFindCliente.PN_BorderSize = 0
        Me.btnFindCliente.PN_Checked = False
        Me.btnFindCliente.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCliente.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCliente.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCliente.PN_IsCheck = False
        Me.btnFindCliente.PN_Style = Nothing
        Me.btnFindCliente.Rotation = 0R
        Me.btnFindCliente.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCliente.TabIndex = 4630
        Me.btnFindCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCliente.UseVisualStyleBackColor = False
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Black
        Me.lblCliente.Location = New System.Drawing.Point(246, 114)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(313, 24)
        Me.lblCliente.TabIndex = 4632
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAConsEmissoes)
        Me.pnlMenuL.Controls.Add(Me.btnAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnARodape)
        Me.pnlMenuL.Controls.Add(Me.btnAFaturas)
        Me.pnlMenuL.Controls.Add(Me.btnATransporte)
        Me.pnlMenuL.Controls.Add(Me.btnACadastro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Controls.Add(Me.Panel1)
        Me.pnlMenuL.Controls.Add(Me.IconButton1)
        Me.pnlMenuL.Controls.Add(Me.lblSerie)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 582)
        Me.pnlMenuL.TabIndex = 10
        '
        'btnAConsEmissoes
        '
        Me.btnAConsEmissoes.BackColor = System.Drawing.Color.Transparent
        Me.btnAConsEmissoes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAConsEmissoes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAConsEmissoes.FlatAppearance.BorderSize = 0
        Me.btnAConsEmissoes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAConsEmissoes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAConsEmissoes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAConsEmissoes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAConsEmissoes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAConsEmissoes.ForeColor = System.Drawing.Color.White
        Me.btnAConsEmissoes.IconChar = FontAwesome.Sharp.IconChar.MagnifyingGlass
        Me.btnAConsEmissoes.IconColor = System.Drawing.Color.White
        Me.btnAConsEmissoes.IconSize = 24
        Me.btnAConsEmissoes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsEmissoes.Location = New System.Drawing.Point(0, 459)
        Me.btnAConsEmissoes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAConsEmissoes.Name = "btnAConsEmissoes"
        Me.btnAConsEmissoes.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAConsEmissoes.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAConsEmissoes.PN_BorderRadius = 0
        Me.btnAConsEmissoes.PN_BorderSize = 0
        Me.btnAConsEmissoes.PN_Checked = False
        Me.btnAConsEmissoes.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAConsEmissoes.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnAConsEmissoes.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAConsEmissoes.PN_IsCheck = False
        Me.btnAConsEmissoes.PN_Style = Nothing
        Me.btnAConsEmissoes.Rotation = 0R
        Me.btnAConsEmissoes.Size = New System.Drawing.Size(188, 34)
        Me.btnAConsEmissoes.TabIndex = 202
        Me.btnAConsEmissoes.Text = "DF-e's"
        Me.btnAConsEmissoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsEmissoes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAConsEmissoes.UseVisualStyleBackColor = False
        '
        'btnAVendas
        '
        Me.btnAVendas.BackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAVendas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnAVendas.FlatAppearance.BorderSize = 0
        Me.btnAVendas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnAVendas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnAVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAVendas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAVendas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVendas.ForeColor = System.Drawing.Color.White
        Me.btnAVendas.IconChar = FontAwesome.Sharp.IconChar.CartShopping
        Me.btnAVendas.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAVendas.IconSize = 22
        Me.btnAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.Location = New System.Drawing.Point(0, 429)
        Me.btnAVendas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVendas.Name = "btnAVendas"
        Me.btnAVendas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVendas.Rotation = 0R
        Me.btnAVendas.Size = New System.Drawing.Size(188, 30)
        Me.btnAVendas.TabIndex = 40
        Me.btnAVendas.Text = "Vendas"
        Me.btnAVendas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAVendas.UseVisualStyleBackColor = False
        Me.btnAVendas.Visible = False
        '
        'btnAReceber
        '
        Me.btnAReceber.BackColor = System.Drawing.Color.Transparent
        Me.btnAReceber.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAReceber.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnAReceber.FlatAppearance.BorderSize = 0
        Me.btnAReceber.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnAReceber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnAReceber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAReceber.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAReceber.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAReceber.ForeColor = System.Drawing.Color.White
        Me.btnAReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckDollar
        Me.btnAReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAReceber.IconSize = 22
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 399)
        Me.btnAReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAReceber.Name = "btnAReceber"
        Me.btnAReceber.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAReceber.Rotation = 0R
        Me.btnAReceber.Size = New System.Drawing.Size(188, 30)
        Me.btnAReceber.TabIndex = 39
        Me.btnAReceber.Text = "Receber"
        Me.btnAReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAReceber.UseVisualStyleBackColor = False
        Me.btnAReceber.Visible = False
        '
        'btnTitMenuH
        '
        Me.btnTitMenuH.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnTitMenuH.FlatAppearance.BorderSize = 0
        Me.btnTitMenuH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTitMenuH.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.WindowRestore
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 357)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnARodape
        '
        Me.btnARodape.BackColor = System.Drawing.Color.Transparent
        Me.btnARodape.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnARodape.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnARodape.FlatAppearance.BorderSize = 0
        Me.btnARodape.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnARodape.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnARodape.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnARodape.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnARodape.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnARodape.ForeColor = System.Drawing.Color.White
        Me.btnARodape.IconChar = FontAwesome.Sharp.IconChar.PenToSquare
        Me.btnARodape.IconColor = System.Drawing.Color.White
        Me.btnARodape.IconSize = 24
        Me.btnARodape.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnARodape.Location = New System.Drawing.Point(0, 323)
        Me.btnARodape.Margin = New System.Windows.Forms.Padding(0)
        Me.btnARodape.Name = "btnARodape"
        Me.btnARodape.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnARodape.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnARodape.PN_BorderRadius = 0
        Me.btnARodape.PN_BorderSize = 0
        Me.btnARodape.PN_Checked = False
        Me.btnARodape.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnARodape.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnARodape.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnARodape.PN_IsCheck = True
        Me.btnARodape.PN_Style = Nothing
        Me.btnARodape.Rotation = 0R
        Me.btnARodape.Size = New System.Drawing.Size(188, 34)
        Me.btnARodape.TabIndex = 4700
        Me.btnARodape.Text = "Complementos"
        Me.btnARodape.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnARodape.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnARodape.UseVisualStyleBackColor = False
        '
        'btnAFaturas
        '
        Me.btnAFaturas.BackColor = System.Drawing.Color.Transparent
        Me.btnAFaturas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAFaturas.Enabled = False
        Me.btnAFaturas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAFaturas.FlatAppearance.BorderSize = 0
        Me.btnAFaturas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAFaturas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAFaturas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAFaturas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAFaturas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAFaturas.ForeColor = System.Drawing.Color.White
        Me.btnAFaturas.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckDollar
        Me.btnAFaturas.IconColor = System.Drawing.Color.White
        Me.btnAFaturas.IconSize = 24
        Me.btnAFaturas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAFaturas.Location = New System.Drawing.Point(0, 289)
        Me.btnAFaturas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAFaturas.Name = "btnAFaturas"
        Me.btnAFaturas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAFaturas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAFaturas.PN_BorderRadius = 0
        Me.btnAFaturas.PN_BorderSize = 0
        Me.btnAFaturas.PN_Checked = False
        Me.btnAFaturas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAFaturas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAFaturas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAFaturas.PN_IsCheck = True
        Me.btnAFaturas.PN_Style = Nothing
        Me.btnAFaturas.Rotation = 0R
        Me.btnAFaturas.Size = New System.Drawing.Size(188, 34)
        Me.btnAFaturas.TabIndex = 41
        Me.btnAFaturas.Text = "Faturas"
        Me.btnAFaturas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAFaturas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAFaturas.UseVisualStyleBackColor = False
        Me.btnAFaturas.Visible = False
        '
        'btnATransporte
        '
        Me.btnATransporte.BackColor = System.Drawing.Color.Transparent
        Me.btnATransporte.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnATransporte.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnATransporte.FlatAppearance.BorderSize = 0
        Me.btnATransporte.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnATransporte.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnATransporte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnATransporte.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnATransporte.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnATransporte.ForeColor = System.Drawing.Color.White
        Me.btnATransporte.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnATransporte.IconColor = System.Drawing.Color.White
        Me.btnATransporte.IconSize = 24
        Me.btnATransporte.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnATransporte.Location = New System.Drawing.Point(0, 255)
        Me.btnATransporte.Margin = New System.Windows.Forms.Padding(0)
        Me.btnATransporte.Name = "btnATransporte"
        Me.btnATransporte.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnATransporte.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnATransporte.PN_BorderRadius = 0
        Me.btnATransporte.PN_BorderSize = 0
        Me.btnATransporte.PN_Checked = False
        Me.btnATransporte.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnATransporte.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnATransporte.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnATransporte.PN_IsCheck = True
        Me.btnATransporte.PN_Style = Nothing
        Me.btnATransporte.Rotation = 0R
        Me.btnATransporte.Size = New System.Drawing.Size(188, 34)
        Me.btnATransporte.TabIndex = 10
        Me.btnATransporte.Text = "Transporte"
        Me.btnATransporte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnATransporte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnATransporte.UseVisualStyleBackColor = False
        '
        'btnACadastro
        '
        Me.btnACadastro.BackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACadastro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACadastro.FlatAppearance.BorderSize = 0
        Me.btnACadastro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnACadastro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACadastro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACadastro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACadastro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACadastro.ForeColor = System.Drawing.Color.White
        Me.btnACadastro.IconChar = FontAwesome.Sharp.IconChar.PenToSquare
        Me.btnACadastro.IconColor = System.Drawing.Color.White
        Me.btnACadastro.IconSize = 24
        Me.btnACadastro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.Location = New System.Drawing.Point(0, 221)
        Me.btnACadastro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACadastro.Name = "btnACadastro"
        Me.btnACadastro.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACadastro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.PN_BorderRadius = 0
        Me.btnACadastro.PN_BorderSize = 0
        Me.btnACadastro.PN_Checked = False
        Me.btnACadastro.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACadastro.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACadastro.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACadastro.PN_IsCheck = True
        Me.btnACadastro.PN_Style = Nothing
        Me.btnACadastro.Rotation = 0R
        Me.btnACadastro.Size = New System.Drawing.Size(188, 34)
        Me.btnACadastro.TabIndex = 9
        Me.btnACadastro.Text = "Produtos"
        Me.btnACadastro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACadastro.UseVisualStyleBackColor = False
        '
        'btnTitMenuL
        '
        Me.btnTitMenuL.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnTitMenuL.FlatAppearance.BorderSize = 0
        Me.btnTitMenuL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuL.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTitMenuL.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTitMenuL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisVertical
        Me.btnTitMenuL.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuL.IconSize = 28
        Me.btnTitMenuL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuL.Location = New System.Drawing.Point(0, 179)
        Me.btnTitMenuL.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuL.Name = "btnTitMenuL"
        Me.btnTitMenuL.Rotation = 0R
        Me.btnTitMenuL.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuL.TabIndex = 20
        Me.btnTitMenuL.Text = "Abas"
        Me.btnTitMenuL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuL.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnOpOutros)
        Me.Panel1.Controls.Add(Me.btnOpFornecedor)
        Me.Panel1.Controls.Add(Me.btnOpEstorno)
        Me.Panel1.Controls.Add(Me.btnOpVenda)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(188, 137)
        Me.Panel1.TabIndex = 4699
        '
        'btnOpOutros
        '
        Me.btnOpOutros.BackColor = System.Drawing.Color.Transparent
        Me.btnOpOutros.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOpOutros.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpOutros.FlatAppearance.BorderSize = 0
        Me.btnOpOutros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnOpOutros.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpOutros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpOutros.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnOpOutros.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpOutros.ForeColor = System.Drawing.Color.White
        Me.btnOpOutros.IconChar = FontAwesome.Sharp.IconChar.PenToSquare
        Me.btnOpOutros.IconColor = System.Drawing.Color.White
        Me.btnOpOutros.IconSize = 24
        Me.btnOpOutros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpOutros.Location = New System.Drawing.Point(0, 102)
        Me.btnOpOutros.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpOutros.Name = "btnOpOutros"
        Me.btnOpOutros.Padding = New System.Windows.Forms.Padding(12, 0, 0, 0)
        Me.btnOpOutros.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnOpOutros.PN_BorderRadius = 0
        Me.btnOpOutros.PN_BorderSize = 0
        Me.btnOpOutros.PN_Checked = False
        Me.btnOpOutros.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpOutros.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpOutros.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnOpOutros.PN_IsCheck = True
        Me.btnOpOutros.PN_Style = Nothing
        Me.btnOpOutros.Rotation = 0R
        Me.btnOpOutros.Size = New System.Drawing.Size(188, 34)
        Me.btnOpOutros.TabIndex = 4702
        Me.btnOpOutros.Text = "Outras Operações"
        Me.btnOpOutros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpOutros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpOutros.UseVisualStyleBackColor = False
        '
        'btnOpFornecedor
        '
        Me.btnOpFornecedor.BackColor = System.Drawing.Color.Transparent
        Me.btnOpFornecedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOpFornecedor.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpFornecedor.FlatAppearance.BorderSize = 0
        Me.btnOpFornecedor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnOpFornecedor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpFornecedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpFornecedor.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnOpFornecedor.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpFornecedor.ForeColor = System.Drawing.Color.White
        Me.btnOpFornecedor.IconChar = FontAwesome.Sharp.IconChar.PenToSquare
        Me.btnOpFornecedor.IconColor = System.Drawing.Color.White
        Me.btnOpFornecedor.IconSize = 24
        Me.btnOpFornecedor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpFornecedor.Location = New System.Drawing.Point(0, 68)
        Me.btnOpFornecedor.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpFornecedor.Name = "btnOpFornecedor"
        Me.btnOpFornecedor.Padding = New System.Windows.Forms.Padding(12, 0, 0, 0)
        Me.btnOpFornecedor.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnOpFornecedor.PN_BorderRadius = 0
        Me.btnOpFornecedor.PN_BorderSize = 0
        Me.btnOpFornecedor.PN_Checked = False
        Me.btnOpFornecedor.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpFornecedor.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpFornecedor.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnOpFornecedor.PN_IsCheck = True
        Me.btnOpFornecedor.PN_Style = Nothing
        Me.btnOpFornecedor.Rotation = 0R
        Me.btnOpFornecedor.Size = New System.Drawing.Size(188, 34)
        Me.btnOpFornecedor.TabIndex = 4701
        Me.btnOpFornecedor.Text = "Devolução Fornecedor"
        Me.btnOpFornecedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpFornecedor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpFornecedor.UseVisualStyleBackColor = False
        '
        'btnOpEstorno
        '
        Me.btnOpEstorno.BackColor = System.Drawing.Color.Transparent
        Me.btnOpEstorno.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOpEstorno.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpEstorno.FlatAppearance.BorderSize = 0
        Me.btnOpEstorno.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnOpEstorno.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpEstorno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpEstorno.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnOpEstorno.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpEstorno.ForeColor = System.Drawing.Color.White
        Me.btnOpEstorno.IconChar = FontAwesome.Sharp.IconChar.PenToSquare
        Me.btnOpEstorno.IconColor = System.Drawing.Color.White
        Me.btnOpEstorno.IconSize = 24
        Me.btnOpEstorno.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpEstorno.Location = New System.Drawing.Point(0, 34)
        Me.btnOpEstorno.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpEstorno.Name = "btnOpEstorno"
        Me.btnOpEstorno.Padding = New System.Windows.Forms.Padding(12, 0, 0, 0)
        Me.btnOpEstorno.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnOpEstorno.PN_BorderRadius = 0
        Me.btnOpEstorno.PN_BorderSize = 0
        Me.btnOpEstorno.PN_Checked = False
        Me.btnOpEstorno.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpEstorno.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpEstorno.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnOpEstorno.PN_IsCheck = True
        Me.btnOpEstorno.PN_Style = Nothing
        Me.btnOpEstorno.Rotation = 0R
        Me.btnOpEstorno.Size = New System.Drawing.Size(188, 34)
        Me.btnOpEstorno.TabIndex = 4700
        Me.btnOpEstorno.Text = "Estorno de Venda"
        Me.btnOpEstorno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpEstorno.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpEstorno.UseVisualStyleBackColor = False
        '
        'btnOpVenda
        '
        Me.btnOpVenda.BackColor = System.Drawing.Color.Transparent
        Me.btnOpVenda.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOpVenda.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpVenda.FlatAppearance.BorderSize = 0
        Me.btnOpVenda.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnOpVenda.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpVenda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpVenda.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnOpVenda.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpVenda.ForeColor = System.Drawing.Color.White
        Me.btnOpVenda.IconChar = FontAwesome.Sharp.IconChar.PenToSquare
        Me.btnOpVenda.IconColor = System.Drawing.Color.White
        Me.btnOpVenda.IconSize = 24
        Me.btnOpVenda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpVenda.Location = New System.Drawing.Point(0, 0)
        Me.btnOpVenda.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpVenda.Name = "btnOpVenda"
        Me.btnOpVenda.Padding = New System.Windows.Forms.Padding(12, 0, 0, 0)
        Me.btnOpVenda.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnOpVenda.PN_BorderRadius = 0
        Me.btnOpVenda.PN_BorderSize = 0
        Me.btnOpVenda.PN_Checked = False
        Me.btnOpVenda.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpVenda.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnOpVenda.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnOpVenda.PN_IsCheck = True
        Me.btnOpVenda.PN_Style = Nothing
        Me.btnOpVenda.Rotation = 0R
        Me.btnOpVenda.Size = New System.Drawing.Size(188, 34)
        Me.btnOpVenda.TabIndex = 4699
        Me.btnOpVenda.Text = "Venda"
        Me.btnOpVenda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpVenda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpVenda.UseVisualStyleBackColor = False
        '
        'IconButton1
        '
        Me.IconButton1.BackColor = System.Drawing.Color.Transparent
        Me.IconButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.IconButton1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.IconButton1.FlatAppearance.BorderSize = 0
        Me.IconButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.IconButton1.IconChar = FontAwesome.Sharp.IconChar.EllipsisVertical
        Me.IconButton1.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.IconButton1.IconSize = 28
        Me.IconButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconButton1.Location = New System.Drawing.Point(0, 0)
        Me.IconButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.IconButton1.Name = "IconButton1"
        Me.IconButton1.Rotation = 0R
        Me.IconButton1.Size = New System.Drawing.Size(188, 42)
        Me.IconButton1.TabIndex = 4695
        Me.IconButton1.Text = "Operações"
        Me.IconButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton1.UseVisualStyleBackColor = False
        '
        'lblSerie
        '
        Me.lblSerie.AutoSize = True
        Me.lblSerie.BackColor = System.Drawing.Color.Transparent
        Me.lblSerie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblSerie.Location = New System.Drawing.Point(11, 561)
        Me.lblSerie.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(22, 15)
        Me.lblSerie.TabIndex = 4693
        Me.lblSerie.Text = "---"
        '
        'btnMFechar
        '
        Me.btnMFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatAppearance.BorderSize = 0
        Me.btnMFechar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.btnMFechar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.btnMFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMFechar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMFechar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMFechar.IconChar = FontAwesome.Sharp.IconChar.Xmark
        Me.btnMFechar.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnMFechar.IconSize = 24
        Me.btnMFechar.Location = New System.Drawing.Point(148, 6)
        Me.btnMFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMFechar.Name = "btnMFechar"
        Me.btnMFechar.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMFechar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.PN_BorderRadius = 0
        Me.btnMFechar.PN_BorderSize = 0
        Me.btnMFechar.PN_Checked = False
        Me.btnMFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMFechar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMFechar.PN_IsCheck = False
        Me.btnMFechar.PN_Style = Nothing
        Me.btnMFechar.Rotation = 0R
        Me.btnMFechar.Size = New System.Drawing.Size(30, 30)
        Me.btnMFechar.TabIndex = 28
        Me.btnMFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMFechar.UseVisualStyleBackColor = False
        Me.btnMFechar.Visible = False
        '
        'pnlBorda
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Location = New System.Drawing.Point(188, 58)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(896, 582)
        Me.pnlBorda.TabIndex = 11
        '
        'fEmissaoNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 640)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fEmissaoNFe"
        Me.Text = "Emissão de NF-e"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.pnlReferenciamento.ResumeLayout(False)
        Me.pnlReferenciamento.PerformLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdContasInc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.grdVolumes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlGrupoCFOP.ResumeLayout(False)
        Me.pnlGrupoCFOP.PerformLayout()
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlMenuL.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
