Partial Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.lblQtdOp = New System.Windows.Forms.Label()
        Me.lblValorTotalOp = New System.Windows.Forms.Label()
        Me.lblTele = New System.Windows.Forms.Label()
        Me.btnCancelar = New SolviVo.PN_BtnFA()
        Me.btnEmitir = New SolviVo.PN_BtnFA()
        Me.btnEditar = New SolviVo.PN_BtnFA()
        Me.grdOperacoes = New System.Windows.Forms.DataGridView()
        Me.cTipoOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDataOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodigoVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodigoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cNomeCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTotalLiquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValorTele = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTotalBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDescontoPerc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDescontoRS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtGrupoInternoFt = New SolviVo.PN_Text()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblGrupoInternoFt = New System.Windows.Forms.Label()
        Me.btnFindGIFt = New SolviVo.PN_BtnFA()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtGrupo = New SolviVo.PN_Text()
        Me.txtCodCliente = New SolviVo.PN_Text()
        Me.btnFindGrupo = New SolviVo.PN_BtnFA()
        Me.txtCPFCliente = New SolviVo.PN_Text()
        Me.lblGrupo = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.btnFindProduto = New SolviVo.PN_BtnFA()
        Me.lblProduto = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCodProduto = New SolviVo.PN_Text()
        Me.btnFindVend = New SolviVo.PN_BtnFA()
        Me.lblVendedor = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtVendedor = New SolviVo.PN_Text()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnProdutosGp = New SolviVo.PN_BtnFA()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblQtdGrupos = New System.Windows.Forms.Label()
        Me.lblValorTotalG = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdGrupos = New System.Windows.Forms.DataGridView()
        Me.gCodigoGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gDescricaoGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gQtdVendas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnVoltarG = New SolviVo.PN_BtnFA()
        Me.btnMensal = New SolviVo.PN_BtnFA()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblQtdProdutos = New System.Windows.Forms.Label()
        Me.lblValorTotalP = New System.Windows.Forms.Label()
        Me.txtGrupoInterno = New SolviVo.PN_Text()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblGrupoInterno = New System.Windows.Forms.Label()
        Me.btnFindGI = New SolviVo.PN_BtnFA()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grdProdutos = New System.Windows.Forms.DataGridView()
        Me.pCodigoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDescricaoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pQtdProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCMV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblCMVTotal = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnGruposVd = New SolviVo.PN_BtnFA()
        Me.btnProdutosVd = New SolviVo.PN_BtnFA()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblQtdVendedor = New System.Windows.Forms.Label()
        Me.lblValorTotalV = New System.Windows.Forms.Label()
        Me.LblTituloAba = New System.Windows.Forms.Label()
        Me.grdVendedores = New System.Windows.Forms.DataGridView()
        Me.vCodVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vNomeVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vQtdC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vQtdItens = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vQtdItensAd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vTotalVendas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vTotalItensAd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vTicketMedio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vParticipacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnVoltarM = New SolviVo.PN_BtnFA()
        Me.btnFindMProd = New SolviVo.PN_BtnFA()
        Me.lblMProduto = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblQtdMes = New System.Windows.Forms.Label()
        Me.lblValorTotalM = New System.Windows.Forms.Label()
        Me.grdProdMes = New System.Windows.Forms.DataGridView()
        Me.mData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.grdUsuarios = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdGUsuarios = New System.Windows.Forms.DataGridView()
        Me.colguCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colguDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colguC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colguValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblTotalPagamentos = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.grdPagamentos = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSubPgtos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlCliente = New System.Windows.Forms.Panel()
        Me.lblCarregando = New System.Windows.Forms.Label()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.btnFiltro = New SolviVo.PN_BtnFA()
        Me.dtODataFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dtODataInicio = New System.Windows.Forms.DateTimePicker()
        Me.chkCanceladas = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboTipo = New System.Windows.Forms.ComboBox()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnLNFe = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New SolviVo.PN_BtnFA()
        Me.btnACliente = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnAPagamentos = New SolviVo.PN_BtnFA()
        Me.btnAUsuarios = New SolviVo.PN_BtnFA()
        Me.btnAVendedores = New SolviVo.PN_BtnFA()
        Me.btnACProdutos = New SolviVo.PN_BtnFA()
        Me.btnAGrupos = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAGeral = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdOperacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grdVendedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.grdProdMes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.grdUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.grdGUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.grdPagamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCliente.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1130, 58)
        Me.pnlTitulo.TabIndex = 9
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
        Me.btnMenuH.Location = New System.Drawing.Point(917, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(958, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(998, 0)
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
        Me.lblTitulo.Size = New System.Drawing.Size(508, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Consulta Operações"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.picIcon.IconColor = System.Drawing.Color.White
        Me.picIcon.IconSize = 54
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
        Me.btnMax.Location = New System.Drawing.Point(1040, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1076, 0)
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
        Me.pnlBorda.Size = New System.Drawing.Size(942, 567)
        Me.pnlBorda.TabIndex = 4609
        '
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Controls.Add(Me.pnlCliente)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBody.Size = New System.Drawing.Size(940, 565)
        Me.pnlBody.TabIndex = 11
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage4)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Controls.Add(Me.TabPage6)
        Me.tabAbas.Controls.Add(Me.TabPage7)
        Me.tabAbas.Controls.Add(Me.TabPage8)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(1, 120)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(938, 444)
        Me.tabAbas.TabIndex = 207
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.btnImprimir)
        Me.TabPage1.Controls.Add(Me.lblQtdOp)
        Me.TabPage1.Controls.Add(Me.lblValorTotalOp)
        Me.TabPage1.Controls.Add(Me.lblTele)
        Me.TabPage1.Controls.Add(Me.btnCancelar)
        Me.TabPage1.Controls.Add(Me.btnEmitir)
        Me.TabPage1.Controls.Add(Me.btnEditar)
        Me.TabPage1.Controls.Add(Me.grdOperacoes)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(10, 4, 10, 0)
        Me.TabPage1.Size = New System.Drawing.Size(938, 429)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "TabPage1"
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
        Me.btnImprimir.Location = New System.Drawing.Point(176, 403)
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
        Me.btnImprimir.PN_Style = Nothing
        Me.btnImprimir.Rotation = 0R
        Me.btnImprimir.Size = New System.Drawing.Size(132, 38)
        Me.btnImprimir.TabIndex = 4659
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'lblQtdOp
        '
        Me.lblQtdOp.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdOp.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdOp.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdOp.Location = New System.Drawing.Point(498, 396)
        Me.lblQtdOp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdOp.Name = "lblQtdOp"
        Me.lblQtdOp.Size = New System.Drawing.Size(355, 32)
        Me.lblQtdOp.TabIndex = 4614
        Me.lblQtdOp.Text = ".."
        Me.lblQtdOp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorTotalOp
        '
        Me.lblValorTotalOp.AutoSize = True
        Me.lblValorTotalOp.BackColor = System.Drawing.Color.Transparent
        Me.lblValorTotalOp.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorTotalOp.ForeColor = System.Drawing.Color.Black
        Me.lblValorTotalOp.Location = New System.Drawing.Point(850, 396)
        Me.lblValorTotalOp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorTotalOp.Name = "lblValorTotalOp"
        Me.lblValorTotalOp.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorTotalOp.Size = New System.Drawing.Size(41, 26)
        Me.lblValorTotalOp.TabIndex = 4613
        Me.lblValorTotalOp.Text = "0,00"
        Me.lblValorTotalOp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTele
        '
        Me.lblTele.BackColor = System.Drawing.Color.Transparent
        Me.lblTele.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTele.ForeColor = System.Drawing.Color.DimGray
        Me.lblTele.Location = New System.Drawing.Point(671, 419)
        Me.lblTele.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTele.Name = "lblTele"
        Me.lblTele.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTele.Size = New System.Drawing.Size(199, 21)
        Me.lblTele.TabIndex = 4658
        Me.lblTele.Text = "0,00"
        Me.lblTele.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.btnCancelar.Location = New System.Drawing.Point(364, 403)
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
        Me.btnCancelar.PN_Style = Nothing
        Me.btnCancelar.Rotation = 0R
        Me.btnCancelar.Size = New System.Drawing.Size(132, 38)
        Me.btnCancelar.TabIndex = 4657
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancelar.UseVisualStyleBackColor = False
        '
        'btnEmitir
        '
        Me.btnEmitir.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmitir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEmitir.FlatAppearance.BorderSize = 0
        Me.btnEmitir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEmitir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnEmitir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmitir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEmitir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmitir.ForeColor = System.Drawing.Color.White
        Me.btnEmitir.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnEmitir.IconColor = System.Drawing.Color.White
        Me.btnEmitir.IconSize = 24
        Me.btnEmitir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEmitir.Location = New System.Drawing.Point(176, 403)
        Me.btnEmitir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEmitir.Name = "btnEmitir"
        Me.btnEmitir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEmitir.PN_BorderRadius = 4
        Me.btnEmitir.PN_BorderSize = 1
        Me.btnEmitir.PN_Checked = False
        Me.btnEmitir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEmitir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEmitir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEmitir.PN_IsCheck = False
        Me.btnEmitir.PN_Style = Nothing
        Me.btnEmitir.Rotation = 0R
        Me.btnEmitir.Size = New System.Drawing.Size(132, 38)
        Me.btnEmitir.TabIndex = 4615
        Me.btnEmitir.Text = "Emitir NF-e"
        Me.btnEmitir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEmitir.UseVisualStyleBackColor = False
        Me.btnEmitir.Visible = False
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
        Me.btnEditar.Location = New System.Drawing.Point(25, 403)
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
        Me.btnEditar.PN_Style = Nothing
        Me.btnEditar.Rotation = 0R
        Me.btnEditar.Size = New System.Drawing.Size(132, 38)
        Me.btnEditar.TabIndex = 4612
        Me.btnEditar.Text = "Editar"
        Me.btnEditar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEditar.UseVisualStyleBackColor = False
        '
        'grdOperacoes
        '
        Me.grdOperacoes.AllowUserToAddRows = False
        Me.grdOperacoes.AllowUserToOrderColumns = True
        Me.grdOperacoes.AllowUserToResizeRows = False
        Me.grdOperacoes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdOperacoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdOperacoes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdOperacoes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdOperacoes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.grdOperacoes.ColumnHeadersHeight = 35
        Me.grdOperacoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdOperacoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cTipoOp, Me.cDataOp, Me.cCodigoVendedor, Me.colVendedor, Me.cCodigoCliente, Me.cNomeCliente, Me.cTotalLiquido, Me.cValorTele, Me.cId, Me.cObservacao, Me.cTotalBruto, Me.cDescontoPerc, Me.cDescontoRS, Me.cSituacao})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdOperacoes.DefaultCellStyle = DataGridViewCellStyle20
        Me.grdOperacoes.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdOperacoes.EnableHeadersVisualStyles = False
        Me.grdOperacoes.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdOperacoes.Location = New System.Drawing.Point(10, 4)
        Me.grdOperacoes.MultiSelect = False
        Me.grdOperacoes.Name = "grdOperacoes"
        Me.grdOperacoes.ReadOnly = True
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdOperacoes.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.grdOperacoes.RowHeadersVisible = False
        Me.grdOperacoes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        Me.grdOperacoes.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.grdOperacoes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdOperacoes.RowTemplate.Height = 28
        Me.grdOperacoes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdOperacoes.ShowEditingIcon = False
        Me.grdOperacoes.Size = New System.Drawing.Size(918, 383)
        Me.grdOperacoes.TabIndex = 4566
        '
        'cTipoOp
        '
        Me.cTipoOp.DataPropertyName = "CodigoTipoOp"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cTipoOp.DefaultCellStyle = DataGridViewCellStyle23
        Me.cTipoOp.HeaderText = "Tipo"
        Me.cTipoOp.Name = "cTipoOp"
        Me.cTipoOp.ReadOnly = True
        Me.cTipoOp.Width = 60
        '
        'cDataOp
        '
        Me.cDataOp.DataPropertyName = "DataOperacao"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "g"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.cDataOp.DefaultCellStyle = DataGridViewCellStyle17
        Me.cDataOp.HeaderText = "Data"
        Me.cDataOp.Name = "cDataOp"
        Me.cDataOp.ReadOnly = True
        Me.cDataOp.Width = 180
        '
        'cCodigoVendedor
        '
        Me.cCodigoVendedor.DataPropertyName = "CodigoVendedor"
        Me.cCodigoVendedor.HeaderText = "CodVendedor"
        Me.cCodigoVendedor.Name = "cCodigoVendedor"
        Me.cCodigoVendedor.ReadOnly = True
        Me.cCodigoVendedor.Visible = False
        '
        'colVendedor
        '
        Me.colVendedor.DataPropertyName = "NomeVendedor"
        Me.colVendedor.HeaderText = "Vend. responsável"
        Me.colVendedor.Name = "colVendedor"
        Me.colVendedor.ReadOnly = True
        Me.colVendedor.Width = 125
        '
        'cCodigoCliente
        '
        Me.cCodigoCliente.DataPropertyName = "CodigoCliente"
        Me.cCodigoCliente.HeaderText = "CodCliente"
        Me.cCodigoCliente.Name = "cCodigoCliente"
        Me.cCodigoCliente.ReadOnly = True
        Me.cCodigoCliente.Visible = False
        '
        'cNomeCliente
        '
        Me.cNomeCliente.DataPropertyName = "NomeCliente"
        Me.cNomeCliente.HeaderText = "Cliente"
        Me.cNomeCliente.Name = "cNomeCliente"
        Me.cNomeCliente.ReadOnly = True
        Me.cNomeCliente.Width = 210
        '
        'cTotalLiquido
        '
        Me.cTotalLiquido.DataPropertyName = "TotalLiquido"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.cTotalLiquido.DefaultCellStyle = DataGridViewCellStyle18
        Me.cTotalLiquido.HeaderText = "Total Líquido"
        Me.cTotalLiquido.Name = "cTotalLiquido"
        Me.cTotalLiquido.ReadOnly = True
        Me.cTotalLiquido.Width = 120
        '
        'cValorTele
        '
        Me.cValorTele.DataPropertyName = "ValorTele"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.cValorTele.DefaultCellStyle = DataGridViewCellStyle24
        Me.cValorTele.HeaderText = "Valor Tele"
        Me.cValorTele.Name = "cValorTele"
        Me.cValorTele.ReadOnly = True
        Me.cValorTele.Width = 120
        '
        'cId
        '
        Me.cId.DataPropertyName = "Id"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cId.DefaultCellStyle = DataGridViewCellStyle25
        Me.cId.HeaderText = "Operação"
        Me.cId.Name = "cId"
        Me.cId.ReadOnly = True
        Me.cId.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cId.Width = 90
        '
        'cObservacao
        '
        Me.cObservacao.DataPropertyName = "Observacao"
        Me.cObservacao.HeaderText = "Observação"
        Me.cObservacao.Name = "cObservacao"
        Me.cObservacao.ReadOnly = True
        Me.cObservacao.Width = 210
        '
        'cTotalBruto
        '
        Me.cTotalBruto.DataPropertyName = "TotalBruto"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.cTotalBruto.DefaultCellStyle = DataGridViewCellStyle26
        Me.cTotalBruto.HeaderText = "Total Bruto"
        Me.cTotalBruto.Name = "cTotalBruto"
        Me.cTotalBruto.ReadOnly = True
        Me.cTotalBruto.Width = 120
        '
        'cDescontoPerc
        '
        Me.cDescontoPerc.DataPropertyName = "Desconto_Perc"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cDescontoPerc.DefaultCellStyle = DataGridViewCellStyle27
        Me.cDescontoPerc.HeaderText = "Desconto (%)"
        Me.cDescontoPerc.Name = "cDescontoPerc"
        Me.cDescontoPerc.ReadOnly = True
        Me.cDescontoPerc.Visible = False
        Me.cDescontoPerc.Width = 120
        '
        'cDescontoRS
        '
        Me.cDescontoRS.DataPropertyName = "Desconto_RS"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.cDescontoRS.DefaultCellStyle = DataGridViewCellStyle29
        Me.cDescontoRS.HeaderText = "Desconto (R$)"
        Me.cDescontoRS.Name = "cDescontoRS"
        Me.cDescontoRS.ReadOnly = True
        Me.cDescontoRS.Width = 120
        '
        'cSituacao
        '
        Me.cSituacao.DataPropertyName = "Situacao"
        Me.cSituacao.HeaderText = "Situação"
        Me.cSituacao.Name = "cSituacao"
        Me.cSituacao.ReadOnly = True
        Me.cSituacao.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.txtGrupoInternoFt)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.lblGrupoInternoFt)
        Me.TabPage2.Controls.Add(Me.btnFindGIFt)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.txtGrupo)
        Me.TabPage2.Controls.Add(Me.txtCodCliente)
        Me.TabPage2.Controls.Add(Me.btnFindGrupo)
        Me.TabPage2.Controls.Add(Me.txtCPFCliente)
        Me.TabPage2.Controls.Add(Me.lblGrupo)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.btnFindCliente)
        Me.TabPage2.Controls.Add(Me.lblCliente)
        Me.TabPage2.Controls.Add(Me.btnFindProduto)
        Me.TabPage2.Controls.Add(Me.lblProduto)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.txtCodProduto)
        Me.TabPage2.Controls.Add(Me.btnFindVend)
        Me.TabPage2.Controls.Add(Me.lblVendedor)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtVendedor)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        InitializeComponentFiltrosProdutos()
        InitializeComponentEstatisticas()
        InitializeComponentMenuLateral()
    End Sub

End Class
