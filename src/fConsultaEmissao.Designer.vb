Partial Class fConsultaEmissao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConsultaEmissao))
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
        Me.lblCarregando = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboSituacao = New System.Windows.Forms.ComboBox()
        Me.tabFiltros = New SolviVo.PN_Tab()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.grdEmissao = New System.Windows.Forms.DataGridView()
        Me.coleId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleDataSaida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleNumeroDFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleCodOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleDescricaoOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleCodDest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChaveDFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescSefaz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEmitente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblValorTotalOp = New System.Windows.Forms.Label()
        Me.lblQtdOp = New System.Windows.Forms.Label()
        Me.btnEditar = New SolviVo.PN_BtnFA()
        Me.btnSegundaVia = New SolviVo.PN_BtnFA()
        Me.btnSituacao = New SolviVo.PN_BtnFA()
        Me.btnRetransmitir = New SolviVo.PN_BtnFA()
        Me.btnCancelar = New SolviVo.PN_BtnFA()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtNumDFe = New SolviVo.PN_Text()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblCNPJ = New System.Windows.Forms.Label()
        Me.txtECLocal = New SolviVo.PN_Text()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblECLocal = New System.Windows.Forms.Label()
        Me.btnFindECLocal = New SolviVo.PN_BtnFA()
        Me.PN_Text1 = New SolviVo.PN_Text()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboTipoDFe = New System.Windows.Forms.ComboBox()
        Me.txtCodProduto = New SolviVo.PN_Text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblProduto = New System.Windows.Forms.Label()
        Me.btnFindProduto = New SolviVo.PN_BtnFA()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.grdCST = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.grdCFOP = New System.Windows.Forms.DataGridView()
        Me.gCFOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gDescricaoGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gQtdVendas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lblTotCustoGrupo = New System.Windows.Forms.Label()
        Me.btnProdutosGp = New SolviVo.PN_BtnFA()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblQtdGrupos = New System.Windows.Forms.Label()
        Me.lblValorTotalG = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdGrupos = New System.Windows.Forms.DataGridView()
        Me.gCodigoGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gCodigoGrupoP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gQuantidadeP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gTotalVendaP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gTotCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblQtdProdutos = New System.Windows.Forms.Label()
        Me.lblValorTotalP = New System.Windows.Forms.Label()
        Me.txtGrupoInterno = New SolviVo.PN_Text()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblGrupoInterno = New System.Windows.Forms.Label()
        Me.btnFindGI = New SolviVo.PN_BtnFA()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.grdProdutos = New System.Windows.Forms.DataGridView()
        Me.pCodigoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDescricaoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pQtdProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCustoTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnFiltro = New SolviVo.PN_BtnFA()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblOperacao = New System.Windows.Forms.Label()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.dtEDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.dtEDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.btnFindOpF = New SolviVo.PN_BtnFA()
        Me.lblDestinatario = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnFindDest = New SolviVo.PN_BtnFA()
        Me.txtOpFiscal = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCPFDest = New SolviVo.PN_Text()
        Me.txtCodigoDest = New SolviVo.PN_Text()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnEstorno = New SolviVo.PN_BtnFA()
        Me.btnAImprimir = New SolviVo.PN_BtnFA()
        Me.btnAMovEst = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnACProdutos = New SolviVo.PN_BtnFA()
        Me.btnAGrupos = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnACFOP = New SolviVo.PN_BtnFA()
        Me.btnAGeral = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabFiltros.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdEmissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.grdCST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCFOP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grdGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblStatus.TabIndex = 204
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
        Me.btnFlutuar.IconChar = FontAwesome.Sharp.IconChar.ExternalLinkAlt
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
        Me.lblTitulo.Text = "Consulta de DF-e's"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.FileInvoiceDollar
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
        Me.pnlBody.Size = New System.Drawing.Size(995, 565)
        Me.pnlBody.TabIndex = 8
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(1, 1)
        Me.tabAbas.Location = New System.Drawing.Point(0, 0)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = False
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(995, 565)
        Me.tabAbas.TabIndex = 41
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.lblCarregando)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.cboSituacao)
        Me.TabPage1.Controls.Add(Me.tabFiltros)
        Me.TabPage1.Controls.Add(Me.btnFiltro)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.lblOperacao)
        Me.TabPage1.Controls.Add(Me.btnAtualizar)
        Me.TabPage1.Controls.Add(Me.dtEDataInicio)
        Me.TabPage1.Controls.Add(Me.dtEDataFinal)
        Me.TabPage1.Controls.Add(Me.btnFindOpF)
        Me.TabPage1.Controls.Add(Me.lblDestinatario)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.btnFindDest)
        Me.TabPage1.Controls.Add(Me.txtOpFiscal)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtCPFDest)
        Me.TabPage1.Controls.Add(Me.txtCodigoDest)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(995, 569)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'lblCarregando
        '
        Me.lblCarregando.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarregando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblCarregando.Location = New System.Drawing.Point(312, 255)
        Me.lblCarregando.Name = "lblCarregando"
        Me.lblCarregando.Padding = New System.Windows.Forms.Padding(60, 0, 0, 0)
        Me.lblCarregando.Size = New System.Drawing.Size(370, 59)
        Me.lblCarregando.TabIndex = 4671
        Me.lblCarregando.Tag = ""
        Me.lblCarregando.Text = "Carregando.."
        Me.lblCarregando.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarregando.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(196, 38)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 4670
        Me.Label5.Text = "Situação"
        '
        'cboSituacao
        '
        Me.cboSituacao.BackColor = System.Drawing.Color.White
        Me.cboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSituacao.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboSituacao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSituacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboSituacao.FormattingEnabled = True
        Me.cboSituacao.Location = New System.Drawing.Point(199, 55)
        Me.cboSituacao.Margin = New System.Windows.Forms.Padding(2)
        Me.cboSituacao.Name = "cboSituacao"
        Me.cboSituacao.Size = New System.Drawing.Size(138, 25)
        Me.cboSituacao.TabIndex = 4669
        '
        'tabFiltros
        '
        Me.tabFiltros.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabFiltros.Controls.Add(Me.TabPage3)
        Me.tabFiltros.Controls.Add(Me.TabPage4)
        Me.tabFiltros.Controls.Add(Me.TabPage5)
        Me.tabFiltros.Controls.Add(Me.TabPage6)
        Me.tabFiltros.Controls.Add(Me.TabPage7)
        Me.tabFiltros.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabFiltros.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabFiltros.Location = New System.Drawing.Point(0, 158)
        Me.tabFiltros.Name = "tabFiltros"
        Me.tabFiltros.PN_MostraAbas = True
        Me.tabFiltros.SelectedIndex = 0
        Me.tabFiltros.Size = New System.Drawing.Size(995, 411)
        Me.tabFiltros.TabIndex = 4668
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.grdEmissao)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(995, 396)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "TabPage3"
        '
        'grdEmissao
        '
        Me.grdEmissao.AllowUserToAddRows = False
        Me.grdEmissao.AllowUserToDeleteRows = False
        Me.grdEmissao.AllowUserToResizeRows = False
        Me.grdEmissao.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdEmissao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdEmissao.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdEmissao.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEmissao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdEmissao.ColumnHeadersHeight = 35
        Me.grdEmissao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdEmissao.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coleId, Me.coleDataSaida, Me.coleTipo, Me.coleNumeroDFe, Me.coleSituacao, Me.coleCodOp, Me.coleDescricaoOp, Me.coleCodDest, Me.coleDestinatario, Me.coleTotal, Me.colChaveDFe, Me.colDescSefaz, Me.colEmitente})
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEmissao.DefaultCellStyle = DataGridViewCellStyle66
        Me.grdEmissao.EnableHeadersVisualStyles = False
        Me.grdEmissao.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdEmissao.Location = New System.Drawing.Point(16, 15)
        Me.grdEmissao.MultiSelect = False
        Me.grdEmissao.Name = "grdEmissao"
        Me.grdEmissao.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEmissao.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.grdEmissao.RowHeadersVisible = False
        Me.grdEmissao.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.grdEmissao.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.grdEmissao.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEmissao.RowTemplate.Height = 28
        Me.grdEmissao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdEmissao.ShowEditingIcon = False
        Me.grdEmissao.Size = New System.Drawing.Size(955, 319)
        Me.grdEmissao.TabIndex = 4643
        '
        'coleId
        '
        Me.coleId.DataPropertyName = "Id"
        Me.coleId.HeaderText = "Id"
        Me.coleId.Name = "coleId"
        Me.coleId.ReadOnly = True
        Me.coleId.Visible = False
        '
        'coleDataSaida
        '
        Me.coleDataSaida.DataPropertyName = "DataOperacao"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Format = "g"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.coleDataSaida.DefaultCellStyle = DataGridViewCellStyle35
        Me.coleDataSaida.HeaderText = "Data Operação"
        Me.coleDataSaida.Name = "coleDataSaida"
        Me.coleDataSaida.ReadOnly = True
        Me.coleDataSaida.Width = 160
        '
        'coleTipo
        '
        Me.coleTipo.DataPropertyName = "TipoDFe"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coleTipo.DefaultCellStyle = DataGridViewCellStyle47
        Me.coleTipo.HeaderText = "Tipo"
        Me.coleTipo.Name = "coleTipo"
        Me.coleTipo.ReadOnly = True
        Me.coleTipo.Width = 60
        '
        'coleNumeroDFe
        '
        Me.coleNumeroDFe.DataPropertyName = "NumeroDFe"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coleNumeroDFe.DefaultCellStyle = DataGridViewCellStyle48
        Me.coleNumeroDFe.HeaderText = "Número"
        Me.coleNumeroDFe.Name = "coleNumeroDFe"
        Me.coleNumeroDFe.ReadOnly = True
        Me.coleNumeroDFe.Width = 80
        '
        'coleSituacao
        '
        Me.coleSituacao.DataPropertyName = "Situacao"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coleSituacao.DefaultCellStyle = DataGridViewCellStyle57
        Me.coleSituacao.HeaderText = "Situação"
        Me.coleSituacao.Name = "coleSituacao"
        Me.coleSituacao.ReadOnly = True
        Me.coleSituacao.Width = 120
        '
        'coleCodOp
        '
        Me.coleCodOp.DataPropertyName = "CodigoOperacao"
        Me.coleCodOp.HeaderText = "Código Operação"
        Me.coleCodOp.Name = "coleCodOp"
        Me.coleCodOp.ReadOnly = True
        Me.coleCodOp.Visible = False
        '
        'coleDescricaoOp
        '
        Me.coleDescricaoOp.DataPropertyName = "DescricaoOp"
        Me.coleDescricaoOp.HeaderText = "Natureza da Operação"
        Me.coleDescricaoOp.Name = "coleDescricaoOp"
        Me.coleDescricaoOp.ReadOnly = True
        Me.coleDescricaoOp.Width = 170
        '
        'coleCodDest
        '
        Me.coleCodDest.DataPropertyName = "CodigoDestinatario"
        Me.coleCodDest.HeaderText = "Código Destinatário"
        Me.coleCodDest.Name = "coleCodDest"
        Me.coleCodDest.ReadOnly = True
        Me.coleCodDest.Visible = False
        '
        'coleDestinatario
        '
        Me.coleDestinatario.DataPropertyName = "Destinatario"
        Me.coleDestinatario.HeaderText = "Destinatário"
        Me.coleDestinatario.Name = "coleDestinatario"
        Me.coleDestinatario.ReadOnly = True
        Me.coleDestinatario.Width = 220
        '
        'coleTotal
        '
        Me.coleTotal.DataPropertyName = "TotalNotaFiscal"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Format = "N2"
        Me.coleTotal.DefaultCellStyle = DataGridViewCellStyle58
        Me.coleTotal.HeaderText = "Total DF-e"
        Me.coleTotal.Name = "coleTotal"
        Me.coleTotal.ReadOnly = True
        Me.coleTotal.Width = 120
        '
        'colChaveDFe
        '
        Me.colChaveDFe.DataPropertyName = "ChaveDFe"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colChaveDFe.DefaultCellStyle = DataGridViewCellStyle62
        Me.colChaveDFe.HeaderText = "Chave"
        Me.colChaveDFe.Name = "colChaveDFe"
        Me.colChaveDFe.ReadOnly = True
        Me.colChaveDFe.Width = 440
        '
        'colDescSefaz
        '
        Me.colDescSefaz.DataPropertyName = "DescricaoRetornoSEFAZ"
        Me.colDescSefaz.HeaderText = "Retorno Sefaz"
        Me.colDescSefaz.Name = "colDescSefaz"
        Me.colDescSefaz.ReadOnly = True
        Me.colDescSefaz.Width = 750
        '
        'colEmitente
        '
        Me.colEmitente.DataPropertyName = "CodigoLoja"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colEmitente.DefaultCellStyle = DataGridViewCellStyle65
        Me.colEmitente.HeaderText = "Emitente"
        Me.colEmitente.Name = "colEmitente"
        Me.colEmitente.ReadOnly = True
        Me.colEmitente.Visible = False
        Me.colEmitente.Width = 180
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblValorTotalOp)
        Me.Panel1.Controls.Add(Me.lblQtdOp)
        Me.Panel1.Controls.Add(Me.btnEditar)
        Me.Panel1.Controls.Add(Me.btnSegundaVia)
        Me.Panel1.Controls.Add(Me.btnSituacao)
        Me.Panel1.Controls.Add(Me.btnRetransmitir)
        Me.Panel1.Controls.Add(Me.btnCancelar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 327)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(995, 69)
        Me.Panel1.TabIndex = 4666
        '
        'lblValorTotalOp
        '
        Me.lblValorTotalOp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblValorTotalOp.BackColor = System.Drawing.Color.Transparent
        Me.lblValorTotalOp.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorTotalOp.ForeColor = System.Drawing.Color.Black
        Me.lblValorTotalOp.Location = New System.Drawing.Point(786, 28)
        Me.lblValorTotalOp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorTotalOp.Name = "lblValorTotalOp"
        Me.lblValorTotalOp.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorTotalOp.Size = New System.Drawing.Size(176, 26)
        Me.lblValorTotalOp.TabIndex = 4671
        Me.lblValorTotalOp.Text = "0,00"
        Me.lblValorTotalOp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQtdOp
        '
        Me.lblQtdOp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQtdOp.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdOp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdOp.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdOp.Location = New System.Drawing.Point(783, 4)
        Me.lblQtdOp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdOp.Name = "lblQtdOp"
        Me.lblQtdOp.Size = New System.Drawing.Size(179, 24)
        Me.lblQtdOp.TabIndex = 4672
        Me.lblQtdOp.Text = ".."
        Me.lblQtdOp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEditar
        '
        Me.btnEditar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEditar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEditar.FlatAppearance.BorderSize = 0
        Me.btnEditar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEditar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnEditar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEditar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.ForeColor = System.Drawing.Color.White
        Me.btnEditar.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnEditar.IconColor = System.Drawing.Color.White
        Me.btnEditar.IconSize = 24
        Me.btnEditar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEditar.Location = New System.Drawing.Point(20, 16)
        Me.btnEditar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEditar.PN_BorderRadius = 4
        Me.btnEditar.PN_BorderSize = 1
        Me.btnEditar.PN_Checked = False
        Me.btnEditar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEditar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEditar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEditar.PN_IsCheck = False
        Me.btnEditar.PN_Style = "Info"
        Me.btnEditar.Rotation = 0R
        Me.btnEditar.Size = New System.Drawing.Size(132, 38)
        Me.btnEditar.TabIndex = 4658
        Me.btnEditar.Text = "Editar"
        Me.btnEditar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEditar.UseVisualStyleBackColor = False
        Me.btnEditar.Visible = False
        '
        'btnSegundaVia
        '
        Me.btnSegundaVia.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSegundaVia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnSegundaVia.FlatAppearance.BorderSize = 0
        Me.btnSegundaVia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnSegundaVia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.btnSegundaVia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSegundaVia.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSegundaVia.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSegundaVia.ForeColor = System.Drawing.Color.White
        Me.btnSegundaVia.IconChar = FontAwesome.Sharp.IconChar.Clone
        Me.btnSegundaVia.IconColor = System.Drawing.Color.White
        Me.btnSegundaVia.IconSize = 24
        Me.btnSegundaVia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSegundaVia.Location = New System.Drawing.Point(642, 16)
        Me.btnSegundaVia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSegundaVia.Name = "btnSegundaVia"
        Me.btnSegundaVia.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnSegundaVia.PN_BorderRadius = 4
        Me.btnSegundaVia.PN_BorderSize = 1
        Me.btnSegundaVia.PN_Checked = False
        Me.btnSegundaVia.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSegundaVia.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSegundaVia.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnSegundaVia.PN_IsCheck = False
        Me.btnSegundaVia.PN_Style = "Primary"
        Me.btnSegundaVia.Rotation = 0R
        Me.btnSegundaVia.Size = New System.Drawing.Size(132, 38)
        Me.btnSegundaVia.TabIndex = 4655
        Me.btnSegundaVia.Text = "2ª Via"
        Me.btnSegundaVia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSegundaVia.UseVisualStyleBackColor = False
        '
        'btnSituacao
        '
        Me.btnSituacao.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSituacao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnSituacao.FlatAppearance.BorderSize = 0
        Me.btnSituacao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnSituacao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.btnSituacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSituacao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSituacao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSituacao.ForeColor = System.Drawing.Color.White
        Me.btnSituacao.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnSituacao.IconColor = System.Drawing.Color.White
        Me.btnSituacao.IconSize = 24
        Me.btnSituacao.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSituacao.Location = New System.Drawing.Point(184, 16)
        Me.btnSituacao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSituacao.Name = "btnSituacao"
        Me.btnSituacao.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnSituacao.PN_BorderRadius = 4
        Me.btnSituacao.PN_BorderSize = 1
        Me.btnSituacao.PN_Checked = False
        Me.btnSituacao.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSituacao.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSituacao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnSituacao.PN_IsCheck = False
        Me.btnSituacao.PN_Style = "Primary"
        Me.btnSituacao.Rotation = 0R
        Me.btnSituacao.Size = New System.Drawing.Size(132, 38)
        Me.btnSituacao.TabIndex = 4655
        Me.btnSituacao.Text = "Situação"
        Me.btnSituacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSituacao.UseVisualStyleBackColor = False
        '
        'btnRetransmitir
        '
        Me.btnRetransmitir.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnRetransmitir.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnRetransmitir.FlatAppearance.BorderSize = 0
        Me.btnRetransmitir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnRetransmitir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnRetransmitir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRetransmitir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRetransmitir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetransmitir.ForeColor = System.Drawing.Color.White
        Me.btnRetransmitir.IconChar = FontAwesome.Sharp.IconChar.Share
        Me.btnRetransmitir.IconColor = System.Drawing.Color.White
        Me.btnRetransmitir.IconSize = 24
        Me.btnRetransmitir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRetransmitir.Location = New System.Drawing.Point(324, 16)
        Me.btnRetransmitir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRetransmitir.Name = "btnRetransmitir"
        Me.btnRetransmitir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnRetransmitir.PN_BorderRadius = 4
        Me.btnRetransmitir.PN_BorderSize = 1
        Me.btnRetransmitir.PN_Checked = False
        Me.btnRetransmitir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnRetransmitir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnRetransmitir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRetransmitir.PN_IsCheck = False
        Me.btnRetransmitir.PN_Style = "Success"
        Me.btnRetransmitir.Rotation = 0R
        Me.btnRetransmitir.Size = New System.Drawing.Size(132, 38)
        Me.btnRetransmitir.TabIndex = 4654
        Me.btnRetransmitir.Text = "Retransmitir"
        Me.btnRetransmitir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRetransmitir.UseVisualStyleBackColor = False
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnCancelar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnCancelar.FlatAppearance.BorderSize = 0
        Me.btnCancelar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnCancelar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCancelar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.ForeColor = System.Drawing.Color.White
        Me.btnCancelar.IconChar = FontAwesome.Sharp.IconChar.Ban
        Me.btnCancelar.IconColor = System.Drawing.Color.White
        Me.btnCancelar.IconSize = 24
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.Location = New System.Drawing.Point(484, 16)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCancelar.PN_BorderRadius = 4
        Me.btnCancelar.PN_BorderSize = 1
        Me.btnCancelar.PN_Checked = False
        Me.btnCancelar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCancelar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCancelar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCancelar.PN_IsCheck = False
        Me.btnCancelar.PN_Style = "Danger"
        Me.btnCancelar.Rotation = 0R
        Me.btnCancelar.Size = New System.Drawing.Size(132, 38)
        Me.btnCancelar.TabIndex = 4656
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancelar.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.txtNumDFe)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.lblCNPJ)
        Me.TabPage4.Controls.Add(Me.txtECLocal)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.lblECLocal)
        Me.TabPage4.Controls.Add(Me.btnFindECLocal)
        Me.TabPage4.Controls.Add(Me.PN_Text1)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.cboTipoDFe)
        Me.TabPage4.Controls.Add(Me.txtCodProduto)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.lblProduto)
        Me.TabPage4.Controls.Add(Me.btnFindProduto)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(995, 396)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "TabPage4"
        '
        'txtNumDFe
        '
        Me.txtNumDFe.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNumDFe.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumDFe.Location = New System.Drawing.Point(95, 174)
        Me.txtNumDFe.Margin = New System.Windows.Forms.Padding(6)
        Me.txtNumDFe.MaxLength = 32767
        Me.txtNumDFe.MultiLineScroll = False
        Me.txtNumDFe.Name = "txtNumDFe"
        Me.txtNumDFe.Password = False
        Me.txtNumDFe.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtNumDFe.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtNumDFe.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtNumDFe.ReadOnly2 = False
        Me.txtNumDFe.Size = New System.Drawing.Size(80, 24)
        Me.txtNumDFe.TabIndex = 4672
        Me.txtNumDFe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(92, 157)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 15)
        Me.Label15.TabIndex = 4673
        Me.Label15.Text = "Nº DF-e"
        '
        'lblCNPJ
        '
        Me.lblCNPJ.BackColor = System.Drawing.Color.Transparent
        Me.lblCNPJ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCNPJ.ForeColor = System.Drawing.Color.DimGray
        Me.lblCNPJ.Location = New System.Drawing.Point(430, 157)
        Me.lblCNPJ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCNPJ.Name = "lblCNPJ"
        Me.lblCNPJ.Size = New System.Drawing.Size(129, 15)
        Me.lblCNPJ.TabIndex = 4671
        Me.lblCNPJ.Text = "-"
        Me.lblCNPJ.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCNPJ.Visible = False
        '
        'txtECLocal
        '
        Me.txtECLocal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtECLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECLocal.Location = New System.Drawing.Point(246, 174)
        Me.txtECLocal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtECLocal.MaxLength = 32767
        Me.txtECLocal.MultiLineScroll = False
        Me.txtECLocal.Name = "txtECLocal"
        Me.txtECLocal.Password = False
        Me.txtECLocal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtECLocal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtECLocal.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtECLocal.ReadOnly2 = False
        Me.txtECLocal.Size = New System.Drawing.Size(58, 24)
        Me.txtECLocal.TabIndex = 4670
        Me.txtECLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtECLocal.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(243, 157)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 15)
        Me.Label14.TabIndex = 4667
        Me.Label14.Text = "Local / Emitente"
        Me.Label14.Visible = False
        '
        'lblECLocal
        '
        Me.lblECLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblECLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblECLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblECLocal.ForeColor = System.Drawing.Color.Black
        Me.lblECLocal.Location = New System.Drawing.Point(305, 174)
        Me.lblECLocal.Name = "lblECLocal"
        Me.lblECLocal.Size = New System.Drawing.Size(254, 24)
        Me.lblECLocal.TabIndex = 4668
        Me.lblECLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblECLocal.Visible = False
        '
        'btnFindECLocal
        '
        Me.btnFindECLocal.BackColor = System.Drawing.Color.Transparent
        Me.btnFindECLocal.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindECLocal.FlatAppearance.BorderSize = 0
        Me.btnFindECLocal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindECLocal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindECLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindECLocal.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindECLocal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindECLocal.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindECLocal.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindECLocal.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindECLocal.IconSize = 24
        Me.btnFindECLocal.Location = New System.Drawing.Point(562, 168)
        Me.btnFindECLocal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindECLocal.Name = "btnFindECLocal"
        Me.btnFindECLocal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindECLocal.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindECLocal.PN_BorderRadius = 0
        Me.btnFindECLocal.PN_BorderSize = 0
        Me.btnFindECLocal.PN_Checked = False
        Me.btnFindECLocal.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindECLocal.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindECLocal.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindECLocal.PN_IsCheck = False
        Me.btnFindECLocal.PN_Style = Nothing
        Me.btnFindECLocal.Rotation = 0R
        Me.btnFindECLocal.Size = New System.Drawing.Size(30, 30)
        Me.btnFindECLocal.TabIndex = 4669
        Me.btnFindECLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindECLocal.UseVisualStyleBackColor = False
        Me.btnFindECLocal.Visible = False
        '
        'PN_Text1
        '
        Me.PN_Text1.BackColor = System.Drawing.Color.Gainsboro
        Me.PN_Text1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_Text1.Location = New System.Drawing.Point(181, 174)
        Me.PN_Text1.Margin = New System.Windows.Forms.Padding(6)
        Me.PN_Text1.MaxLength = 32767
        Me.PN_Text1.MultiLineScroll = False
        Me.PN_Text1.Name = "PN_Text1"
        Me.PN_Text1.Password = False
        Me.PN_Text1.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.PN_Text1.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.PN_Text1.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.PN_Text1.ReadOnly2 = False
        Me.PN_Text1.Size = New System.Drawing.Size(59, 24)
        Me.PN_Text1.TabIndex = 4665
        Me.PN_Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PN_Text1.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(178, 157)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 15)
        Me.Label7.TabIndex = 4666
        Me.Label7.Text = "CFOP"
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 28)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label6.Size = New System.Drawing.Size(223, 41)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Filtros Avançados"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(69, 93)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 4664
        Me.Label4.Text = "Tipo DF-e"
        '
        'cboTipoDFe
        '
        Me.cboTipoDFe.BackColor = System.Drawing.Color.White
        Me.cboTipoDFe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDFe.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboTipoDFe.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDFe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipoDFe.FormattingEnabled = True
        Me.cboTipoDFe.Items.AddRange(New Object() {"Sem cobrança", "                  5,00", "                10,00"})
        Me.cboTipoDFe.Location = New System.Drawing.Point(72, 111)
        Me.cboTipoDFe.Margin = New System.Windows.Forms.Padding(2)
        Me.cboTipoDFe.Name = "cboTipoDFe"
        Me.cboTipoDFe.Size = New System.Drawing.Size(138, 25)
        Me.cboTipoDFe.TabIndex = 4663
        '
        'txtCodProduto
        '
        Me.txtCodProduto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodProduto.Location = New System.Drawing.Point(246, 110)
        Me.txtCodProduto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodProduto.MaxLength = 32767
        Me.txtCodProduto.MultiLineScroll = False
        Me.txtCodProduto.Name = "txtCodProduto"
        Me.txtCodProduto.Password = False
        Me.txtCodProduto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodProduto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodProduto.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCodProduto.ReadOnly2 = False
        Me.txtCodProduto.Size = New System.Drawing.Size(59, 24)
        Me.txtCodProduto.TabIndex = 4655
        Me.txtCodProduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(243, 93)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 4656
        Me.Label1.Text = "Produto"
        '
        'lblProduto
        '
        Me.lblProduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblProduto.ForeColor = System.Drawing.Color.Black
        Me.lblProduto.Location = New System.Drawing.Point(308, 110)
        Me.lblProduto.Name = "lblProduto"
        Me.lblProduto.Size = New System.Drawing.Size(251, 24)
        Me.lblProduto.TabIndex = 4657
        Me.lblProduto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindProduto
        '
        Me.btnFindProduto.BackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindProduto.FlatAppearance.BorderSize = 0
        Me.btnFindProduto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindProduto.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindProduto.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindProduto.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindProduto.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindProduto.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindProduto.IconSize = 24
        Me.btnFindProduto.Location = New System.Drawing.Point(562, 104)
        Me.btnFindProduto.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindProduto.Name = "btnFindProduto"
        Me.btnFindProduto.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindProduto.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.PN_BorderRadius = 0
        Me.btnFindProduto.PN_BorderSize = 0
        Me.btnFindProduto.PN_Checked = False
        Me.btnFindProduto.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindProduto.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindProduto.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindProduto.PN_IsCheck = False
        Me.btnFindProduto.PN_Style = Nothing
        Me.btnFindProduto.Rotation = 0R
        Me.btnFindProduto.Size = New System.Drawing.Size(30, 30)
        Me.btnFindProduto.TabIndex = 4658
        Me.btnFindProduto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindProduto.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.grdCST)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.grdCFOP)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(995, 396)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "TabPage5"
        '
        'grdCST
        '
        Me.grdCST.AllowUserToAddRows = False
        Me.grdCST.AllowUserToOrderColumns = True
        Me.grdCST.AllowUserToResizeRows = False
        Me.grdCST.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdCST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCST.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCST.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCST.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle81
        Me.grdCST.ColumnHeadersHeight = 35
        Me.grdCST.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCST.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle82.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCST.DefaultCellStyle = DataGridViewCellStyle82
        Me.grdCST.EnableHeadersVisualStyles = False
        Me.grdCST.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdCST.Location = New System.Drawing.Point(461, 72)
        Me.grdCST.MultiSelect = False
        Me.grdCST.Name = "grdCST"
        Me.grdCST.ReadOnly = True
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCST.RowHeadersDefaultCellStyle = DataGridViewCellStyle83
        Me.grdCST.RowHeadersVisible = False
        Me.grdCST.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle84.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCST.RowsDefaultCellStyle = DataGridViewCellStyle84
        Me.grdCST.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCST.RowTemplate.Height = 28
        Me.grdCST.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCST.ShowEditingIcon = False
        Me.grdCST.Size = New System.Drawing.Size(305, 301)
        Me.grdCST.TabIndex = 4632
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CST_ICMS"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CST"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 140
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DescricaoGrupo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "QtdVendasG"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridViewTextBoxColumn3.HeaderText = "Quantidade"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TotCST"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle86.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridViewTextBoxColumn4.HeaderText = "Valor Total"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(17, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label8.Size = New System.Drawing.Size(143, 34)
        Me.Label8.TabIndex = 4631
        Me.Label8.Text = "Por CFOP/CST"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdCFOP
        '
        Me.grdCFOP.AllowUserToAddRows = False
        Me.grdCFOP.AllowUserToOrderColumns = True
        Me.grdCFOP.AllowUserToResizeRows = False
        Me.grdCFOP.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdCFOP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCFOP.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCFOP.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCFOP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle87
        Me.grdCFOP.ColumnHeadersHeight = 35
        Me.grdCFOP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCFOP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.gCFOP, Me.gDescricaoGrupo, Me.gQtdVendas, Me.gValorTotal})
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCFOP.DefaultCellStyle = DataGridViewCellStyle88
        Me.grdCFOP.EnableHeadersVisualStyles = False
        Me.grdCFOP.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdCFOP.Location = New System.Drawing.Point(90, 72)
        Me.grdCFOP.MultiSelect = False
        Me.grdCFOP.Name = "grdCFOP"
        Me.grdCFOP.ReadOnly = True
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCFOP.RowHeadersDefaultCellStyle = DataGridViewCellStyle89
        Me.grdCFOP.RowHeadersVisible = False
        Me.grdCFOP.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle90.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCFOP.RowsDefaultCellStyle = DataGridViewCellStyle90
        Me.grdCFOP.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCFOP.RowTemplate.Height = 28
        Me.grdCFOP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCFOP.ShowEditingIcon = False
        Me.grdCFOP.Size = New System.Drawing.Size(305, 301)
        Me.grdCFOP.TabIndex = 4630
        '
        'gCFOP
        '
        Me.gCFOP.DataPropertyName = "CFOP"
        Me.gCFOP.HeaderText = "CFOP"
        Me.gCFOP.Name = "gCFOP"
        Me.gCFOP.ReadOnly = True
        Me.gCFOP.Width = 140
        '
        'gDescricaoGrupo
        '
        Me.gDescricaoGrupo.DataPropertyName = "DescricaoGrupo"
        Me.gDescricaoGrupo.HeaderText = "Descrição"
        Me.gDescricaoGrupo.Name = "gDescricaoGrupo"
        Me.gDescricaoGrupo.ReadOnly = True
        Me.gDescricaoGrupo.Visible = False
        Me.gDescricaoGrupo.Width = 250
        '
        'gQtdVendas
        '
        Me.gQtdVendas.DataPropertyName = "QtdVendasG"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.gQtdVendas.DefaultCellStyle = DataGridViewCellStyle91
        Me.gQtdVendas.HeaderText = "Quantidade"
        Me.gQtdVendas.Name = "gQtdVendas"
        Me.gQtdVendas.ReadOnly = True
        Me.gQtdVendas.Visible = False
        Me.gQtdVendas.Width = 80
        '
        'gValorTotal
        '
        Me.gValorTotal.DataPropertyName = "TotCFOP"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle92.Format = "N2"
        Me.gValorTotal.DefaultCellStyle = DataGridViewCellStyle92
        Me.gValorTotal.HeaderText = "Valor Total"
        Me.gValorTotal.Name = "gValorTotal"
        Me.gValorTotal.ReadOnly = True
        Me.gValorTotal.Width = 140
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Controls.Add(Me.lblTotCustoGrupo)
        Me.TabPage6.Controls.Add(Me.btnProdutosGp)
        Me.TabPage6.Controls.Add(Me.Panel2)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.grdGrupos)
        Me.TabPage6.Location = New System.Drawing.Point(0, -4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(995, 396)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "TabPage6"
        '
        'lblTotCustoGrupo
        '
        Me.lblTotCustoGrupo.BackColor = System.Drawing.Color.Transparent
        Me.lblTotCustoGrupo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCustoGrupo.ForeColor = System.Drawing.Color.DimGray
        Me.lblTotCustoGrupo.Location = New System.Drawing.Point(519, 354)
        Me.lblTotCustoGrupo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotCustoGrupo.Name = "lblTotCustoGrupo"
        Me.lblTotCustoGrupo.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotCustoGrupo.Size = New System.Drawing.Size(245, 21)
        Me.lblTotCustoGrupo.TabIndex = 4665
        Me.lblTotCustoGrupo.Text = "0,00"
        Me.lblTotCustoGrupo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnProdutosGp
        '
        Me.btnProdutosGp.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProdutosGp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProdutosGp.FlatAppearance.BorderSize = 0
        Me.btnProdutosGp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProdutosGp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnProdutosGp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProdutosGp.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProdutosGp.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProdutosGp.ForeColor = System.Drawing.Color.White
        Me.btnProdutosGp.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnProdutosGp.IconColor = System.Drawing.Color.White
        Me.btnProdutosGp.IconSize = 24
        Me.btnProdutosGp.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProdutosGp.Location = New System.Drawing.Point(815, 77)
        Me.btnProdutosGp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProdutosGp.Name = "btnProdutosGp"
        Me.btnProdutosGp.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnProdutosGp.PN_BorderRadius = 4
        Me.btnProdutosGp.PN_BorderSize = 1
        Me.btnProdutosGp.PN_Checked = False
        Me.btnProdutosGp.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnProdutosGp.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnProdutosGp.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnProdutosGp.PN_IsCheck = False
        Me.btnProdutosGp.PN_Style = Nothing
        Me.btnProdutosGp.Rotation = 0R
        Me.btnProdutosGp.Size = New System.Drawing.Size(132, 38)
        Me.btnProdutosGp.TabIndex = 4664
        Me.btnProdutosGp.Text = "Produtos"
        Me.btnProdutosGp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdutosGp.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblQtdGrupos)
        Me.Panel2.Controls.Add(Me.lblValorTotalG)
        Me.Panel2.Location = New System.Drawing.Point(380, 325)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(396, 32)
        Me.Panel2.TabIndex = 4663
        '
        'lblQtdGrupos
        '
        Me.lblQtdGrupos.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdGrupos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdGrupos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdGrupos.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdGrupos.Location = New System.Drawing.Point(0, 0)
        Me.lblQtdGrupos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdGrupos.Name = "lblQtdGrupos"
        Me.lblQtdGrupos.Size = New System.Drawing.Size(355, 32)
        Me.lblQtdGrupos.TabIndex = 4631
        Me.lblQtdGrupos.Text = ".."
        Me.lblQtdGrupos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorTotalG
        '
        Me.lblValorTotalG.AutoSize = True
        Me.lblValorTotalG.BackColor = System.Drawing.Color.Transparent
        Me.lblValorTotalG.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblValorTotalG.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorTotalG.ForeColor = System.Drawing.Color.Black
        Me.lblValorTotalG.Location = New System.Drawing.Point(355, 0)
        Me.lblValorTotalG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorTotalG.Name = "lblValorTotalG"
        Me.lblValorTotalG.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorTotalG.Size = New System.Drawing.Size(41, 26)
        Me.lblValorTotalG.TabIndex = 4630
        Me.lblValorTotalG.Text = "0,00"
        Me.lblValorTotalG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(48, 26)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(188, 34)
        Me.Label9.TabIndex = 4662
        Me.Label9.Text = "Grupo de Produtos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdGrupos
        '
        Me.grdGrupos.AllowUserToAddRows = False
        Me.grdGrupos.AllowUserToOrderColumns = True
        Me.grdGrupos.AllowUserToResizeRows = False
        Me.grdGrupos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdGrupos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdGrupos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdGrupos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdGrupos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle93
        Me.grdGrupos.ColumnHeadersHeight = 35
        Me.grdGrupos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdGrupos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.gCodigoGrupo, Me.gCodigoGrupoP, Me.gQuantidadeP, Me.gTotalVendaP, Me.gTotCusto})
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdGrupos.DefaultCellStyle = DataGridViewCellStyle94
        Me.grdGrupos.EnableHeadersVisualStyles = False
        Me.grdGrupos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdGrupos.Location = New System.Drawing.Point(53, 77)
        Me.grdGrupos.MultiSelect = False
        Me.grdGrupos.Name = "grdGrupos"
        Me.grdGrupos.ReadOnly = True
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle95.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdGrupos.RowHeadersDefaultCellStyle = DataGridViewCellStyle95
        Me.grdGrupos.RowHeadersVisible = False
        Me.grdGrupos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle96.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle96.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.Color.Black
        Me.grdGrupos.RowsDefaultCellStyle = DataGridViewCellStyle96
        Me.grdGrupos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdGrupos.RowTemplate.Height = 28
        Me.grdGrupos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdGrupos.ShowEditingIcon = False
        Me.grdGrupos.Size = New System.Drawing.Size(750, 236)
        Me.grdGrupos.TabIndex = 4661
        '
        'gCodigoGrupo
        '
        Me.gCodigoGrupo.DataPropertyName = "CodigoGrupo"
        Me.gCodigoGrupo.HeaderText = "Código"
        Me.gCodigoGrupo.Name = "gCodigoGrupo"
        Me.gCodigoGrupo.ReadOnly = True
        Me.gCodigoGrupo.Width = 140
        '
        'gCodigoGrupoP
        '
        Me.gCodigoGrupoP.DataPropertyName = "DescricaoGrupo"
        Me.gCodigoGrupoP.HeaderText = "Descrição"
        Me.gCodigoGrupoP.Name = "gCodigoGrupoP"
        Me.gCodigoGrupoP.ReadOnly = True
        Me.gCodigoGrupoP.Width = 370
        '
        'gQuantidadeP
        '
        Me.gQuantidadeP.DataPropertyName = "QtdVendasG"
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.gQuantidadeP.DefaultCellStyle = DataGridViewCellStyle97
        Me.gQuantidadeP.HeaderText = "Quantidade"
        Me.gQuantidadeP.Name = "gQuantidadeP"
        Me.gQuantidadeP.ReadOnly = True
        Me.gQuantidadeP.Width = 80
        '
        'gTotalVendaP
        '
        Me.gTotalVendaP.DataPropertyName = "TotalVendasG"
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle98.Format = "N2"
        Me.gTotalVendaP.DefaultCellStyle = DataGridViewCellStyle98
        Me.gTotalVendaP.HeaderText = "Valor Total"
        Me.gTotalVendaP.Name = "gTotalVendaP"
        Me.gTotalVendaP.ReadOnly = True
        Me.gTotalVendaP.Width = 140
        '
        'gTotCusto
        '
        Me.gTotCusto.DataPropertyName = "TotCusto"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle99.Format = "N2"
        Me.gTotCusto.DefaultCellStyle = DataGridViewCellStyle99
        Me.gTotCusto.HeaderText = "Custo"
        Me.gTotCusto.Name = "gTotCusto"
        Me.gTotCusto.ReadOnly = True
        Me.gTotCusto.Visible = False
        Me.gTotCusto.Width = 140
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.Panel3)
        Me.TabPage7.Controls.Add(Me.txtGrupoInterno)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Controls.Add(Me.lblGrupoInterno)
        Me.TabPage7.Controls.Add(Me.btnFindGI)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.grdProdutos)
        Me.TabPage7.Location = New System.Drawing.Point(0, -4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(995, 396)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "TabPage7"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblQtdProdutos)
        Me.Panel3.Controls.Add(Me.lblValorTotalP)
        Me.Panel3.Location = New System.Drawing.Point(443, 357)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(396, 32)
        Me.Panel3.TabIndex = 4645
        '
        'lblQtdProdutos
        '
        Me.lblQtdProdutos.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdProdutos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdProdutos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdProdutos.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdProdutos.Location = New System.Drawing.Point(0, 0)
        Me.lblQtdProdutos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdProdutos.Name = "lblQtdProdutos"
        Me.lblQtdProdutos.Size = New System.Drawing.Size(355, 32)
        Me.lblQtdProdutos.TabIndex = 4633
        Me.lblQtdProdutos.Text = ".."
        Me.lblQtdProdutos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorTotalP
        '
        Me.lblValorTotalP.AutoSize = True
        Me.lblValorTotalP.BackColor = System.Drawing.Color.Transparent
        Me.lblValorTotalP.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblValorTotalP.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorTotalP.ForeColor = System.Drawing.Color.Black
        Me.lblValorTotalP.Location = New System.Drawing.Point(355, 0)
        Me.lblValorTotalP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorTotalP.Name = "lblValorTotalP"
        Me.lblValorTotalP.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorTotalP.Size = New System.Drawing.Size(41, 26)
        Me.lblValorTotalP.TabIndex = 4632
        Me.lblValorTotalP.Text = "0,00"
        Me.lblValorTotalP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGrupoInterno
        '
        Me.txtGrupoInterno.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGrupoInterno.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrupoInterno.Location = New System.Drawing.Point(281, 38)
        Me.txtGrupoInterno.Margin = New System.Windows.Forms.Padding(6)
        Me.txtGrupoInterno.MaxLength = 32767
        Me.txtGrupoInterno.MultiLineScroll = False
        Me.txtGrupoInterno.Name = "txtGrupoInterno"
        Me.txtGrupoInterno.Password = False
        Me.txtGrupoInterno.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtGrupoInterno.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtGrupoInterno.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtGrupoInterno.ReadOnly2 = False
        Me.txtGrupoInterno.Size = New System.Drawing.Size(78, 24)
        Me.txtGrupoInterno.TabIndex = 4641
        Me.txtGrupoInterno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(277, 20)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 15)
        Me.Label10.TabIndex = 4642
        Me.Label10.Text = "Grupo Interno"
        '
        'lblGrupoInterno
        '
        Me.lblGrupoInterno.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblGrupoInterno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGrupoInterno.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblGrupoInterno.ForeColor = System.Drawing.Color.Black
        Me.lblGrupoInterno.Location = New System.Drawing.Point(360, 38)
        Me.lblGrupoInterno.Name = "lblGrupoInterno"
        Me.lblGrupoInterno.Size = New System.Drawing.Size(256, 24)
        Me.lblGrupoInterno.TabIndex = 4643
        Me.lblGrupoInterno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindGI
        '
        Me.btnFindGI.BackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindGI.FlatAppearance.BorderSize = 0
        Me.btnFindGI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindGI.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindGI.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindGI.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindGI.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindGI.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnFindGI.IconSize = 24
        Me.btnFindGI.Location = New System.Drawing.Point(619, 32)
        Me.btnFindGI.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindGI.Name = "btnFindGI"
        Me.btnFindGI.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindGI.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.PN_BorderRadius = 0
        Me.btnFindGI.PN_BorderSize = 0
        Me.btnFindGI.PN_Checked = False
        Me.btnFindGI.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindGI.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindGI.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindGI.PN_IsCheck = False
        Me.btnFindGI.PN_Style = Nothing
        Me.btnFindGI.Rotation = 0R
        Me.btnFindGI.Size = New System.Drawing.Size(30, 30)
        Me.btnFindGI.TabIndex = 4644
        Me.btnFindGI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindGI.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(100, 28)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label11.Size = New System.Drawing.Size(96, 34)
        Me.Label11.TabIndex = 4640
        Me.Label11.Text = "Produtos"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdProdutos
        '
        Me.grdProdutos.AllowUserToAddRows = False
        Me.grdProdutos.AllowUserToOrderColumns = True
        Me.grdProdutos.AllowUserToResizeRows = False
        Me.grdProdutos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdProdutos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdProdutos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle100.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle100.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle100.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle100
        Me.grdProdutos.ColumnHeadersHeight = 35
        Me.grdProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pCodigoProduto, Me.pDescricaoProduto, Me.pQtdProd, Me.pValorTotal, Me.pCustoTotal})
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle101.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdProdutos.DefaultCellStyle = DataGridViewCellStyle101
        Me.grdProdutos.EnableHeadersVisualStyles = False
        Me.grdProdutos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdProdutos.Location = New System.Drawing.Point(103, 79)
        Me.grdProdutos.MultiSelect = False
        Me.grdProdutos.Name = "grdProdutos"
        Me.grdProdutos.ReadOnly = True
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle102
        Me.grdProdutos.RowHeadersVisible = False
        Me.grdProdutos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle103.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle103.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.Color.Black
        Me.grdProdutos.RowsDefaultCellStyle = DataGridViewCellStyle103
        Me.grdProdutos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdProdutos.RowTemplate.Height = 28
        Me.grdProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdProdutos.ShowEditingIcon = False
        Me.grdProdutos.Size = New System.Drawing.Size(751, 275)
        Me.grdProdutos.TabIndex = 4639
        '
        'pCodigoProduto
        '
        Me.pCodigoProduto.DataPropertyName = "CodigoProduto"
        Me.pCodigoProduto.HeaderText = "Código"
        Me.pCodigoProduto.Name = "pCodigoProduto"
        Me.pCodigoProduto.ReadOnly = True
        '
        'pDescricaoProduto
        '
        Me.pDescricaoProduto.DataPropertyName = "DescricaoProduto"
        Me.pDescricaoProduto.HeaderText = "Descrição"
        Me.pDescricaoProduto.Name = "pDescricaoProduto"
        Me.pDescricaoProduto.ReadOnly = True
        Me.pDescricaoProduto.Width = 300
        '
        'pQtdProd
        '
        Me.pQtdProd.DataPropertyName = "QtdVendasP"
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pQtdProd.DefaultCellStyle = DataGridViewCellStyle104
        Me.pQtdProd.HeaderText = "Quantidade"
        Me.pQtdProd.Name = "pQtdProd"
        Me.pQtdProd.ReadOnly = True
        Me.pQtdProd.Width = 80
        '
        'pValorTotal
        '
        Me.pValorTotal.DataPropertyName = "TotalVendasP"
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle105.Format = "N2"
        Me.pValorTotal.DefaultCellStyle = DataGridViewCellStyle105
        Me.pValorTotal.HeaderText = "Valor Total"
        Me.pValorTotal.Name = "pValorTotal"
        Me.pValorTotal.ReadOnly = True
        Me.pValorTotal.Width = 126
        '
        'pCustoTotal
        '
        Me.pCustoTotal.DataPropertyName = "TotalVendasC"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle106.Format = "N2"
        Me.pCustoTotal.DefaultCellStyle = DataGridViewCellStyle106
        Me.pCustoTotal.HeaderText = "Custo"
        Me.pCustoTotal.Name = "pCustoTotal"
        Me.pCustoTotal.ReadOnly = True
        Me.pCustoTotal.Width = 120
        '
        'btnFiltro
        '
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
        Me.btnFiltro.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFiltro.IconSize = 35
        Me.btnFiltro.Location = New System.Drawing.Point(925, 43)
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
        Me.btnFiltro.TabIndex = 4667
        Me.btnFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltro.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(19, 38)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 15)
        Me.Label21.TabIndex = 4647
        Me.Label21.Text = "Emissões entre"
        '
        'lblOperacao
        '
        Me.lblOperacao.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblOperacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOperacao.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblOperacao.ForeColor = System.Drawing.Color.Black
        Me.lblOperacao.Location = New System.Drawing.Point(426, 55)
        Me.lblOperacao.Name = "lblOperacao"
        Me.lblOperacao.Size = New System.Drawing.Size(251, 24)
        Me.lblOperacao.TabIndex = 4665
        Me.lblOperacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAtualizar
        '
        Me.btnAtualizar.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.BorderSize = 0
        Me.btnAtualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(872, 40)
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
        Me.btnAtualizar.TabIndex = 4644
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'dtEDataInicio
        '
        Me.dtEDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEDataInicio.Location = New System.Drawing.Point(22, 55)
        Me.dtEDataInicio.Name = "dtEDataInicio"
        Me.dtEDataInicio.ShowCheckBox = True
        Me.dtEDataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtEDataInicio.TabIndex = 4645
        Me.dtEDataInicio.Tag = ""
        '
        'dtEDataFinal
        '
        Me.dtEDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEDataFinal.Location = New System.Drawing.Point(22, 87)
        Me.dtEDataFinal.Name = "dtEDataFinal"
        Me.dtEDataFinal.ShowCheckBox = True
        Me.dtEDataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtEDataFinal.TabIndex = 4646
        Me.dtEDataFinal.Tag = ""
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
        Me.btnFindOpF.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindOpF.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindOpF.IconSize = 24
        Me.btnFindOpF.Location = New System.Drawing.Point(682, 50)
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
        Me.btnFindOpF.TabIndex = 4661
        Me.btnFindOpF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindOpF.UseVisualStyleBackColor = False
        '
        'lblDestinatario
        '
        Me.lblDestinatario.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblDestinatario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDestinatario.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDestinatario.ForeColor = System.Drawing.Color.Black
        Me.lblDestinatario.Location = New System.Drawing.Point(420, 111)
        Me.lblDestinatario.Name = "lblDestinatario"
        Me.lblDestinatario.Size = New System.Drawing.Size(414, 24)
        Me.lblDestinatario.TabIndex = 4651
        Me.lblDestinatario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(363, 38)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 15)
        Me.Label12.TabIndex = 4660
        Me.Label12.Text = "Operação fiscal"
        '
        'btnFindDest
        '
        Me.btnFindDest.BackColor = System.Drawing.Color.Transparent
        Me.btnFindDest.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindDest.FlatAppearance.BorderSize = 0
        Me.btnFindDest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindDest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindDest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindDest.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindDest.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindDest.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindDest.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindDest.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindDest.IconSize = 24
        Me.btnFindDest.Location = New System.Drawing.Point(837, 105)
        Me.btnFindDest.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindDest.Name = "btnFindDest"
        Me.btnFindDest.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindDest.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindDest.PN_BorderRadius = 0
        Me.btnFindDest.PN_BorderSize = 0
        Me.btnFindDest.PN_Checked = False
        Me.btnFindDest.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindDest.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindDest.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindDest.PN_IsCheck = False
        Me.btnFindDest.PN_Style = Nothing
        Me.btnFindDest.Rotation = 0R
        Me.btnFindDest.Size = New System.Drawing.Size(30, 30)
        Me.btnFindDest.TabIndex = 4650
        Me.btnFindDest.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindDest.UseVisualStyleBackColor = False
        '
        'txtOpFiscal
        '
        Me.txtOpFiscal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOpFiscal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpFiscal.Location = New System.Drawing.Point(365, 55)
        Me.txtOpFiscal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtOpFiscal.MaxLength = 32767
        Me.txtOpFiscal.MultiLineScroll = False
        Me.txtOpFiscal.Name = "txtOpFiscal"
        Me.txtOpFiscal.Password = False
        Me.txtOpFiscal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtOpFiscal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtOpFiscal.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtOpFiscal.ReadOnly2 = False
        Me.txtOpFiscal.Size = New System.Drawing.Size(59, 24)
        Me.txtOpFiscal.TabIndex = 4659
        Me.txtOpFiscal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(269, 95)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 4653
        Me.Label3.Text = "CPF / CNPJ"
        '
        'txtCPFDest
        '
        Me.txtCPFDest.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPFDest.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPFDest.Location = New System.Drawing.Point(271, 111)
        Me.txtCPFDest.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPFDest.MaxLength = 32767
        Me.txtCPFDest.MultiLineScroll = False
        Me.txtCPFDest.Name = "txtCPFDest"
        Me.txtCPFDest.Password = False
        Me.txtCPFDest.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPFDest.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPFDest.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCPFDest.ReadOnly2 = False
        Me.txtCPFDest.Size = New System.Drawing.Size(140, 24)
        Me.txtCPFDest.TabIndex = 4652
        Me.txtCPFDest.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtCodigoDest
        '
        Me.txtCodigoDest.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoDest.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoDest.Location = New System.Drawing.Point(199, 111)
        Me.txtCodigoDest.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoDest.MaxLength = 32767
        Me.txtCodigoDest.MultiLineScroll = False
        Me.txtCodigoDest.Name = "txtCodigoDest"
        Me.txtCodigoDest.Password = False
        Me.txtCodigoDest.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoDest.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoDest.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCodigoDest.ReadOnly2 = False
        Me.txtCodigoDest.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoDest.TabIndex = 4648
        Me.txtCodigoDest.Text = "0"
        Me.txtCodigoDest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(197, 95)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 4649
        Me.Label2.Text = "Código"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(419, 95)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 15)
        Me.Label13.TabIndex = 4654
        Me.Label13.Text = "Destinatário"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(995, 569)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnEstorno)
        Me.pnlMenuL.Controls.Add(Me.btnAImprimir)
        Me.pnlMenuL.Controls.Add(Me.btnAMovEst)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnACProdutos)
        Me.pnlMenuL.Controls.Add(Me.btnAGrupos)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnACFOP)
        Me.pnlMenuL.Controls.Add(Me.btnAGeral)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 567)
        Me.pnlMenuL.TabIndex = 10
        '
        'btnEstorno
        '
        Me.btnEstorno.BackColor = System.Drawing.Color.Transparent
        Me.btnEstorno.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEstorno.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnEstorno.FlatAppearance.BorderSize = 0
        Me.btnEstorno.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnEstorno.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnEstorno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEstorno.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEstorno.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEstorno.ForeColor = System.Drawing.Color.White
        Me.btnEstorno.IconChar = FontAwesome.Sharp.IconChar.StepBackward
        Me.btnEstorno.IconColor = System.Drawing.Color.White
        Me.btnEstorno.IconSize = 24
        Me.btnEstorno.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEstorno.Location = New System.Drawing.Point(0, 314)
        Me.btnEstorno.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEstorno.Name = "btnEstorno"
        Me.btnEstorno.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnEstorno.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnEstorno.PN_BorderRadius = 0
        Me.btnEstorno.PN_BorderSize = 0
        Me.btnEstorno.PN_Checked = False
        Me.btnEstorno.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnEstorno.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnEstorno.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEstorno.PN_IsCheck = False
        Me.btnEstorno.PN_Style = Nothing
        Me.btnEstorno.Rotation = 0R
        Me.btnEstorno.Size = New System.Drawing.Size(188, 34)
        Me.btnEstorno.TabIndex = 225
        Me.btnEstorno.Text = "Estornar"
        Me.btnEstorno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEstorno.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEstorno.UseVisualStyleBackColor = False
        '
        'btnAImprimir
        '
        Me.btnAImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnAImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAImprimir.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAImprimir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAImprimir.FlatAppearance.BorderSize = 0
        Me.btnAImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAImprimir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAImprimir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAImprimir.ForeColor = System.Drawing.Color.White
        Me.btnAImprimir.IconChar = FontAwesome.Sharp.IconChar.FilePdf
        Me.btnAImprimir.IconColor = System.Drawing.Color.White
        Me.btnAImprimir.IconSize = 24
        Me.btnAImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAImprimir.Location = New System.Drawing.Point(0, 280)
        Me.btnAImprimir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAImprimir.Name = "btnAImprimir"
        Me.btnAImprimir.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAImprimir.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAImprimir.PN_BorderRadius = 0
        Me.btnAImprimir.PN_BorderSize = 0
        Me.btnAImprimir.PN_Checked = False
        Me.btnAImprimir.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAImprimir.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAImprimir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAImprimir.PN_IsCheck = True
        Me.btnAImprimir.PN_Style = Nothing
        Me.btnAImprimir.Rotation = 0R
        Me.btnAImprimir.Size = New System.Drawing.Size(188, 34)
        Me.btnAImprimir.TabIndex = 41
        Me.btnAImprimir.Text = "Imprimir"
        Me.btnAImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAImprimir.UseVisualStyleBackColor = False
        '
        'btnAMovEst
        '
        Me.btnAMovEst.BackColor = System.Drawing.Color.Transparent
        Me.btnAMovEst.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAMovEst.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnAMovEst.FlatAppearance.BorderSize = 0
        Me.btnAMovEst.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnAMovEst.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnAMovEst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAMovEst.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAMovEst.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAMovEst.ForeColor = System.Drawing.Color.White
        Me.btnAMovEst.IconChar = FontAwesome.Sharp.IconChar.CaretDown
        Me.btnAMovEst.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAMovEst.IconSize = 22
        Me.btnAMovEst.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMovEst.Location = New System.Drawing.Point(0, 250)
        Me.btnAMovEst.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAMovEst.Name = "btnAMovEst"
        Me.btnAMovEst.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAMovEst.Rotation = 0R
        Me.btnAMovEst.Size = New System.Drawing.Size(188, 30)
        Me.btnAMovEst.TabIndex = 40
        Me.btnAMovEst.Text = "Check Estoque"
        Me.btnAMovEst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAMovEst.UseVisualStyleBackColor = False
        Me.btnAMovEst.Visible = False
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
        Me.btnAReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.btnAReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAReceber.IconSize = 22
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 220)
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
        'btnACProdutos
        '
        Me.btnACProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnACProdutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACProdutos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACProdutos.FlatAppearance.BorderSize = 0
        Me.btnACProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnACProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACProdutos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACProdutos.ForeColor = System.Drawing.Color.White
        Me.btnACProdutos.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnACProdutos.IconColor = System.Drawing.Color.White
        Me.btnACProdutos.IconSize = 24
        Me.btnACProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACProdutos.Location = New System.Drawing.Point(0, 144)
        Me.btnACProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACProdutos.Name = "btnACProdutos"
        Me.btnACProdutos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACProdutos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACProdutos.PN_BorderRadius = 0
        Me.btnACProdutos.PN_BorderSize = 0
        Me.btnACProdutos.PN_Checked = False
        Me.btnACProdutos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACProdutos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACProdutos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACProdutos.PN_IsCheck = True
        Me.btnACProdutos.PN_Style = Nothing
        Me.btnACProdutos.Rotation = 0R
        Me.btnACProdutos.Size = New System.Drawing.Size(188, 34)
        Me.btnACProdutos.TabIndex = 228
        Me.btnACProdutos.Text = "Produtos"
        Me.btnACProdutos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACProdutos.UseVisualStyleBackColor = False
        '
        'btnAGrupos
        '
        Me.btnAGrupos.BackColor = System.Drawing.Color.Transparent
        Me.btnAGrupos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAGrupos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGrupos.FlatAppearance.BorderSize = 0
        Me.btnAGrupos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAGrupos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGrupos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAGrupos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAGrupos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAGrupos.ForeColor = System.Drawing.Color.White
        Me.btnAGrupos.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnAGrupos.IconColor = System.Drawing.Color.White
        Me.btnAGrupos.IconSize = 24
        Me.btnAGrupos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGrupos.Location = New System.Drawing.Point(0, 110)
        Me.btnAGrupos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAGrupos.Name = "btnAGrupos"
        Me.btnAGrupos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAGrupos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAGrupos.PN_BorderRadius = 0
        Me.btnAGrupos.PN_BorderSize = 0
        Me.btnAGrupos.PN_Checked = False
        Me.btnAGrupos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGrupos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGrupos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAGrupos.PN_IsCheck = True
        Me.btnAGrupos.PN_Style = Nothing
        Me.btnAGrupos.Rotation = 0R
        Me.btnAGrupos.Size = New System.Drawing.Size(188, 34)
        Me.btnAGrupos.TabIndex = 226
        Me.btnAGrupos.Text = "Grupos"
        Me.btnAGrupos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGrupos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAGrupos.UseVisualStyleBackColor = False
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
        Me.btnMFechar.IconChar = FontAwesome.Sharp.IconChar.Times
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
        'btnACFOP
        '
        Me.btnACFOP.BackColor = System.Drawing.Color.Transparent
        Me.btnACFOP.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACFOP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACFOP.FlatAppearance.BorderSize = 0
        Me.btnACFOP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnACFOP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACFOP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACFOP.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACFOP.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACFOP.ForeColor = System.Drawing.Color.White
        Me.btnACFOP.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnACFOP.IconColor = System.Drawing.Color.White
        Me.btnACFOP.IconSize = 24
        Me.btnACFOP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACFOP.Location = New System.Drawing.Point(0, 76)
        Me.btnACFOP.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACFOP.Name = "btnACFOP"
        Me.btnACFOP.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACFOP.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACFOP.PN_BorderRadius = 0
        Me.btnACFOP.PN_BorderSize = 0
        Me.btnACFOP.PN_Checked = False
        Me.btnACFOP.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACFOP.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACFOP.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACFOP.PN_IsCheck = True
        Me.btnACFOP.PN_Style = Nothing
        Me.btnACFOP.Rotation = 0R
        Me.btnACFOP.Size = New System.Drawing.Size(188, 34)
        Me.btnACFOP.TabIndex = 10
        Me.btnACFOP.Text = "por CFOP/CST"
        Me.btnACFOP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACFOP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACFOP.UseVisualStyleBackColor = False
        '
        'btnAGeral
        '
        Me.btnAGeral.BackColor = System.Drawing.Color.Transparent
        Me.btnAGeral.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAGeral.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGeral.FlatAppearance.BorderSize = 0
        Me.btnAGeral.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAGeral.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGeral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAGeral.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAGeral.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAGeral.ForeColor = System.Drawing.Color.White
        Me.btnAGeral.IconChar = FontAwesome.Sharp.IconChar.List
        Me.btnAGeral.IconColor = System.Drawing.Color.White
        Me.btnAGeral.IconSize = 24
        Me.btnAGeral.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGeral.Location = New System.Drawing.Point(0, 42)
        Me.btnAGeral.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAGeral.Name = "btnAGeral"
        Me.btnAGeral.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAGeral.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAGeral.PN_BorderRadius = 0
        Me.btnAGeral.PN_BorderSize = 0
        Me.btnAGeral.PN_Checked = False
        Me.btnAGeral.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGeral.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGeral.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAGeral.PN_IsCheck = True
        Me.btnAGeral.PN_Style = Nothing
        Me.btnAGeral.Rotation = 0R
        Me.btnAGeral.Size = New System.Drawing.Size(188, 34)
        Me.btnAGeral.TabIndex = 9
        Me.btnAGeral.Text = "Geral"
        Me.btnAGeral.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGeral.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAGeral.UseVisualStyleBackColor = False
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
        Me.btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        Me.btnTitMenuL.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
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
        'pnlBorda
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Location = New System.Drawing.Point(188, 58)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(997, 567)
        Me.pnlBorda.TabIndex = 11
        '
        'fConsultaEmissao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 625)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fConsultaEmissao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de DF-e's"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.tabFiltros.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.grdEmissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.grdCST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCFOP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.grdGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
