Partial Class fDemonstrativoCaixa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fDemonstrativoCaixa))
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnACentroCusto = New FontAwesome.Sharp.IconButton()
        Me.btnAPlanoContas = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnAbaPC = New SolviVo.PN_BtnFA()
        Me.btnIncluir = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAOutros = New SolviVo.PN_BtnFA()
        Me.btnADemonstrativo = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabDem = New SolviVo.PN_Tab()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.grdCaixa = New System.Windows.Forms.DataGridView()
        Me.colIdEd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colParticipanteId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colParticipante = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSaldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdPlanoContas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdCentroCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIdReferencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnExcluir = New SolviVo.PN_BtnFA()
        Me.btnRecalcular = New SolviVo.PN_BtnFA()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblTotEntradas = New System.Windows.Forms.Label()
        Me.lblTotSaidas = New System.Windows.Forms.Label()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.chkExclusoes = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDocumento = New SolviVo.PN_Text()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtParticipante = New SolviVo.PN_Text()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtComplemento = New SolviVo.PN_Text()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtValorFim = New SolviVo.PN_Text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtValorIni = New SolviVo.PN_Text()
        Me.btnFindCC = New SolviVo.PN_BtnFA()
        Me.lblCentroCusto = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCodCC = New SolviVo.PN_Text()
        Me.btnFindPC = New SolviVo.PN_BtnFA()
        Me.lblPlanoContas = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCodigoPC = New SolviVo.PN_Text()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.btnDetalhar = New SolviVo.PN_BtnFA()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboNivel = New System.Windows.Forms.ComboBox()
        Me.chkOcultaSemValor = New System.Windows.Forms.CheckBox()
        Me.grdPC = New System.Windows.Forms.DataGridView()
        Me.colPCCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPCDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPCQtd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPCValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dtIDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LblSaldoCx = New System.Windows.Forms.Label()
        Me.btnFindCaixa = New SolviVo.PN_BtnFA()
        Me.btnFiltro = New SolviVo.PN_BtnFA()
        Me.lblCaixa = New System.Windows.Forms.Label()
        Me.txtCaixa = New SolviVo.PN_Text()
        Me.dtIDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblLojaDestino = New System.Windows.Forms.Label()
        Me.lblLojaOrigem = New System.Windows.Forms.Label()
        Me.btnSeta = New SolviVo.PN_BtnFA()
        Me.btnTransferir = New SolviVo.PN_BtnFA()
        Me.dtpTransferencia = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtTransfComp = New SolviVo.PN_Text()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTransfValor = New SolviVo.PN_Text()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblSaldoCaixDest = New System.Windows.Forms.Label()
        Me.btnFindCaixaD = New SolviVo.PN_BtnFA()
        Me.lblCaixaDest = New System.Windows.Forms.Label()
        Me.txtCaixaDest = New SolviVo.PN_Text()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblSaldoCaixOrig = New System.Windows.Forms.Label()
        Me.btnFindCaixaO = New SolviVo.PN_BtnFA()
        Me.lblCaixaOrig = New System.Windows.Forms.Label()
        Me.txtCaixaOrig = New SolviVo.PN_Text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.lblTipoES = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboTipoES = New System.Windows.Forms.ComboBox()
        Me.btnGravar = New SolviVo.PN_BtnFA()
        Me.btnDesfazer = New SolviVo.PN_BtnFA()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtDocumentoAdd = New SolviVo.PN_Text()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.txtCPF = New SolviVo.PN_Text()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.btnFindCCAdd = New SolviVo.PN_BtnFA()
        Me.lblCentroCustoAdd = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtCentroCusto = New SolviVo.PN_Text()
        Me.btnFindPCAdd = New SolviVo.PN_BtnFA()
        Me.lblPlanoContasAdd = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtPlanoContas = New SolviVo.PN_Text()
        Me.dtpDataMov = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtComplementoAdd = New SolviVo.PN_Text()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtValorAdd = New SolviVo.PN_Text()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnFindCxAdd = New SolviVo.PN_BtnFA()
        Me.lblCaixaAdd = New System.Windows.Forms.Label()
        Me.txtCaixaAdd = New SolviVo.PN_Text()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.btnImprimirPC = New SolviVo.PN_BtnFA()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabDem.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.grdPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnACentroCusto)
        Me.pnlMenuL.Controls.Add(Me.btnAPlanoContas)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAbaPC)
        Me.pnlMenuL.Controls.Add(Me.btnIncluir)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAOutros)
        Me.pnlMenuL.Controls.Add(Me.btnADemonstrativo)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 567)
        Me.pnlMenuL.TabIndex = 13
        '
        'btnACentroCusto
        '
        Me.btnACentroCusto.BackColor = System.Drawing.Color.Transparent
        Me.btnACentroCusto.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACentroCusto.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnACentroCusto.FlatAppearance.BorderSize = 0
        Me.btnACentroCusto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnACentroCusto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnACentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACentroCusto.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACentroCusto.ForeColor = System.Drawing.Color.White
        Me.btnACentroCusto.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnACentroCusto.IconColor = System.Drawing.Color.White
        Me.btnACentroCusto.IconSize = 22
        Me.btnACentroCusto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACentroCusto.Location = New System.Drawing.Point(0, 250)
        Me.btnACentroCusto.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACentroCusto.Name = "btnACentroCusto"
        Me.btnACentroCusto.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACentroCusto.Rotation = 0R
        Me.btnACentroCusto.Size = New System.Drawing.Size(188, 30)
        Me.btnACentroCusto.TabIndex = 43
        Me.btnACentroCusto.Text = "Centro de Custo"
        Me.btnACentroCusto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACentroCusto.UseVisualStyleBackColor = False
        '
        'btnAPlanoContas
        '
        Me.btnAPlanoContas.BackColor = System.Drawing.Color.Transparent
        Me.btnAPlanoContas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPlanoContas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAPlanoContas.FlatAppearance.BorderSize = 0
        Me.btnAPlanoContas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAPlanoContas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPlanoContas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPlanoContas.ForeColor = System.Drawing.Color.White
        Me.btnAPlanoContas.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAPlanoContas.IconColor = System.Drawing.Color.White
        Me.btnAPlanoContas.IconSize = 22
        Me.btnAPlanoContas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPlanoContas.Location = New System.Drawing.Point(0, 220)
        Me.btnAPlanoContas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPlanoContas.Name = "btnAPlanoContas"
        Me.btnAPlanoContas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPlanoContas.Rotation = 0R
        Me.btnAPlanoContas.Size = New System.Drawing.Size(188, 30)
        Me.btnAPlanoContas.TabIndex = 39
        Me.btnAPlanoContas.Text = "Plano de Contas"
        Me.btnAPlanoContas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPlanoContas.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.WindowRestore
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 178)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnAbaPC
        '
        Me.btnAbaPC.BackColor = System.Drawing.Color.Transparent
        Me.btnAbaPC.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAbaPC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAbaPC.FlatAppearance.BorderSize = 0
        Me.btnAbaPC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tan
        Me.btnAbaPC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAbaPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbaPC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAbaPC.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbaPC.ForeColor = System.Drawing.Color.White
        Me.btnAbaPC.IconChar = FontAwesome.Sharp.IconChar.Sitemap
        Me.btnAbaPC.IconColor = System.Drawing.Color.White
        Me.btnAbaPC.IconSize = 24
        Me.btnAbaPC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbaPC.Location = New System.Drawing.Point(0, 144)
        Me.btnAbaPC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbaPC.Name = "btnAbaPC"
        Me.btnAbaPC.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAbaPC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAbaPC.PN_BorderRadius = 0
        Me.btnAbaPC.PN_BorderSize = 0
        Me.btnAbaPC.PN_Checked = False
        Me.btnAbaPC.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnAbaPC.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnAbaPC.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAbaPC.PN_IsCheck = True
        Me.btnAbaPC.PN_Style = Nothing
        Me.btnAbaPC.Rotation = 0R
        Me.btnAbaPC.Size = New System.Drawing.Size(188, 34)
        Me.btnAbaPC.TabIndex = 42
        Me.btnAbaPC.Text = "Plano de Contas"
        Me.btnAbaPC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbaPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAbaPC.UseVisualStyleBackColor = False
        '
        'btnIncluir
        '
        Me.btnIncluir.BackColor = System.Drawing.Color.Transparent
        Me.btnIncluir.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnIncluir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnIncluir.FlatAppearance.BorderSize = 0
        Me.btnIncluir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tan
        Me.btnIncluir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnIncluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIncluir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnIncluir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncluir.ForeColor = System.Drawing.Color.White
        Me.btnIncluir.IconChar = FontAwesome.Sharp.IconChar.PlusCircle
        Me.btnIncluir.IconColor = System.Drawing.Color.White
        Me.btnIncluir.IconSize = 24
        Me.btnIncluir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnIncluir.Location = New System.Drawing.Point(0, 110)
        Me.btnIncluir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnIncluir.Name = "btnIncluir"
        Me.btnIncluir.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnIncluir.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnIncluir.PN_BorderRadius = 0
        Me.btnIncluir.PN_BorderSize = 0
        Me.btnIncluir.PN_Checked = False
        Me.btnIncluir.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnIncluir.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnIncluir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnIncluir.PN_IsCheck = True
        Me.btnIncluir.PN_Style = Nothing
        Me.btnIncluir.Rotation = 0R
        Me.btnIncluir.Size = New System.Drawing.Size(188, 34)
        Me.btnIncluir.TabIndex = 41
        Me.btnIncluir.Text = "Incluir"
        Me.btnIncluir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnIncluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnIncluir.UseVisualStyleBackColor = False
        '
        'btnMFechar
        '
        Me.btnMFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatAppearance.BorderSize = 0
        Me.btnMFechar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMFechar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMFechar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMFechar.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.btnMFechar.IconColor = System.Drawing.Color.White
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
        '
        'btnAOutros
        '
        Me.btnAOutros.BackColor = System.Drawing.Color.Transparent
        Me.btnAOutros.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAOutros.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAOutros.FlatAppearance.BorderSize = 0
        Me.btnAOutros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tan
        Me.btnAOutros.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnAOutros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAOutros.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAOutros.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAOutros.ForeColor = System.Drawing.Color.White
        Me.btnAOutros.IconChar = FontAwesome.Sharp.IconChar.ExchangeAlt
        Me.btnAOutros.IconColor = System.Drawing.Color.White
        Me.btnAOutros.IconSize = 24
        Me.btnAOutros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAOutros.Location = New System.Drawing.Point(0, 76)
        Me.btnAOutros.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAOutros.Name = "btnAOutros"
        Me.btnAOutros.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAOutros.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAOutros.PN_BorderRadius = 0
        Me.btnAOutros.PN_BorderSize = 0
        Me.btnAOutros.PN_Checked = False
        Me.btnAOutros.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnAOutros.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnAOutros.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAOutros.PN_IsCheck = True
        Me.btnAOutros.PN_Style = Nothing
        Me.btnAOutros.Rotation = 0R
        Me.btnAOutros.Size = New System.Drawing.Size(188, 34)
        Me.btnAOutros.TabIndex = 10
        Me.btnAOutros.Text = "Transferência"
        Me.btnAOutros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAOutros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAOutros.UseVisualStyleBackColor = False
        '
        'btnADemonstrativo
        '
        Me.btnADemonstrativo.BackColor = System.Drawing.Color.Transparent
        Me.btnADemonstrativo.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnADemonstrativo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnADemonstrativo.FlatAppearance.BorderSize = 0
        Me.btnADemonstrativo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Tan
        Me.btnADemonstrativo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnADemonstrativo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnADemonstrativo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnADemonstrativo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADemonstrativo.ForeColor = System.Drawing.Color.White
        Me.btnADemonstrativo.IconChar = FontAwesome.Sharp.IconChar.SearchDollar
        Me.btnADemonstrativo.IconColor = System.Drawing.Color.White
        Me.btnADemonstrativo.IconSize = 24
        Me.btnADemonstrativo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADemonstrativo.Location = New System.Drawing.Point(0, 42)
        Me.btnADemonstrativo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnADemonstrativo.Name = "btnADemonstrativo"
        Me.btnADemonstrativo.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnADemonstrativo.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnADemonstrativo.PN_BorderRadius = 0
        Me.btnADemonstrativo.PN_BorderSize = 0
        Me.btnADemonstrativo.PN_Checked = False
        Me.btnADemonstrativo.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnADemonstrativo.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnADemonstrativo.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnADemonstrativo.PN_IsCheck = True
        Me.btnADemonstrativo.PN_Style = Nothing
        Me.btnADemonstrativo.Rotation = 0R
        Me.btnADemonstrativo.Size = New System.Drawing.Size(188, 34)
        Me.btnADemonstrativo.TabIndex = 9
        Me.btnADemonstrativo.Text = "Demonstrativo"
        Me.btnADemonstrativo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADemonstrativo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnADemonstrativo.UseVisualStyleBackColor = False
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
        Me.btnTitMenuL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        Me.btnTitMenuL.IconColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnTitMenuL.IconSize = 28
        Me.btnTitMenuL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuL.Location = New System.Drawing.Point(0, 0)
        Me.btnTitMenuL.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuL.Name = "btnTitMenuL"
        Me.btnTitMenuL.Rotation = 0R
        Me.btnTitMenuL.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuL.TabIndex = 20
        Me.btnTitMenuL.Text = "Abas"
        Me.btnTitMenuL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuL.UseVisualStyleBackColor = False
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
        Me.lblTitulo.Size = New System.Drawing.Size(418, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Demonstrativo de Caixa"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.CashRegister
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
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(77, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1201, 58)
        Me.pnlTitulo.TabIndex = 11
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
        Me.btnMenuH.Location = New System.Drawing.Point(988, 0)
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
        Me.btnFlutuar.IconChar = FontAwesome.Sharp.IconChar.ExternalLinkAlt
        Me.btnFlutuar.IconColor = System.Drawing.Color.White
        Me.btnFlutuar.IconSize = 32
        Me.btnFlutuar.Location = New System.Drawing.Point(1029, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(1069, 0)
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
        Me.btnMax.Location = New System.Drawing.Point(1111, 0)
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
        Me.btnFechar.IconChar = FontAwesome.Sharp.IconChar.TimesCircle
        Me.btnFechar.IconColor = System.Drawing.Color.White
        Me.btnFechar.IconSize = 42
        Me.btnFechar.Location = New System.Drawing.Point(1147, 0)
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
        'pnlBorda
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Location = New System.Drawing.Point(188, 58)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(1013, 567)
        Me.pnlBorda.TabIndex = 14
        '
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1011, 565)
        Me.pnlBody.TabIndex = 8
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Controls.Add(Me.TabPage6)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 0)
        Me.tabAbas.Multiline = True
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(1011, 565)
        Me.tabAbas.TabIndex = 4601
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.tabDem)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.dtIDataFinal)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.LblSaldoCx)
        Me.TabPage1.Controls.Add(Me.btnFindCaixa)
        Me.TabPage1.Controls.Add(Me.btnFiltro)
        Me.TabPage1.Controls.Add(Me.lblCaixa)
        Me.TabPage1.Controls.Add(Me.txtCaixa)
        Me.TabPage1.Controls.Add(Me.dtIDataInicio)
        Me.TabPage1.Controls.Add(Me.btnAtualizar)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1011, 550)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(360, 57)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 4602
        Me.Label2.Text = "Saldo atual"
        '
        'tabDem
        '
        Me.tabDem.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabDem.Controls.Add(Me.TabPage3)
        Me.tabDem.Controls.Add(Me.TabPage4)
        Me.tabDem.Controls.Add(Me.TabPage7)
        Me.tabDem.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabDem.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabDem.Location = New System.Drawing.Point(3, 111)
        Me.tabDem.Name = "tabDem"
        Me.tabDem.PN_MostraAbas = True
        Me.tabDem.SelectedIndex = 0
        Me.tabDem.Size = New System.Drawing.Size(1005, 436)
        Me.tabDem.TabIndex = 4601
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.grdCaixa)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(10, 4, 10, 0)
        Me.TabPage3.Size = New System.Drawing.Size(1005, 421)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "TabPage3"
        '
        'grdCaixa
        '
        Me.grdCaixa.AllowUserToAddRows = False
        Me.grdCaixa.AllowUserToDeleteRows = False
        Me.grdCaixa.AllowUserToOrderColumns = True
        Me.grdCaixa.AllowUserToResizeRows = False
        Me.grdCaixa.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdCaixa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCaixa.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCaixa.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCaixa.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCaixa.ColumnHeadersHeight = 35
        Me.grdCaixa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCaixa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIdEd, Me.colData, Me.DataGridViewTextBoxColumn2, Me.colParticipanteId, Me.colParticipante, Me.colEdDocumento, Me.colValor, Me.colSaldo, Me.colEdPlanoContas, Me.colEdCentroCusto, Me.colObservacao, Me.colIdReferencia})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCaixa.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdCaixa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCaixa.EnableHeadersVisualStyles = False
        Me.grdCaixa.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdCaixa.Location = New System.Drawing.Point(10, 4)
        Me.grdCaixa.MultiSelect = False
        Me.grdCaixa.Name = "grdCaixa"
        Me.grdCaixa.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCaixa.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdCaixa.RowHeadersVisible = False
        Me.grdCaixa.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCaixa.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdCaixa.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCaixa.RowTemplate.Height = 28
        Me.grdCaixa.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdCaixa.ShowEditingIcon = False
        Me.grdCaixa.Size = New System.Drawing.Size(985, 363)
        Me.grdCaixa.TabIndex = 4600
        '
        'colIdEd
        '
        Me.colIdEd.DataPropertyName = "Id"
        Me.colIdEd.HeaderText = "Id"
        Me.colIdEd.Name = "colIdEd"
        Me.colIdEd.ReadOnly = True
        Me.colIdEd.Visible = False
        '
        'colData
        '
        Me.colData.DataPropertyName = "Data"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "G"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.colData.DefaultCellStyle = DataGridViewCellStyle5
        Me.colData.HeaderText = "Data"
        Me.colData.Name = "colData"
        Me.colData.ReadOnly = True
        Me.colData.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DCaixa"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Caixa"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'colParticipanteId
        '
        Me.colParticipanteId.DataPropertyName = "CodigoParticipante"
        Me.colParticipanteId.HeaderText = "colParticipanteId"
        Me.colParticipanteId.Name = "colParticipanteId"
        Me.colParticipanteId.ReadOnly = True
        Me.colParticipanteId.Visible = False
        '
        'colParticipante
        '
        Me.colParticipante.DataPropertyName = "NomeParticipante"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.NullValue = Nothing
        Me.colParticipante.DefaultCellStyle = DataGridViewCellStyle6
        Me.colParticipante.HeaderText = "Participante"
        Me.colParticipante.Name = "colParticipante"
        Me.colParticipante.ReadOnly = True
        Me.colParticipante.Width = 200
        '
        'colEdDocumento
        '
        Me.colEdDocumento.DataPropertyName = "NumeroDocumento"
        Me.colEdDocumento.HeaderText = "Documento"
        Me.colEdDocumento.Name = "colEdDocumento"
        Me.colEdDocumento.ReadOnly = True
        '
        'colValor
        '
        Me.colValor.DataPropertyName = "Valor"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.colValor.DefaultCellStyle = DataGridViewCellStyle7
        Me.colValor.HeaderText = "Valor"
        Me.colValor.Name = "colValor"
        Me.colValor.ReadOnly = True
        Me.colValor.Width = 120
        '
        'colSaldo
        '
        Me.colSaldo.DataPropertyName = "Saldo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.colSaldo.DefaultCellStyle = DataGridViewCellStyle8
        Me.colSaldo.HeaderText = "Saldo"
        Me.colSaldo.Name = "colSaldo"
        Me.colSaldo.ReadOnly = True
        Me.colSaldo.Width = 120
        '
        'colEdPlanoContas
        '
        Me.colEdPlanoContas.DataPropertyName = "DPlanoContas"
        Me.colEdPlanoContas.HeaderText = "Plano de Contas"
        Me.colEdPlanoContas.Name = "colEdPlanoContas"
        Me.colEdPlanoContas.ReadOnly = True
        Me.colEdPlanoContas.Width = 300
        '
        'colEdCentroCusto
        '
        Me.colEdCentroCusto.DataPropertyName = "DCentroCusto"
        Me.colEdCentroCusto.HeaderText = "Centro de Custo"
        Me.colEdCentroCusto.Name = "colEdCentroCusto"
        Me.colEdCentroCusto.ReadOnly = True
        Me.colEdCentroCusto.Width = 300
        '
        'colObservacao
        '
        Me.colObservacao.DataPropertyName = "Complemento"
        Me.colObservacao.HeaderText = "Complemento"
        Me.colObservacao.Name = "colObservacao"
        Me.colObservacao.ReadOnly = True
        Me.colObservacao.Width = 400
        '
        'colIdReferencia
        '
        Me.colIdReferencia.DataPropertyName = "id_referencia"
        Me.colIdReferencia.HeaderText = "colIdReferencia"
        Me.colIdReferencia.Name = "colIdReferencia"
        Me.colIdReferencia.ReadOnly = True
        Me.colIdReferencia.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnExcluir)
        Me.Panel1.Controls.Add(Me.btnRecalcular)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.lblTotEntradas)
        Me.Panel1.Controls.Add(Me.lblTotSaidas)
        Me.Panel1.Controls.Add(Me.btnImprimir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(10, 367)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(985, 54)
        Me.Panel1.TabIndex = 4601
        '
        'btnExcluir
        '
        Me.btnExcluir.BackColor = System.Drawing.Color.Transparent
        Me.btnExcluir.Enabled = False
        Me.btnExcluir.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnExcluir.FlatAppearance.BorderSize = 0
        Me.btnExcluir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExcluir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcluir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExcluir.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluir.ForeColor = System.Drawing.SystemColors.Control
        Me.btnExcluir.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btnExcluir.IconColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnExcluir.IconSize = 24
        Me.btnExcluir.Location = New System.Drawing.Point(945, 13)
        Me.btnExcluir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnExcluir.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnExcluir.PN_BorderRadius = 0
        Me.btnExcluir.PN_BorderSize = 0
        Me.btnExcluir.PN_Checked = False
        Me.btnExcluir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnExcluir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnExcluir.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnExcluir.PN_IsCheck = False
        Me.btnExcluir.PN_Style = Nothing
        Me.btnExcluir.Rotation = 0R
        Me.btnExcluir.Size = New System.Drawing.Size(30, 30)
        Me.btnExcluir.TabIndex = 4648
        Me.btnExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluir.UseVisualStyleBackColor = False
        '
        'btnRecalcular
        '
        Me.btnRecalcular.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRecalcular.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecalcular.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRecalcular.FlatAppearance.BorderSize = 0
        Me.btnRecalcular.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRecalcular.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnRecalcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecalcular.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRecalcular.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecalcular.ForeColor = System.Drawing.Color.White
        Me.btnRecalcular.IconChar = FontAwesome.Sharp.IconChar.Calculator
        Me.btnRecalcular.IconColor = System.Drawing.Color.White
        Me.btnRecalcular.IconSize = 24
        Me.btnRecalcular.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRecalcular.Location = New System.Drawing.Point(610, 10)
        Me.btnRecalcular.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRecalcular.Name = "btnRecalcular"
        Me.btnRecalcular.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnRecalcular.PN_BorderRadius = 4
        Me.btnRecalcular.PN_BorderSize = 1
        Me.btnRecalcular.PN_Checked = False
        Me.btnRecalcular.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnRecalcular.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnRecalcular.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRecalcular.PN_IsCheck = False
        Me.btnRecalcular.PN_Style = "Primary"
        Me.btnRecalcular.Rotation = 0R
        Me.btnRecalcular.Size = New System.Drawing.Size(132, 38)
        Me.btnRecalcular.TabIndex = 4647
        Me.btnRecalcular.Text = "Recalcular"
        Me.btnRecalcular.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRecalcular.UseVisualStyleBackColor = False
        Me.btnRecalcular.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(13, 33)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 15)
        Me.Label20.TabIndex = 4609
        Me.Label20.Text = "Total de Saídas"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(13, 12)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 15)
        Me.Label19.TabIndex = 4608
        Me.Label19.Text = "Total de Entradas"
        '
        'lblTotEntradas
        '
        Me.lblTotEntradas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotEntradas.ForeColor = System.Drawing.Color.Green
        Me.lblTotEntradas.Location = New System.Drawing.Point(136, 8)
        Me.lblTotEntradas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotEntradas.Name = "lblTotEntradas"
        Me.lblTotEntradas.Size = New System.Drawing.Size(98, 20)
        Me.lblTotEntradas.TabIndex = 4607
        Me.lblTotEntradas.Text = "999.999,99"
        Me.lblTotEntradas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotSaidas
        '
        Me.lblTotSaidas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotSaidas.ForeColor = System.Drawing.Color.Firebrick
        Me.lblTotSaidas.Location = New System.Drawing.Point(136, 28)
        Me.lblTotSaidas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotSaidas.Name = "lblTotSaidas"
        Me.lblTotSaidas.Size = New System.Drawing.Size(98, 20)
        Me.lblTotSaidas.TabIndex = 4606
        Me.lblTotSaidas.Text = "999.999,99"
        Me.lblTotSaidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.btnImprimir.Location = New System.Drawing.Point(426, 10)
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
        Me.btnImprimir.TabIndex = 4600
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.chkExclusoes)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.txtDocumento)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.txtParticipante)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.txtComplemento)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.txtValorFim)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.txtValorIni)
        Me.TabPage4.Controls.Add(Me.btnFindCC)
        Me.TabPage4.Controls.Add(Me.lblCentroCusto)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.txtCodCC)
        Me.TabPage4.Controls.Add(Me.btnFindPC)
        Me.TabPage4.Controls.Add(Me.lblPlanoContas)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.txtCodigoPC)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1005, 421)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "TabPage4"
        '
        'chkExclusoes
        '
        Me.chkExclusoes.AutoSize = True
        Me.chkExclusoes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkExclusoes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExclusoes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.chkExclusoes.Location = New System.Drawing.Point(62, 260)
        Me.chkExclusoes.Margin = New System.Windows.Forms.Padding(2)
        Me.chkExclusoes.Name = "chkExclusoes"
        Me.chkExclusoes.Size = New System.Drawing.Size(151, 25)
        Me.chkExclusoes.TabIndex = 4616
        Me.chkExclusoes.Text = "Mostrar exclusões"
        Me.chkExclusoes.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(59, 96)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 4615
        Me.Label3.Text = "Documento"
        '
        'txtDocumento
        '
        Me.txtDocumento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDocumento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumento.Location = New System.Drawing.Point(62, 114)
        Me.txtDocumento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDocumento.MaxLength = 32767
        Me.txtDocumento.MultiLineScroll = False
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Password = False
        Me.txtDocumento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDocumento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDocumento.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtDocumento.Size = New System.Drawing.Size(133, 24)
        Me.txtDocumento.TabIndex = 4612
        Me.txtDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(214, 98)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.TabIndex = 4614
        Me.Label7.Text = "Participante"
        '
        'txtParticipante
        '
        Me.txtParticipante.BackColor = System.Drawing.Color.Gainsboro
        Me.txtParticipante.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParticipante.Location = New System.Drawing.Point(217, 115)
        Me.txtParticipante.Margin = New System.Windows.Forms.Padding(6)
        Me.txtParticipante.MaxLength = 32767
        Me.txtParticipante.MultiLineScroll = False
        Me.txtParticipante.Name = "txtParticipante"
        Me.txtParticipante.Password = False
        Me.txtParticipante.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtParticipante.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtParticipante.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtParticipante.Size = New System.Drawing.Size(243, 24)
        Me.txtParticipante.TabIndex = 4613
        Me.txtParticipante.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(544, 230)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 4611
        Me.Label4.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtComplemento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Location = New System.Drawing.Point(547, 246)
        Me.txtComplemento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtComplemento.MaxLength = 32767
        Me.txtComplemento.MultiLineScroll = False
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Password = False
        Me.txtComplemento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtComplemento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtComplemento.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtComplemento.Size = New System.Drawing.Size(363, 25)
        Me.txtComplemento.TabIndex = 4610
        Me.txtComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(61, 213)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 17)
        Me.Label16.TabIndex = 4609
        Me.Label16.Text = "Até"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(61, 183)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 17)
        Me.Label12.TabIndex = 4608
        Me.Label12.Text = "De"
        '
        'txtValorFim
        '
        Me.txtValorFim.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorFim.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorFim.Location = New System.Drawing.Point(96, 210)
        Me.txtValorFim.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorFim.MaxLength = 32767
        Me.txtValorFim.MultiLineScroll = False
        Me.txtValorFim.Name = "txtValorFim"
        Me.txtValorFim.Password = False
        Me.txtValorFim.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorFim.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorFim.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtValorFim.Size = New System.Drawing.Size(92, 24)
        Me.txtValorFim.TabIndex = 4607
        Me.txtValorFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(61, 162)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 4606
        Me.Label5.Text = "Valor Original (R$)"
        '
        'txtValorIni
        '
        Me.txtValorIni.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorIni.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorIni.Location = New System.Drawing.Point(96, 180)
        Me.txtValorIni.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorIni.MaxLength = 32767
        Me.txtValorIni.MultiLineScroll = False
        Me.txtValorIni.Name = "txtValorIni"
        Me.txtValorIni.Password = False
        Me.txtValorIni.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorIni.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorIni.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtValorIni.Size = New System.Drawing.Size(92, 24)
        Me.txtValorIni.TabIndex = 4605
        Me.txtValorIni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindCC
        '
        Me.btnFindCC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCC.FlatAppearance.BorderSize = 0
        Me.btnFindCC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCC.IconSize = 24
        Me.btnFindCC.Location = New System.Drawing.Point(880, 169)
        Me.btnFindCC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCC.Name = "btnFindCC"
        Me.btnFindCC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.PN_BorderRadius = 0
        Me.btnFindCC.PN_BorderSize = 0
        Me.btnFindCC.PN_Checked = False
        Me.btnFindCC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCC.PN_IsCheck = False
        Me.btnFindCC.PN_Style = Nothing
        Me.btnFindCC.Rotation = 0R
        Me.btnFindCC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCC.TabIndex = 232
        Me.btnFindCC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCC.UseVisualStyleBackColor = False
        '
        'lblCentroCusto
        '
        Me.lblCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblCentroCusto.Location = New System.Drawing.Point(607, 175)
        Me.lblCentroCusto.Name = "lblCentroCusto"
        Me.lblCentroCusto.Size = New System.Drawing.Size(270, 24)
        Me.lblCentroCusto.TabIndex = 231
        Me.lblCentroCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(544, 160)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 15)
        Me.Label10.TabIndex = 230
        Me.Label10.Text = "Centro de Custo"
        '
        'txtCodCC
        '
        Me.txtCodCC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodCC.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodCC.Location = New System.Drawing.Point(547, 175)
        Me.txtCodCC.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodCC.MaxLength = 32767
        Me.txtCodCC.MultiLineScroll = False
        Me.txtCodCC.Name = "txtCodCC"
        Me.txtCodCC.Password = False
        Me.txtCodCC.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodCC.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodCC.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCodCC.Size = New System.Drawing.Size(59, 24)
        Me.txtCodCC.TabIndex = 229
        Me.txtCodCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindPC
        '
        Me.btnFindPC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindPC.FlatAppearance.BorderSize = 0
        Me.btnFindPC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindPC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindPC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindPC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindPC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindPC.IconSize = 24
        Me.btnFindPC.Location = New System.Drawing.Point(880, 108)
        Me.btnFindPC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindPC.Name = "btnFindPC"
        Me.btnFindPC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindPC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.PN_BorderRadius = 0
        Me.btnFindPC.PN_BorderSize = 0
        Me.btnFindPC.PN_Checked = False
        Me.btnFindPC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindPC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindPC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindPC.PN_IsCheck = False
        Me.btnFindPC.PN_Style = Nothing
        Me.btnFindPC.Rotation = 0R
        Me.btnFindPC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindPC.TabIndex = 228
        Me.btnFindPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPC.UseVisualStyleBackColor = False
        '
        'lblPlanoContas
        '
        Me.lblPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblPlanoContas.Location = New System.Drawing.Point(607, 114)
        Me.lblPlanoContas.Name = "lblPlanoContas"
        Me.lblPlanoContas.Size = New System.Drawing.Size(270, 24)
        Me.lblPlanoContas.TabIndex = 227
        Me.lblPlanoContas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(544, 99)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 15)
        Me.Label8.TabIndex = 226
        Me.Label8.Text = "Plano de Contas"
        '
        'txtCodigoPC
        '
        Me.txtCodigoPC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoPC.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoPC.Location = New System.Drawing.Point(547, 114)
        Me.txtCodigoPC.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoPC.MaxLength = 32767
        Me.txtCodigoPC.MultiLineScroll = False
        Me.txtCodigoPC.Name = "txtCodigoPC"
        Me.txtCodigoPC.Password = False
        Me.txtCodigoPC.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoPC.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoPC.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCodigoPC.Size = New System.Drawing.Size(59, 24)
        Me.txtCodigoPC.TabIndex = 225
        Me.txtCodigoPC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(32, 4)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label6.Size = New System.Drawing.Size(299, 58)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Filtros Avançados"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.btnImprimirPC)
        Me.TabPage7.Controls.Add(Me.btnDetalhar)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.cboNivel)
        Me.TabPage7.Controls.Add(Me.chkOcultaSemValor)
        Me.TabPage7.Controls.Add(Me.grdPC)
        Me.TabPage7.Controls.Add(Me.Label30)
        Me.TabPage7.Location = New System.Drawing.Point(0, -4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1005, 421)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "TabPage7"
        '
        'btnDetalhar
        '
        Me.btnDetalhar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDetalhar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnDetalhar.FlatAppearance.BorderSize = 0
        Me.btnDetalhar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnDetalhar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnDetalhar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetalhar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDetalhar.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnDetalhar.ForeColor = System.Drawing.Color.White
        Me.btnDetalhar.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnDetalhar.IconColor = System.Drawing.Color.White
        Me.btnDetalhar.IconSize = 24
        Me.btnDetalhar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDetalhar.Location = New System.Drawing.Point(855, 88)
        Me.btnDetalhar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDetalhar.Name = "btnDetalhar"
        Me.btnDetalhar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnDetalhar.PN_BorderRadius = 4
        Me.btnDetalhar.PN_BorderSize = 1
        Me.btnDetalhar.PN_Checked = False
        Me.btnDetalhar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnDetalhar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnDetalhar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnDetalhar.PN_IsCheck = False
        Me.btnDetalhar.PN_Style = "Info"
        Me.btnDetalhar.Rotation = 0R
        Me.btnDetalhar.Size = New System.Drawing.Size(132, 38)
        Me.btnDetalhar.TabIndex = 4644
        Me.btnDetalhar.Text = "Detalhar"
        Me.btnDetalhar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDetalhar.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGray
        Me.Label32.Location = New System.Drawing.Point(746, 20)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 15)
        Me.Label32.TabIndex = 4641
        Me.Label32.Text = "Agrupar"
        '
        'cboNivel
        '
        Me.cboNivel.BackColor = System.Drawing.Color.White
        Me.cboNivel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNivel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboNivel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboNivel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboNivel.FormattingEnabled = True
        Me.cboNivel.Items.AddRange(New Object() {"Todos"})
        Me.cboNivel.Location = New System.Drawing.Point(749, 38)
        Me.cboNivel.Margin = New System.Windows.Forms.Padding(2)
        Me.cboNivel.Name = "cboNivel"
        Me.cboNivel.Size = New System.Drawing.Size(91, 25)
        Me.cboNivel.TabIndex = 4640
        '
        'chkOcultaSemValor
        '
        Me.chkOcultaSemValor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOcultaSemValor.AutoSize = True
        Me.chkOcultaSemValor.Checked = True
        Me.chkOcultaSemValor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOcultaSemValor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkOcultaSemValor.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOcultaSemValor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.chkOcultaSemValor.Location = New System.Drawing.Point(491, 40)
        Me.chkOcultaSemValor.Margin = New System.Windows.Forms.Padding(2)
        Me.chkOcultaSemValor.Name = "chkOcultaSemValor"
        Me.chkOcultaSemValor.Size = New System.Drawing.Size(168, 23)
        Me.chkOcultaSemValor.TabIndex = 4632
        Me.chkOcultaSemValor.Text = "Ocultar valores zerados"
        Me.chkOcultaSemValor.UseVisualStyleBackColor = True
        '
        'grdPC
        '
        Me.grdPC.AllowUserToAddRows = False
        Me.grdPC.AllowUserToOrderColumns = True
        Me.grdPC.AllowUserToResizeRows = False
        Me.grdPC.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdPC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPC.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPC.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.grdPC.ColumnHeadersHeight = 35
        Me.grdPC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPCCodigo, Me.colPCDescricao, Me.colPCQtd, Me.colPCValorTotal})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPC.DefaultCellStyle = DataGridViewCellStyle10
        Me.grdPC.EnableHeadersVisualStyles = False
        Me.grdPC.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPC.Location = New System.Drawing.Point(39, 88)
        Me.grdPC.MultiSelect = False
        Me.grdPC.Name = "grdPC"
        Me.grdPC.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPC.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdPC.RowHeadersVisible = False
        Me.grdPC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPC.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.grdPC.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPC.RowTemplate.Height = 28
        Me.grdPC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdPC.ShowEditingIcon = False
        Me.grdPC.Size = New System.Drawing.Size(801, 284)
        Me.grdPC.TabIndex = 4631
        '
        'colPCCodigo
        '
        Me.colPCCodigo.DataPropertyName = "Codigo"
        Me.colPCCodigo.HeaderText = "Código"
        Me.colPCCodigo.Name = "colPCCodigo"
        Me.colPCCodigo.ReadOnly = True
        Me.colPCCodigo.Width = 140
        '
        'colPCDescricao
        '
        Me.colPCDescricao.DataPropertyName = "Descricao"
        Me.colPCDescricao.HeaderText = "Descrição"
        Me.colPCDescricao.Name = "colPCDescricao"
        Me.colPCDescricao.ReadOnly = True
        Me.colPCDescricao.Width = 420
        '
        'colPCQtd
        '
        Me.colPCQtd.DataPropertyName = "QtdPlanoContas"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colPCQtd.DefaultCellStyle = DataGridViewCellStyle13
        Me.colPCQtd.HeaderText = "Quantidade"
        Me.colPCQtd.Name = "colPCQtd"
        Me.colPCQtd.ReadOnly = True
        Me.colPCQtd.Width = 80
        '
        'colPCValorTotal
        '
        Me.colPCValorTotal.DataPropertyName = "TotPlanoContas"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.colPCValorTotal.DefaultCellStyle = DataGridViewCellStyle14
        Me.colPCValorTotal.HeaderText = "Valor Total"
        Me.colPCValorTotal.Name = "colPCValorTotal"
        Me.colPCValorTotal.ReadOnly = True
        Me.colPCValorTotal.Width = 140
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(32, 21)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label30.Size = New System.Drawing.Size(391, 47)
        Me.Label30.TabIndex = 4630
        Me.Label30.Text = "Resumo por Plano de Contas"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(601, 20)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 15)
        Me.Label21.TabIndex = 4590
        Me.Label21.Text = "Período"
        '
        'dtIDataFinal
        '
        Me.dtIDataFinal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dtIDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtIDataFinal.Location = New System.Drawing.Point(604, 68)
        Me.dtIDataFinal.Name = "dtIDataFinal"
        Me.dtIDataFinal.ShowCheckBox = True
        Me.dtIDataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtIDataFinal.TabIndex = 4589
        Me.dtIDataFinal.Tag = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(39, 57)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 15)
        Me.Label23.TabIndex = 4595
        Me.Label23.Text = "Caixa"
        '
        'LblSaldoCx
        '
        Me.LblSaldoCx.BackColor = System.Drawing.Color.Transparent
        Me.LblSaldoCx.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSaldoCx.ForeColor = System.Drawing.Color.Black
        Me.LblSaldoCx.Location = New System.Drawing.Point(306, 71)
        Me.LblSaldoCx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblSaldoCx.Name = "LblSaldoCx"
        Me.LblSaldoCx.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.LblSaldoCx.Size = New System.Drawing.Size(119, 26)
        Me.LblSaldoCx.TabIndex = 4585
        Me.LblSaldoCx.Text = "0,00"
        Me.LblSaldoCx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFindCaixa
        '
        Me.btnFindCaixa.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixa.FlatAppearance.BorderSize = 0
        Me.btnFindCaixa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCaixa.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCaixa.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCaixa.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixa.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCaixa.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCaixa.IconSize = 24
        Me.btnFindCaixa.Location = New System.Drawing.Point(262, 66)
        Me.btnFindCaixa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCaixa.Name = "btnFindCaixa"
        Me.btnFindCaixa.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCaixa.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.PN_BorderRadius = 0
        Me.btnFindCaixa.PN_BorderSize = 0
        Me.btnFindCaixa.PN_Checked = False
        Me.btnFindCaixa.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCaixa.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCaixa.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCaixa.PN_IsCheck = False
        Me.btnFindCaixa.PN_Style = Nothing
        Me.btnFindCaixa.Rotation = 0R
        Me.btnFindCaixa.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCaixa.TabIndex = 4597
        Me.btnFindCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCaixa.UseVisualStyleBackColor = False
        '
        'btnFiltro
        '
        Me.btnFiltro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFiltro.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFiltro.FlatAppearance.BorderSize = 0
        Me.btnFiltro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFiltro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltro.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFiltro.IconChar = FontAwesome.Sharp.IconChar.Filter
        Me.btnFiltro.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFiltro.IconSize = 35
        Me.btnFiltro.Location = New System.Drawing.Point(941, 65)
        Me.btnFiltro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltro.Name = "btnFiltro"
        Me.btnFiltro.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFiltro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFiltro.PN_BorderRadius = 0
        Me.btnFiltro.PN_BorderSize = 0
        Me.btnFiltro.PN_Checked = False
        Me.btnFiltro.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFiltro.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFiltro.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFiltro.PN_IsCheck = False
        Me.btnFiltro.PN_Style = Nothing
        Me.btnFiltro.Rotation = 0R
        Me.btnFiltro.Size = New System.Drawing.Size(29, 31)
        Me.btnFiltro.TabIndex = 4591
        Me.btnFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltro.UseVisualStyleBackColor = False
        '
        'lblCaixa
        '
        Me.lblCaixa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixa.ForeColor = System.Drawing.Color.Black
        Me.lblCaixa.Location = New System.Drawing.Point(87, 73)
        Me.lblCaixa.Name = "lblCaixa"
        Me.lblCaixa.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixa.TabIndex = 4596
        Me.lblCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCaixa
        '
        Me.txtCaixa.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixa.Location = New System.Drawing.Point(41, 73)
        Me.txtCaixa.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixa.MaxLength = 32767
        Me.txtCaixa.MultiLineScroll = False
        Me.txtCaixa.Name = "txtCaixa"
        Me.txtCaixa.Password = False
        Me.txtCaixa.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixa.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixa.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCaixa.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixa.TabIndex = 4594
        Me.txtCaixa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dtIDataInicio
        '
        Me.dtIDataInicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dtIDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtIDataInicio.Location = New System.Drawing.Point(604, 38)
        Me.dtIDataInicio.Name = "dtIDataInicio"
        Me.dtIDataInicio.ShowCheckBox = True
        Me.dtIDataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtIDataInicio.TabIndex = 4588
        Me.dtIDataInicio.Tag = ""
        '
        'btnAtualizar
        '
        Me.btnAtualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAtualizar.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.BorderSize = 0
        Me.btnAtualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(890, 61)
        Me.btnAtualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizar.Name = "btnAtualizar"
        Me.btnAtualizar.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.PN_BorderRadius = 0
        Me.btnAtualizar.PN_BorderSize = 0
        Me.btnAtualizar.PN_Checked = False
        Me.btnAtualizar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtualizar.PN_IsCheck = False
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4592
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.lblLojaDestino)
        Me.TabPage2.Controls.Add(Me.lblLojaOrigem)
        Me.TabPage2.Controls.Add(Me.btnSeta)
        Me.TabPage2.Controls.Add(Me.btnTransferir)
        Me.TabPage2.Controls.Add(Me.dtpTransferencia)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.txtTransfComp)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.txtTransfValor)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.lblSaldoCaixDest)
        Me.TabPage2.Controls.Add(Me.btnFindCaixaD)
        Me.TabPage2.Controls.Add(Me.lblCaixaDest)
        Me.TabPage2.Controls.Add(Me.txtCaixaDest)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.lblSaldoCaixOrig)
        Me.TabPage2.Controls.Add(Me.btnFindCaixaO)
        Me.TabPage2.Controls.Add(Me.lblCaixaOrig)
        Me.TabPage2.Controls.Add(Me.txtCaixaOrig)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1011, 550)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'lblLojaDestino
        '
        Me.lblLojaDestino.AutoSize = True
        Me.lblLojaDestino.BackColor = System.Drawing.Color.Transparent
        Me.lblLojaDestino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLojaDestino.ForeColor = System.Drawing.Color.DarkGray
        Me.lblLojaDestino.Location = New System.Drawing.Point(262, 198)
        Me.lblLojaDestino.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLojaDestino.Name = "lblLojaDestino"
        Me.lblLojaDestino.Size = New System.Drawing.Size(82, 15)
        Me.lblLojaDestino.TabIndex = 4624
        Me.lblLojaDestino.Text = "lblLojaDestino"
        Me.lblLojaDestino.Visible = False
        '
        'lblLojaOrigem
        '
        Me.lblLojaOrigem.AutoSize = True
        Me.lblLojaOrigem.BackColor = System.Drawing.Color.Transparent
        Me.lblLojaOrigem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLojaOrigem.ForeColor = System.Drawing.Color.DarkGray
        Me.lblLojaOrigem.Location = New System.Drawing.Point(226, 140)
        Me.lblLojaOrigem.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLojaOrigem.Name = "lblLojaOrigem"
        Me.lblLojaOrigem.Size = New System.Drawing.Size(82, 15)
        Me.lblLojaOrigem.TabIndex = 4623
        Me.lblLojaOrigem.Text = "lblLojaOrigem"
        Me.lblLojaOrigem.Visible = False
        '
        'btnSeta
        '
        Me.btnSeta.BackColor = System.Drawing.Color.Transparent
        Me.btnSeta.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSeta.FlatAppearance.BorderSize = 0
        Me.btnSeta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSeta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSeta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSeta.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSeta.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeta.ForeColor = System.Drawing.SystemColors.Control
        Me.btnSeta.IconChar = FontAwesome.Sharp.IconChar.LevelUpAlt
        Me.btnSeta.IconColor = System.Drawing.Color.DimGray
        Me.btnSeta.IconSize = 30
        Me.btnSeta.Location = New System.Drawing.Point(93, 207)
        Me.btnSeta.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSeta.Name = "btnSeta"
        Me.btnSeta.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnSeta.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnSeta.PN_BorderRadius = 0
        Me.btnSeta.PN_BorderSize = 0
        Me.btnSeta.PN_Checked = False
        Me.btnSeta.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSeta.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSeta.PN_IconColorHover = System.Drawing.Color.DimGray
        Me.btnSeta.PN_IsCheck = False
        Me.btnSeta.PN_Style = Nothing
        Me.btnSeta.Rotation = 90.0R
        Me.btnSeta.Size = New System.Drawing.Size(30, 30)
        Me.btnSeta.TabIndex = 4622
        Me.btnSeta.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSeta.UseVisualStyleBackColor = False
        '
        'btnTransferir
        '
        Me.btnTransferir.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnTransferir.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnTransferir.FlatAppearance.BorderSize = 0
        Me.btnTransferir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnTransferir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnTransferir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransferir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTransferir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferir.ForeColor = System.Drawing.Color.White
        Me.btnTransferir.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btnTransferir.IconColor = System.Drawing.Color.White
        Me.btnTransferir.IconSize = 24
        Me.btnTransferir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTransferir.Location = New System.Drawing.Point(620, 287)
        Me.btnTransferir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTransferir.Name = "btnTransferir"
        Me.btnTransferir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnTransferir.PN_BorderRadius = 4
        Me.btnTransferir.PN_BorderSize = 1
        Me.btnTransferir.PN_Checked = False
        Me.btnTransferir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnTransferir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnTransferir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnTransferir.PN_IsCheck = False
        Me.btnTransferir.PN_Style = "Success"
        Me.btnTransferir.Rotation = 0R
        Me.btnTransferir.Size = New System.Drawing.Size(132, 38)
        Me.btnTransferir.TabIndex = 4621
        Me.btnTransferir.Text = "Transferir"
        Me.btnTransferir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTransferir.UseVisualStyleBackColor = False
        '
        'dtpTransferencia
        '
        Me.dtpTransferencia.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTransferencia.Checked = False
        Me.dtpTransferencia.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTransferencia.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTransferencia.Location = New System.Drawing.Point(93, 298)
        Me.dtpTransferencia.Name = "dtpTransferencia"
        Me.dtpTransferencia.Size = New System.Drawing.Size(115, 27)
        Me.dtpTransferencia.TabIndex = 4619
        Me.dtpTransferencia.Tag = ""
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(90, 280)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 15)
        Me.Label26.TabIndex = 4620
        Me.Label26.Text = "Data da transferência"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(353, 281)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 15)
        Me.Label24.TabIndex = 4618
        Me.Label24.Text = "Complemento"
        '
        'txtTransfComp
        '
        Me.txtTransfComp.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTransfComp.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransfComp.Location = New System.Drawing.Point(356, 297)
        Me.txtTransfComp.Margin = New System.Windows.Forms.Padding(6)
        Me.txtTransfComp.MaxLength = 32767
        Me.txtTransfComp.MultiLineScroll = False
        Me.txtTransfComp.Name = "txtTransfComp"
        Me.txtTransfComp.Password = False
        Me.txtTransfComp.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtTransfComp.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtTransfComp.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtTransfComp.Size = New System.Drawing.Size(239, 25)
        Me.txtTransfComp.TabIndex = 4617
        Me.txtTransfComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(226, 280)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 15)
        Me.Label25.TabIndex = 4616
        Me.Label25.Text = "Valor Transferido (R$)"
        '
        'txtTransfValor
        '
        Me.txtTransfValor.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTransfValor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransfValor.Location = New System.Drawing.Point(229, 297)
        Me.txtTransfValor.Margin = New System.Windows.Forms.Padding(6)
        Me.txtTransfValor.MaxLength = 32767
        Me.txtTransfValor.MultiLineScroll = False
        Me.txtTransfValor.Name = "txtTransfValor"
        Me.txtTransfValor.Password = False
        Me.txtTransfValor.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtTransfValor.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtTransfValor.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtTransfValor.Size = New System.Drawing.Size(115, 24)
        Me.txtTransfValor.TabIndex = 4615
        Me.txtTransfValor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(454, 198)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 15)
        Me.Label15.TabIndex = 4614
        Me.Label15.Text = "Saldo atual"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(133, 198)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 15)
        Me.Label17.TabIndex = 4611
        Me.Label17.Text = "Caixa Destino"
        '
        'lblSaldoCaixDest
        '
        Me.lblSaldoCaixDest.BackColor = System.Drawing.Color.Transparent
        Me.lblSaldoCaixDest.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoCaixDest.ForeColor = System.Drawing.Color.Black
        Me.lblSaldoCaixDest.Location = New System.Drawing.Point(400, 212)
        Me.lblSaldoCaixDest.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSaldoCaixDest.Name = "lblSaldoCaixDest"
        Me.lblSaldoCaixDest.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblSaldoCaixDest.Size = New System.Drawing.Size(119, 26)
        Me.lblSaldoCaixDest.TabIndex = 4609
        Me.lblSaldoCaixDest.Text = "0,00"
        Me.lblSaldoCaixDest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFindCaixaD
        '
        Me.btnFindCaixaD.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaD.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixaD.FlatAppearance.BorderSize = 0
        Me.btnFindCaixaD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCaixaD.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCaixaD.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCaixaD.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixaD.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCaixaD.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCaixaD.IconSize = 24
        Me.btnFindCaixaD.Location = New System.Drawing.Point(356, 207)
        Me.btnFindCaixaD.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCaixaD.Name = "btnFindCaixaD"
        Me.btnFindCaixaD.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCaixaD.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaD.PN_BorderRadius = 0
        Me.btnFindCaixaD.PN_BorderSize = 0
        Me.btnFindCaixaD.PN_Checked = False
        Me.btnFindCaixaD.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCaixaD.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCaixaD.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCaixaD.PN_IsCheck = False
        Me.btnFindCaixaD.PN_Style = Nothing
        Me.btnFindCaixaD.Rotation = 0R
        Me.btnFindCaixaD.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCaixaD.TabIndex = 4613
        Me.btnFindCaixaD.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCaixaD.UseVisualStyleBackColor = False
        '
        'lblCaixaDest
        '
        Me.lblCaixaDest.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCaixaDest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixaDest.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixaDest.ForeColor = System.Drawing.Color.Black
        Me.lblCaixaDest.Location = New System.Drawing.Point(181, 214)
        Me.lblCaixaDest.Name = "lblCaixaDest"
        Me.lblCaixaDest.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixaDest.TabIndex = 4612
        Me.lblCaixaDest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCaixaDest
        '
        Me.txtCaixaDest.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixaDest.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixaDest.Location = New System.Drawing.Point(135, 214)
        Me.txtCaixaDest.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixaDest.MaxLength = 32767
        Me.txtCaixaDest.MultiLineScroll = False
        Me.txtCaixaDest.Name = "txtCaixaDest"
        Me.txtCaixaDest.Password = False
        Me.txtCaixaDest.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixaDest.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixaDest.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCaixaDest.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixaDest.TabIndex = 4610
        Me.txtCaixaDest.Text = "000"
        Me.txtCaixaDest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(412, 142)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 15)
        Me.Label9.TabIndex = 4608
        Me.Label9.Text = "Saldo atual"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(91, 142)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 15)
        Me.Label11.TabIndex = 4605
        Me.Label11.Text = "Caixa Origem"
        '
        'lblSaldoCaixOrig
        '
        Me.lblSaldoCaixOrig.BackColor = System.Drawing.Color.Transparent
        Me.lblSaldoCaixOrig.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoCaixOrig.ForeColor = System.Drawing.Color.Black
        Me.lblSaldoCaixOrig.Location = New System.Drawing.Point(358, 156)
        Me.lblSaldoCaixOrig.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSaldoCaixOrig.Name = "lblSaldoCaixOrig"
        Me.lblSaldoCaixOrig.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblSaldoCaixOrig.Size = New System.Drawing.Size(119, 26)
        Me.lblSaldoCaixOrig.TabIndex = 4603
        Me.lblSaldoCaixOrig.Text = "0,00"
        Me.lblSaldoCaixOrig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFindCaixaO
        '
        Me.btnFindCaixaO.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaO.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixaO.FlatAppearance.BorderSize = 0
        Me.btnFindCaixaO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCaixaO.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCaixaO.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCaixaO.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixaO.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCaixaO.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCaixaO.IconSize = 24
        Me.btnFindCaixaO.Location = New System.Drawing.Point(314, 151)
        Me.btnFindCaixaO.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCaixaO.Name = "btnFindCaixaO"
        Me.btnFindCaixaO.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCaixaO.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaO.PN_BorderRadius = 0
        Me.btnFindCaixaO.PN_BorderSize = 0
        Me.btnFindCaixaO.PN_Checked = False
        Me.btnFindCaixaO.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCaixaO.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCaixaO.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCaixaO.PN_IsCheck = False
        Me.btnFindCaixaO.PN_Style = Nothing
        Me.btnFindCaixaO.Rotation = 0R
        Me.btnFindCaixaO.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCaixaO.TabIndex = 4607
        Me.btnFindCaixaO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCaixaO.UseVisualStyleBackColor = False
        '
        'lblCaixaOrig
        '
        Me.lblCaixaOrig.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCaixaOrig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixaOrig.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixaOrig.ForeColor = System.Drawing.Color.Black
        Me.lblCaixaOrig.Location = New System.Drawing.Point(139, 158)
        Me.lblCaixaOrig.Name = "lblCaixaOrig"
        Me.lblCaixaOrig.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixaOrig.TabIndex = 4606
        Me.lblCaixaOrig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCaixaOrig
        '
        Me.txtCaixaOrig.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixaOrig.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixaOrig.Location = New System.Drawing.Point(93, 158)
        Me.txtCaixaOrig.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixaOrig.MaxLength = 32767
        Me.txtCaixaOrig.MultiLineScroll = False
        Me.txtCaixaOrig.Name = "txtCaixaOrig"
        Me.txtCaixaOrig.Password = False
        Me.txtCaixaOrig.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixaOrig.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixaOrig.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCaixaOrig.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixaOrig.TabIndex = 4604
        Me.txtCaixaOrig.Text = "000"
        Me.txtCaixaOrig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(34, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label1.Size = New System.Drawing.Size(391, 47)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Transferência entre caixas"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.lblTipoES)
        Me.TabPage5.Controls.Add(Me.lblID)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.cboTipoES)
        Me.TabPage5.Controls.Add(Me.btnGravar)
        Me.TabPage5.Controls.Add(Me.btnDesfazer)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.txtDocumentoAdd)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.txtCodigoCliente)
        Me.TabPage5.Controls.Add(Me.txtCPF)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.btnFindCliente)
        Me.TabPage5.Controls.Add(Me.lblCliente)
        Me.TabPage5.Controls.Add(Me.btnFindCCAdd)
        Me.TabPage5.Controls.Add(Me.lblCentroCustoAdd)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.txtCentroCusto)
        Me.TabPage5.Controls.Add(Me.btnFindPCAdd)
        Me.TabPage5.Controls.Add(Me.lblPlanoContasAdd)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.txtPlanoContas)
        Me.TabPage5.Controls.Add(Me.dtpDataMov)
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.txtComplementoAdd)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.txtValorAdd)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.btnFindCxAdd)
        Me.TabPage5.Controls.Add(Me.lblCaixaAdd)
        Me.TabPage5.Controls.Add(Me.txtCaixaAdd)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1011, 550)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "TabPage5"
        '
        'lblTipoES
        '
        Me.lblTipoES.AutoSize = True
        Me.lblTipoES.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoES.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoES.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblTipoES.Location = New System.Drawing.Point(664, 336)
        Me.lblTipoES.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTipoES.Name = "lblTipoES"
        Me.lblTipoES.Size = New System.Drawing.Size(60, 20)
        Me.lblTipoES.TabIndex = 4660
        Me.lblTipoES.Text = "Receita"
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.Color.Silver
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.Silver
        Me.lblID.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblID.Location = New System.Drawing.Point(475, 265)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(61, 20)
        Me.lblID.TabIndex = 4659
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblID.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(145, 340)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 15)
        Me.Label13.TabIndex = 4658
        Me.Label13.Text = "Tipo E/S"
        '
        'cboTipoES
        '
        Me.cboTipoES.BackColor = System.Drawing.Color.White
        Me.cboTipoES.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoES.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboTipoES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoES.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipoES.FormattingEnabled = True
        Me.cboTipoES.Location = New System.Drawing.Point(148, 358)
        Me.cboTipoES.Margin = New System.Windows.Forms.Padding(2)
        Me.cboTipoES.Name = "cboTipoES"
        Me.cboTipoES.Size = New System.Drawing.Size(89, 25)
        Me.cboTipoES.TabIndex = 4657
        '
        'btnGravar
        '
        Me.btnGravar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnGravar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnGravar.FlatAppearance.BorderSize = 0
        Me.btnGravar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnGravar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnGravar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGravar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGravar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGravar.ForeColor = System.Drawing.Color.White
        Me.btnGravar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnGravar.IconColor = System.Drawing.Color.White
        Me.btnGravar.IconSize = 24
        Me.btnGravar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGravar.Location = New System.Drawing.Point(361, 432)
        Me.btnGravar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnGravar.PN_BorderRadius = 4
        Me.btnGravar.PN_BorderSize = 1
        Me.btnGravar.PN_Checked = False
        Me.btnGravar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnGravar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnGravar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnGravar.PN_IsCheck = False
        Me.btnGravar.PN_Style = "Success"
        Me.btnGravar.Rotation = 0R
        Me.btnGravar.Size = New System.Drawing.Size(132, 38)
        Me.btnGravar.TabIndex = 4655
        Me.btnGravar.Text = "Salvar"
        Me.btnGravar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGravar.UseVisualStyleBackColor = False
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
        Me.btnDesfazer.IconChar = FontAwesome.Sharp.IconChar.Undo
        Me.btnDesfazer.IconColor = System.Drawing.Color.White
        Me.btnDesfazer.IconSize = 24
        Me.btnDesfazer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDesfazer.Location = New System.Drawing.Point(518, 432)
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
        Me.btnDesfazer.TabIndex = 4656
        Me.btnDesfazer.Text = "Limpar"
        Me.btnDesfazer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDesfazer.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkGray
        Me.Label39.Location = New System.Drawing.Point(265, 340)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(116, 15)
        Me.Label39.TabIndex = 4654
        Me.Label39.Text = "Nota Fiscal / Origem"
        '
        'txtDocumentoAdd
        '
        Me.txtDocumentoAdd.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDocumentoAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumentoAdd.Location = New System.Drawing.Point(268, 358)
        Me.txtDocumentoAdd.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDocumentoAdd.MaxLength = 32767
        Me.txtDocumentoAdd.MultiLineScroll = False
        Me.txtDocumentoAdd.Name = "txtDocumentoAdd"
        Me.txtDocumentoAdd.Password = False
        Me.txtDocumentoAdd.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDocumentoAdd.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDocumentoAdd.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtDocumentoAdd.Size = New System.Drawing.Size(133, 24)
        Me.txtDocumentoAdd.TabIndex = 4653
        Me.txtDocumentoAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkGray
        Me.Label36.Location = New System.Drawing.Point(367, 218)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 15)
        Me.Label36.TabIndex = 4652
        Me.Label36.Text = "Participante"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkGray
        Me.Label37.Location = New System.Drawing.Point(145, 218)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 15)
        Me.Label37.TabIndex = 4647
        Me.Label37.Text = "Código"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(148, 235)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 4646
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCPF
        '
        Me.txtCPF.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Location = New System.Drawing.Point(220, 235)
        Me.txtCPF.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPF.MaxLength = 32767
        Me.txtCPF.MultiLineScroll = False
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Password = False
        Me.txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPF.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCPF.Size = New System.Drawing.Size(140, 24)
        Me.txtCPF.TabIndex = 4650
        Me.txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkGray
        Me.Label38.Location = New System.Drawing.Point(217, 218)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(66, 15)
        Me.Label38.TabIndex = 4651
        Me.Label38.Text = "CPF / CNPJ"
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
        Me.btnFindCliente.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCliente.IconSize = 24
        Me.btnFindCliente.Location = New System.Drawing.Point(795, 228)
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
        Me.btnFindCliente.TabIndex = 4648
        Me.btnFindCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCliente.UseVisualStyleBackColor = False
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Black
        Me.lblCliente.Location = New System.Drawing.Point(369, 235)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(423, 24)
        Me.lblCliente.TabIndex = 4649
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindCCAdd
        '
        Me.btnFindCCAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCCAdd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCCAdd.FlatAppearance.BorderSize = 0
        Me.btnFindCCAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCCAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCCAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCCAdd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCCAdd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCCAdd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCCAdd.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCCAdd.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCCAdd.IconSize = 24
        Me.btnFindCCAdd.Location = New System.Drawing.Point(795, 290)
        Me.btnFindCCAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCCAdd.Name = "btnFindCCAdd"
        Me.btnFindCCAdd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCCAdd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCCAdd.PN_BorderRadius = 0
        Me.btnFindCCAdd.PN_BorderSize = 0
        Me.btnFindCCAdd.PN_Checked = False
        Me.btnFindCCAdd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCCAdd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCCAdd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCCAdd.PN_IsCheck = False
        Me.btnFindCCAdd.PN_Style = Nothing
        Me.btnFindCCAdd.Rotation = 0R
        Me.btnFindCCAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCCAdd.TabIndex = 4645
        Me.btnFindCCAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCCAdd.UseVisualStyleBackColor = False
        '
        'lblCentroCustoAdd
        '
        Me.lblCentroCustoAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCentroCustoAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCentroCustoAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCentroCustoAdd.ForeColor = System.Drawing.Color.Black
        Me.lblCentroCustoAdd.Location = New System.Drawing.Point(605, 296)
        Me.lblCentroCustoAdd.Name = "lblCentroCustoAdd"
        Me.lblCentroCustoAdd.Size = New System.Drawing.Size(187, 24)
        Me.lblCentroCustoAdd.TabIndex = 4644
        Me.lblCentroCustoAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGray
        Me.Label33.Location = New System.Drawing.Point(535, 281)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 15)
        Me.Label33.TabIndex = 4643
        Me.Label33.Text = "Centro de Custo"
        '
        'txtCentroCusto
        '
        Me.txtCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCentroCusto.Location = New System.Drawing.Point(538, 296)
        Me.txtCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCentroCusto.MaxLength = 32767
        Me.txtCentroCusto.MultiLineScroll = False
        Me.txtCentroCusto.Name = "txtCentroCusto"
        Me.txtCentroCusto.Password = False
        Me.txtCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCentroCusto.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCentroCusto.Size = New System.Drawing.Size(67, 24)
        Me.txtCentroCusto.TabIndex = 4642
        Me.txtCentroCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindPCAdd
        '
        Me.btnFindPCAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindPCAdd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindPCAdd.FlatAppearance.BorderSize = 0
        Me.btnFindPCAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindPCAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindPCAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindPCAdd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindPCAdd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindPCAdd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindPCAdd.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindPCAdd.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindPCAdd.IconSize = 24
        Me.btnFindPCAdd.Location = New System.Drawing.Point(489, 290)
        Me.btnFindPCAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindPCAdd.Name = "btnFindPCAdd"
        Me.btnFindPCAdd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindPCAdd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindPCAdd.PN_BorderRadius = 0
        Me.btnFindPCAdd.PN_BorderSize = 0
        Me.btnFindPCAdd.PN_Checked = False
        Me.btnFindPCAdd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindPCAdd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindPCAdd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindPCAdd.PN_IsCheck = False
        Me.btnFindPCAdd.PN_Style = Nothing
        Me.btnFindPCAdd.Rotation = 0R
        Me.btnFindPCAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindPCAdd.TabIndex = 4641
        Me.btnFindPCAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPCAdd.UseVisualStyleBackColor = False
        '
        'lblPlanoContasAdd
        '
        Me.lblPlanoContasAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblPlanoContasAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPlanoContasAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblPlanoContasAdd.ForeColor = System.Drawing.Color.Black
        Me.lblPlanoContasAdd.Location = New System.Drawing.Point(237, 296)
        Me.lblPlanoContasAdd.Name = "lblPlanoContasAdd"
        Me.lblPlanoContasAdd.Size = New System.Drawing.Size(249, 24)
        Me.lblPlanoContasAdd.TabIndex = 4640
        Me.lblPlanoContasAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGray
        Me.Label35.Location = New System.Drawing.Point(145, 281)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 15)
        Me.Label35.TabIndex = 4639
        Me.Label35.Text = "Plano de Contas"
        '
        'txtPlanoContas
        '
        Me.txtPlanoContas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanoContas.Location = New System.Drawing.Point(148, 296)
        Me.txtPlanoContas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPlanoContas.MaxLength = 32767
        Me.txtPlanoContas.MultiLineScroll = False
        Me.txtPlanoContas.Name = "txtPlanoContas"
        Me.txtPlanoContas.Password = False
        Me.txtPlanoContas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPlanoContas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPlanoContas.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtPlanoContas.Size = New System.Drawing.Size(89, 24)
        Me.txtPlanoContas.TabIndex = 4638
        Me.txtPlanoContas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dtpDataMov
        '
        Me.dtpDataMov.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataMov.Checked = False
        Me.dtpDataMov.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataMov.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataMov.Location = New System.Drawing.Point(150, 157)
        Me.dtpDataMov.Name = "dtpDataMov"
        Me.dtpDataMov.Size = New System.Drawing.Size(115, 27)
        Me.dtpDataMov.TabIndex = 4635
        Me.dtpDataMov.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(147, 139)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 15)
        Me.Label14.TabIndex = 4636
        Me.Label14.Text = "Data movimento"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(429, 340)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 15)
        Me.Label18.TabIndex = 4634
        Me.Label18.Text = "Complemento"
        '
        'txtComplementoAdd
        '
        Me.txtComplementoAdd.BackColor = System.Drawing.Color.Gainsboro
        Me.txtComplementoAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplementoAdd.Location = New System.Drawing.Point(432, 356)
        Me.txtComplementoAdd.Margin = New System.Windows.Forms.Padding(6)
        Me.txtComplementoAdd.MaxLength = 32767
        Me.txtComplementoAdd.MultiLineScroll = False
        Me.txtComplementoAdd.Name = "txtComplementoAdd"
        Me.txtComplementoAdd.Password = False
        Me.txtComplementoAdd.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtComplementoAdd.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtComplementoAdd.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtComplementoAdd.Size = New System.Drawing.Size(210, 25)
        Me.txtComplementoAdd.TabIndex = 4633
        Me.txtComplementoAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(732, 340)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 15)
        Me.Label22.TabIndex = 4632
        Me.Label22.Text = "Valor  (R$)"
        '
        'txtValorAdd
        '
        Me.txtValorAdd.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorAdd.Location = New System.Drawing.Point(665, 357)
        Me.txtValorAdd.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorAdd.MaxLength = 32767
        Me.txtValorAdd.MultiLineScroll = False
        Me.txtValorAdd.Name = "txtValorAdd"
        Me.txtValorAdd.Password = False
        Me.txtValorAdd.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorAdd.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorAdd.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtValorAdd.Size = New System.Drawing.Size(127, 24)
        Me.txtValorAdd.TabIndex = 4631
        Me.txtValorAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(727, 144)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 15)
        Me.Label27.TabIndex = 4630
        Me.Label27.Text = "Saldo atual"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGray
        Me.Label28.Location = New System.Drawing.Point(294, 144)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 15)
        Me.Label28.TabIndex = 4627
        Me.Label28.Text = "Caixa"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(673, 158)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label29.Size = New System.Drawing.Size(119, 26)
        Me.Label29.TabIndex = 4625
        Me.Label29.Text = "0,00"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFindCxAdd
        '
        Me.btnFindCxAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCxAdd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCxAdd.FlatAppearance.BorderSize = 0
        Me.btnFindCxAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCxAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCxAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCxAdd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCxAdd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCxAdd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCxAdd.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCxAdd.IconColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnFindCxAdd.IconSize = 24
        Me.btnFindCxAdd.Location = New System.Drawing.Point(625, 153)
        Me.btnFindCxAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCxAdd.Name = "btnFindCxAdd"
        Me.btnFindCxAdd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCxAdd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCxAdd.PN_BorderRadius = 0
        Me.btnFindCxAdd.PN_BorderSize = 0
        Me.btnFindCxAdd.PN_Checked = False
        Me.btnFindCxAdd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCxAdd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCxAdd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCxAdd.PN_IsCheck = False
        Me.btnFindCxAdd.PN_Style = Nothing
        Me.btnFindCxAdd.Rotation = 0R
        Me.btnFindCxAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCxAdd.TabIndex = 4629
        Me.btnFindCxAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCxAdd.UseVisualStyleBackColor = False
        '
        'lblCaixaAdd
        '
        Me.lblCaixaAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCaixaAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixaAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixaAdd.ForeColor = System.Drawing.Color.Black
        Me.lblCaixaAdd.Location = New System.Drawing.Point(342, 160)
        Me.lblCaixaAdd.Name = "lblCaixaAdd"
        Me.lblCaixaAdd.Size = New System.Drawing.Size(277, 24)
        Me.lblCaixaAdd.TabIndex = 4628
        Me.lblCaixaAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCaixaAdd
        '
        Me.txtCaixaAdd.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixaAdd.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixaAdd.Location = New System.Drawing.Point(296, 160)
        Me.txtCaixaAdd.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixaAdd.MaxLength = 32767
        Me.txtCaixaAdd.MultiLineScroll = False
        Me.txtCaixaAdd.Name = "txtCaixaAdd"
        Me.txtCaixaAdd.Password = False
        Me.txtCaixaAdd.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixaAdd.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixaAdd.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCaixaAdd.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixaAdd.TabIndex = 4626
        Me.txtCaixaAdd.Text = "000"
        Me.txtCaixaAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(41, 45)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label31.Size = New System.Drawing.Size(391, 47)
        Me.Label31.TabIndex = 4624
        Me.Label31.Text = "Adicionar Lançamento"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Location = New System.Drawing.Point(0, -4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1011, 550)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "TabPage6"
        '
        'btnImprimirPC
        '
        Me.btnImprimirPC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImprimirPC.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImprimirPC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImprimirPC.FlatAppearance.BorderSize = 0
        Me.btnImprimirPC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImprimirPC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImprimirPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImprimirPC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImprimirPC.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimirPC.ForeColor = System.Drawing.Color.White
        Me.btnImprimirPC.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImprimirPC.IconColor = System.Drawing.Color.White
        Me.btnImprimirPC.IconSize = 24
        Me.btnImprimirPC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimirPC.Location = New System.Drawing.Point(855, 157)
        Me.btnImprimirPC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImprimirPC.Name = "btnImprimirPC"
        Me.btnImprimirPC.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImprimirPC.PN_BorderRadius = 4
        Me.btnImprimirPC.PN_BorderSize = 1
        Me.btnImprimirPC.PN_Checked = False
        Me.btnImprimirPC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImprimirPC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImprimirPC.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImprimirPC.PN_IsCheck = False
        Me.btnImprimirPC.PN_Style = "Primary"
        Me.btnImprimirPC.Rotation = 0R
        Me.btnImprimirPC.Size = New System.Drawing.Size(132, 38)
        Me.btnImprimirPC.TabIndex = 4645
        Me.btnImprimirPC.Text = "Imprimir"
        Me.btnImprimirPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimirPC.UseVisualStyleBackColor = False
        '
        'fDemonstrativoCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1201, 625)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fDemonstrativoCaixa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Demonstrativo de Caixa"
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.tabDem.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.grdCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.grdPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
