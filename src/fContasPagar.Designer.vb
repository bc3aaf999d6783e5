Partial Class fContasPagar
    Inherits System.Windows.Forms.Form

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fContasPagar))
        Me.tTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnFindCaixaInc = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA6 = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA5 = New SolviVo.PN_BtnFA()
        Me.btnFindCC = New SolviVo.PN_BtnFA()
        Me.btnFindPC = New SolviVo.PN_BtnFA()
        Me.btnGravar = New SolviVo.PN_BtnFA()
        Me.btnLimpar = New SolviVo.PN_BtnFA()
        Me.btnLiquidar = New SolviVo.PN_BtnFA()
        Me.btnFindCaixa = New SolviVo.PN_BtnFA()
        Me.btnFiltro = New SolviVo.PN_BtnFA()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.btnAddCliente = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pnlAVista = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboPagamento = New System.Windows.Forms.ComboBox()
        Me.txtCaixaInc = New SolviVo.PN_Text()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCaixaInc = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtDia = New SolviVo.PN_Text()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblTotalParcelado = New System.Windows.Forms.Label()
        Me.btnGerar = New SolviVo.PN_BtnFA()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboPrazo = New System.Windows.Forms.ComboBox()
        Me.grdContasInc = New System.Windows.Forms.DataGridView()
        Me.cParcela = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPrazo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTitulo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtObservacao = New SolviVo.PN_Text()
        Me.lblCentroCusto = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCentroCusto = New SolviVo.PN_Text()
        Me.lblPlanoContas = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPlanoContas = New SolviVo.PN_Text()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtParcelas = New SolviVo.PN_Text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtValorTotal = New SolviVo.PN_Text()
        Me.cboFormaCobranca = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDocumentoOrigem = New SolviVo.PN_Text()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSelectAll = New SolviVo.PN_BtnFA()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.grdContasEd = New System.Windows.Forms.DataGridView()
        Me.colIdEd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cSel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colSalvar = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cFaturamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdTitulo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFCodForma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFCobranca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cAcrescimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdCodVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdCodPC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdPlanoContas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdCodCC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdCentroCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdLoja = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCaixa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabEdicao = New SolviVo.PN_Tab()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblQtdLiquidar = New System.Windows.Forms.Label()
        Me.lblTotLiquidar = New System.Windows.Forms.Label()
        Me.txtCaixa = New SolviVo.PN_Text()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dtpPagamento = New System.Windows.Forms.DateTimePicker()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblCaixa = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnDesfazer = New SolviVo.PN_BtnFA()
        Me.lblContasSel = New System.Windows.Forms.Label()
        Me.lblContasTot = New System.Windows.Forms.Label()
        Me.btnExcluir = New SolviVo.PN_BtnFA()
        Me.btnAlterar = New SolviVo.PN_BtnFA()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.chkCPagas = New System.Windows.Forms.CheckBox()
        Me.chkCAbertas = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.pnlCliente = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.txtCPF = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAConsulta = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnALiquidar = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAEditar = New SolviVo.PN_BtnFA()
        Me.btnAIncluir = New SolviVo.PN_BtnFA()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlAVista.SuspendLayout()
        CType(Me.grdContasInc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdContasEd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEdicao.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlCliente.SuspendLayout()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.SuspendLayout()
        '
        'tTip
        '
        Me.tTip.AutoPopDelay = 5000
        Me.tTip.InitialDelay = 2000
        Me.tTip.ReshowDelay = 100
        '
        'btnFindCaixaInc
        '
        Me.btnFindCaixaInc.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaInc.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixaInc.FlatAppearance.BorderSize = 0
        Me.btnFindCaixaInc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaInc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCaixaInc.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCaixaInc.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCaixaInc.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixaInc.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCaixaInc.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFindCaixaInc.IconSize = 24
        Me.btnFindCaixaInc.Location = New System.Drawing.Point(232, 10)
        Me.btnFindCaixaInc.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCaixaInc.Name = "btnFindCaixaInc"
        Me.btnFindCaixaInc.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCaixaInc.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixaInc.PN_BorderRadius = 0
        Me.btnFindCaixaInc.PN_BorderSize = 0
        Me.btnFindCaixaInc.PN_Checked = False
        Me.btnFindCaixaInc.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCaixaInc.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCaixaInc.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCaixaInc.PN_IsCheck = False
        Me.btnFindCaixaInc.PN_Style = Nothing
        Me.btnFindCaixaInc.Rotation = 0R
        Me.btnFindCaixaInc.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCaixaInc.TabIndex = 4582
        Me.btnFindCaixaInc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindCaixaInc, "{F1}")
        Me.btnFindCaixaInc.UseVisualStyleBackColor = False
        '
        'PN_BtnFA6
        '
        Me.PN_BtnFA6.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA6.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA6.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA6.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA6.ForeColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA6.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.PN_BtnFA6.IconColor = System.Drawing.Color.LightGray
        Me.PN_BtnFA6.IconSize = 24
        Me.PN_BtnFA6.Location = New System.Drawing.Point(857, 154)
        Me.PN_BtnFA6.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA6.Name = "PN_BtnFA6"
        Me.PN_BtnFA6.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.PN_BtnFA6.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA6.PN_BorderRadius = 0
        Me.PN_BtnFA6.PN_BorderSize = 0
        Me.PN_BtnFA6.PN_Checked = False
        Me.PN_BtnFA6.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA6.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA6.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.PN_BtnFA6.PN_IsCheck = False
        Me.PN_BtnFA6.PN_Style = Nothing
        Me.PN_BtnFA6.Rotation = 0R
        Me.PN_BtnFA6.Size = New System.Drawing.Size(30, 30)
        Me.PN_BtnFA6.TabIndex = 326
        Me.PN_BtnFA6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.PN_BtnFA6, "{F1}")
        Me.PN_BtnFA6.UseVisualStyleBackColor = False
        '
        'PN_BtnFA5
        '
        Me.PN_BtnFA5.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA5.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA5.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA5.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA5.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA5.ForeColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA5.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.PN_BtnFA5.IconColor = System.Drawing.Color.LightGray
        Me.PN_BtnFA5.IconSize = 24
        Me.PN_BtnFA5.Location = New System.Drawing.Point(857, 98)
        Me.PN_BtnFA5.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA5.Name = "PN_BtnFA5"
        Me.PN_BtnFA5.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.PN_BtnFA5.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA5.PN_BorderRadius = 0
        Me.PN_BtnFA5.PN_BorderSize = 0
        Me.PN_BtnFA5.PN_Checked = False
        Me.PN_BtnFA5.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA5.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA5.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.PN_BtnFA5.PN_IsCheck = False
        Me.PN_BtnFA5.PN_Style = Nothing
        Me.PN_BtnFA5.Rotation = 0R
        Me.PN_BtnFA5.Size = New System.Drawing.Size(30, 30)
        Me.PN_BtnFA5.TabIndex = 325
        Me.PN_BtnFA5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.PN_BtnFA5, "{F1}")
        Me.PN_BtnFA5.UseVisualStyleBackColor = False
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
        Me.btnFindCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFindCC.IconSize = 24
        Me.btnFindCC.Location = New System.Drawing.Point(827, 153)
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
        Me.btnFindCC.TabIndex = 224
        Me.btnFindCC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindCC, "{F1}")
        Me.btnFindCC.UseVisualStyleBackColor = False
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
        Me.btnFindPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFindPC.IconSize = 24
        Me.btnFindPC.Location = New System.Drawing.Point(827, 98)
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
        Me.btnFindPC.TabIndex = 220
        Me.btnFindPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindPC, "{F1}")
        Me.btnFindPC.UseVisualStyleBackColor = False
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
        Me.btnGravar.Location = New System.Drawing.Point(320, 365)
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
        Me.btnGravar.TabIndex = 193
        Me.btnGravar.Text = "Salvar"
        Me.btnGravar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnGravar, "{F5}")
        Me.btnGravar.UseVisualStyleBackColor = False
        '
        'btnLimpar
        '
        Me.btnLimpar.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.btnLimpar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnLimpar.FlatAppearance.BorderSize = 0
        Me.btnLimpar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnLimpar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimpar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLimpar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpar.ForeColor = System.Drawing.Color.White
        Me.btnLimpar.IconChar = FontAwesome.Sharp.IconChar.Undo
        Me.btnLimpar.IconColor = System.Drawing.Color.White
        Me.btnLimpar.IconSize = 24
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpar.Location = New System.Drawing.Point(462, 365)
        Me.btnLimpar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnLimpar.PN_BorderRadius = 4
        Me.btnLimpar.PN_BorderSize = 1
        Me.btnLimpar.PN_Checked = False
        Me.btnLimpar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnLimpar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnLimpar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLimpar.PN_IsCheck = False
        Me.btnLimpar.PN_Style = "Warning"
        Me.btnLimpar.Rotation = 0R
        Me.btnLimpar.Size = New System.Drawing.Size(132, 38)
        Me.btnLimpar.TabIndex = 198
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnLimpar, "{Esc}")
        Me.btnLimpar.UseVisualStyleBackColor = False
        '
        'btnLiquidar
        '
        Me.btnLiquidar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnLiquidar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnLiquidar.FlatAppearance.BorderSize = 0
        Me.btnLiquidar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnLiquidar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnLiquidar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLiquidar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLiquidar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLiquidar.ForeColor = System.Drawing.Color.White
        Me.btnLiquidar.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btnLiquidar.IconColor = System.Drawing.Color.White
        Me.btnLiquidar.IconSize = 24
        Me.btnLiquidar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLiquidar.Location = New System.Drawing.Point(680, 16)
        Me.btnLiquidar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLiquidar.Name = "btnLiquidar"
        Me.btnLiquidar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnLiquidar.PN_BorderRadius = 4
        Me.btnLiquidar.PN_BorderSize = 1
        Me.btnLiquidar.PN_Checked = False
        Me.btnLiquidar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnLiquidar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnLiquidar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLiquidar.PN_IsCheck = False
        Me.btnLiquidar.PN_Style = "Success"
        Me.btnLiquidar.Rotation = 0R
        Me.btnLiquidar.Size = New System.Drawing.Size(132, 38)
        Me.btnLiquidar.TabIndex = 4570
        Me.btnLiquidar.Text = "Liquidar"
        Me.btnLiquidar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnLiquidar, "{F5}")
        Me.btnLiquidar.UseVisualStyleBackColor = False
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
        Me.btnFindCaixa.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFindCaixa.IconSize = 24
        Me.btnFindCaixa.Location = New System.Drawing.Point(230, 23)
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
        Me.btnFindCaixa.TabIndex = 4578
        Me.btnFindCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindCaixa, "{F1}")
        Me.btnFindCaixa.UseVisualStyleBackColor = False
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
        Me.btnFiltro.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltro.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFiltro.IconChar = FontAwesome.Sharp.IconChar.Filter
        Me.btnFiltro.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFiltro.IconSize = 42
        Me.btnFiltro.Location = New System.Drawing.Point(647, 9)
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
        Me.btnFiltro.Size = New System.Drawing.Size(44, 44)
        Me.btnFiltro.TabIndex = 4580
        Me.btnFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFiltro, "{F1}")
        Me.btnFiltro.UseVisualStyleBackColor = False
        Me.btnFiltro.Visible = False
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
        Me.btnFindCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFindCliente.IconSize = 24
        Me.btnFindCliente.Location = New System.Drawing.Point(622, 45)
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
        Me.btnFindCliente.TabIndex = 200
        Me.btnFindCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindCliente, "{F1}")
        Me.btnFindCliente.UseVisualStyleBackColor = False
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
        Me.btnAddCliente.IconColor = System.Drawing.Color.LightGray
        Me.btnAddCliente.IconSize = 24
        Me.btnAddCliente.Location = New System.Drawing.Point(652, 45)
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
        Me.btnAddCliente.TabIndex = 201
        Me.btnAddCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnAddCliente, "{F1}")
        Me.btnAddCliente.UseVisualStyleBackColor = False
        '
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Controls.Add(Me.pnlCliente)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(188, 58)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBody.Size = New System.Drawing.Size(917, 510)
        Me.pnlBody.TabIndex = 10
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(1, 90)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(915, 419)
        Me.tabAbas.TabIndex = 207
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.pnlAVista)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.txtDia)
        Me.TabPage1.Controls.Add(Me.PN_BtnFA6)
        Me.TabPage1.Controls.Add(Me.PN_BtnFA5)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.lblTotalParcelado)
        Me.TabPage1.Controls.Add(Me.btnGerar)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.cboPrazo)
        Me.TabPage1.Controls.Add(Me.grdContasInc)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtObservacao)
        Me.TabPage1.Controls.Add(Me.btnFindCC)
        Me.TabPage1.Controls.Add(Me.lblCentroCusto)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtCentroCusto)
        Me.TabPage1.Controls.Add(Me.btnFindPC)
        Me.TabPage1.Controls.Add(Me.lblPlanoContas)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtPlanoContas)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtParcelas)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtValorTotal)
        Me.TabPage1.Controls.Add(Me.cboFormaCobranca)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtDocumentoOrigem)
        Me.TabPage1.Controls.Add(Me.btnGravar)
        Me.TabPage1.Controls.Add(Me.btnLimpar)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(915, 404)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'pnlAVista
        '
        Me.pnlAVista.Controls.Add(Me.Label12)
        Me.pnlAVista.Controls.Add(Me.cboPagamento)
        Me.pnlAVista.Controls.Add(Me.txtCaixaInc)
        Me.pnlAVista.Controls.Add(Me.Label7)
        Me.pnlAVista.Controls.Add(Me.btnFindCaixaInc)
        Me.pnlAVista.Controls.Add(Me.lblCaixaInc)
        Me.pnlAVista.Location = New System.Drawing.Point(483, 288)
        Me.pnlAVista.Name = "pnlAVista"
        Me.pnlAVista.Size = New System.Drawing.Size(430, 55)
        Me.pnlAVista.TabIndex = 329
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(283, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 15)
        Me.Label12.TabIndex = 4584
        Me.Label12.Text = "Pagamento"
        '
        'cboPagamento
        '
        Me.cboPagamento.BackColor = System.Drawing.Color.White
        Me.cboPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPagamento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboPagamento.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPagamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPagamento.FormattingEnabled = True
        Me.cboPagamento.Location = New System.Drawing.Point(286, 18)
        Me.cboPagamento.Margin = New System.Windows.Forms.Padding(2)
        Me.cboPagamento.Name = "cboPagamento"
        Me.cboPagamento.Size = New System.Drawing.Size(118, 25)
        Me.cboPagamento.TabIndex = 4583
        '
        'txtCaixaInc
        '
        Me.txtCaixaInc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixaInc.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixaInc.Location = New System.Drawing.Point(11, 18)
        Me.txtCaixaInc.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixaInc.MaxLength = 32767
        Me.txtCaixaInc.MultiLineScroll = False
        Me.txtCaixaInc.Name = "txtCaixaInc"
        Me.txtCaixaInc.Password = False
        Me.txtCaixaInc.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixaInc.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixaInc.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCaixaInc.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixaInc.TabIndex = 4579
        Me.txtCaixaInc.Text = "000"
        Me.txtCaixaInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(8, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 15)
        Me.Label7.TabIndex = 4580
        Me.Label7.Text = "Caixa"
        '
        'lblCaixaInc
        '
        Me.lblCaixaInc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCaixaInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixaInc.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixaInc.ForeColor = System.Drawing.Color.Black
        Me.lblCaixaInc.Location = New System.Drawing.Point(57, 18)
        Me.lblCaixaInc.Name = "lblCaixaInc"
        Me.lblCaixaInc.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixaInc.TabIndex = 4581
        Me.lblCaixaInc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(261, 85)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 15)
        Me.Label26.TabIndex = 328
        Me.Label26.Text = "Dia"
        '
        'txtDia
        '
        Me.txtDia.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDia.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDia.Location = New System.Drawing.Point(264, 103)
        Me.txtDia.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDia.MaxLength = 32767
        Me.txtDia.MultiLineScroll = False
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Password = False
        Me.txtDia.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDia.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDia.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtDia.Size = New System.Drawing.Size(32, 24)
        Me.txtDia.TabIndex = 327
        Me.txtDia.Text = "00"
        Me.txtDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(82, 110)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 15)
        Me.Label17.TabIndex = 323
        Me.Label17.Text = "X"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(309, 28)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 15)
        Me.Label15.TabIndex = 322
        Me.Label15.Text = "Total parcelado"
        '
        'lblTotalParcelado
        '
        Me.lblTotalParcelado.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblTotalParcelado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotalParcelado.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblTotalParcelado.ForeColor = System.Drawing.Color.Black
        Me.lblTotalParcelado.Location = New System.Drawing.Point(313, 46)
        Me.lblTotalParcelado.Name = "lblTotalParcelado"
        Me.lblTotalParcelado.Size = New System.Drawing.Size(112, 24)
        Me.lblTotalParcelado.TabIndex = 321
        Me.lblTotalParcelado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGerar
        '
        Me.btnGerar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGerar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGerar.FlatAppearance.BorderSize = 0
        Me.btnGerar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGerar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnGerar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGerar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGerar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGerar.ForeColor = System.Drawing.Color.White
        Me.btnGerar.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnGerar.IconColor = System.Drawing.Color.White
        Me.btnGerar.IconSize = 16
        Me.btnGerar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGerar.Location = New System.Drawing.Point(313, 100)
        Me.btnGerar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGerar.Name = "btnGerar"
        Me.btnGerar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnGerar.PN_BorderRadius = 4
        Me.btnGerar.PN_BorderSize = 1
        Me.btnGerar.PN_Checked = False
        Me.btnGerar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnGerar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnGerar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnGerar.PN_IsCheck = False
        Me.btnGerar.PN_Style = "Primary"
        Me.btnGerar.Rotation = 0R
        Me.btnGerar.Size = New System.Drawing.Size(112, 28)
        Me.btnGerar.TabIndex = 320
        Me.btnGerar.Text = "Gerar"
        Me.btnGerar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGerar.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(103, 86)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 15)
        Me.Label14.TabIndex = 319
        Me.Label14.Text = "Prazo"
        '
        'cboPrazo
        '
        Me.cboPrazo.BackColor = System.Drawing.Color.White
        Me.cboPrazo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrazo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboPrazo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrazo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPrazo.FormattingEnabled = True
        Me.cboPrazo.Items.AddRange(New Object() {"30 Dias", "Dia do mês", "7 Dias", "15 Dias", "à Vista"})
        Me.cboPrazo.Location = New System.Drawing.Point(106, 104)
        Me.cboPrazo.Margin = New System.Windows.Forms.Padding(2)
        Me.cboPrazo.Name = "cboPrazo"
        Me.cboPrazo.Size = New System.Drawing.Size(140, 25)
        Me.cboPrazo.TabIndex = 318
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
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasInc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.grdContasInc.ColumnHeadersHeight = 35
        Me.grdContasInc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdContasInc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cParcela, Me.cPrazo, Me.cTitulo, Me.cVencimento, Me.cValor})
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdContasInc.DefaultCellStyle = DataGridViewCellStyle42
        Me.grdContasInc.EnableHeadersVisualStyles = False
        Me.grdContasInc.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdContasInc.Location = New System.Drawing.Point(35, 156)
        Me.grdContasInc.MultiSelect = False
        Me.grdContasInc.Name = "grdContasInc"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasInc.RowHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.grdContasInc.RowHeadersVisible = False
        Me.grdContasInc.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.Black
        Me.grdContasInc.RowsDefaultCellStyle = DataGridViewCellStyle44
        Me.grdContasInc.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdContasInc.RowTemplate.Height = 28
        Me.grdContasInc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdContasInc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdContasInc.ShowEditingIcon = False
        Me.grdContasInc.Size = New System.Drawing.Size(390, 171)
        Me.grdContasInc.TabIndex = 317
        '
        'cParcela
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cParcela.DefaultCellStyle = DataGridViewCellStyle45
        Me.cParcela.HeaderText = "Parc."
        Me.cParcela.Name = "cParcela"
        Me.cParcela.ReadOnly = True
        Me.cParcela.Visible = False
        Me.cParcela.Width = 60
        '
        'cPrazo
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cPrazo.DefaultCellStyle = DataGridViewCellStyle46
        Me.cPrazo.HeaderText = "Prazo"
        Me.cPrazo.Name = "cPrazo"
        Me.cPrazo.Visible = False
        Me.cPrazo.Width = 60
        '
        'cTitulo
        '
        Me.cTitulo.DataPropertyName = "NCheque"
        Me.cTitulo.HeaderText = "Titulo"
        Me.cTitulo.Name = "cTitulo"
        Me.cTitulo.Width = 130
        '
        'cVencimento
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVencimento.DefaultCellStyle = DataGridViewCellStyle47
        Me.cVencimento.HeaderText = "Vencimento"
        Me.cVencimento.Name = "cVencimento"
        Me.cVencimento.Width = 130
        '
        'cValor
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cValor.DefaultCellStyle = DataGridViewCellStyle48
        Me.cValor.HeaderText = "Valor"
        Me.cValor.Name = "cValor"
        Me.cValor.Width = 130
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(491, 198)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 15)
        Me.Label11.TabIndex = 226
        Me.Label11.Text = "Observação"
        '
        'txtObservacao
        '
        Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacao.Location = New System.Drawing.Point(494, 214)
        Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtObservacao.MaxLength = 32767
        Me.txtObservacao.MultiLineScroll = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.Password = False
        Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtObservacao.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtObservacao.Size = New System.Drawing.Size(330, 55)
        Me.txtObservacao.TabIndex = 225
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'lblCentroCusto
        '
        Me.lblCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblCentroCusto.Location = New System.Drawing.Point(554, 159)
        Me.lblCentroCusto.Name = "lblCentroCusto"
        Me.lblCentroCusto.Size = New System.Drawing.Size(270, 24)
        Me.lblCentroCusto.TabIndex = 223
        Me.lblCentroCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(491, 144)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 15)
        Me.Label10.TabIndex = 222
        Me.Label10.Text = "Centro de Custo"
        '
        'txtCentroCusto
        '
        Me.txtCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCentroCusto.Location = New System.Drawing.Point(494, 159)
        Me.txtCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCentroCusto.MaxLength = 32767
        Me.txtCentroCusto.MultiLineScroll = False
        Me.txtCentroCusto.Name = "txtCentroCusto"
        Me.txtCentroCusto.Password = False
        Me.txtCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCentroCusto.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCentroCusto.Size = New System.Drawing.Size(59, 24)
        Me.txtCentroCusto.TabIndex = 221
        Me.txtCentroCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPlanoContas
        '
        Me.lblPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblPlanoContas.Location = New System.Drawing.Point(554, 104)
        Me.lblPlanoContas.Name = "lblPlanoContas"
        Me.lblPlanoContas.Size = New System.Drawing.Size(270, 24)
        Me.lblPlanoContas.TabIndex = 219
        Me.lblPlanoContas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(491, 89)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 15)
        Me.Label8.TabIndex = 218
        Me.Label8.Text = "Plano de Contas"
        '
        'txtPlanoContas
        '
        Me.txtPlanoContas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanoContas.Location = New System.Drawing.Point(494, 104)
        Me.txtPlanoContas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPlanoContas.MaxLength = 32767
        Me.txtPlanoContas.MultiLineScroll = False
        Me.txtPlanoContas.Name = "txtPlanoContas"
        Me.txtPlanoContas.Password = False
        Me.txtPlanoContas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPlanoContas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPlanoContas.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtPlanoContas.Size = New System.Drawing.Size(59, 24)
        Me.txtPlanoContas.TabIndex = 217
        Me.txtPlanoContas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(32, 86)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 15)
        Me.Label6.TabIndex = 212
        Me.Label6.Text = "Parcelas"
        '
        'txtParcelas
        '
        Me.txtParcelas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtParcelas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParcelas.Location = New System.Drawing.Point(35, 104)
        Me.txtParcelas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtParcelas.MaxLength = 32767
        Me.txtParcelas.MultiLineScroll = False
        Me.txtParcelas.Name = "txtParcelas"
        Me.txtParcelas.Password = False
        Me.txtParcelas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtParcelas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtParcelas.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtParcelas.Size = New System.Drawing.Size(47, 24)
        Me.txtParcelas.TabIndex = 211
        Me.txtParcelas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(181, 28)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 210
        Me.Label5.Text = "Valor Total (R$)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(491, 27)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 15)
        Me.Label4.TabIndex = 209
        Me.Label4.Text = "Forma de Cobrança"
        '
        'txtValorTotal
        '
        Me.txtValorTotal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorTotal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorTotal.Location = New System.Drawing.Point(184, 46)
        Me.txtValorTotal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorTotal.MaxLength = 32767
        Me.txtValorTotal.MultiLineScroll = False
        Me.txtValorTotal.Name = "txtValorTotal"
        Me.txtValorTotal.Password = False
        Me.txtValorTotal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorTotal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorTotal.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtValorTotal.Size = New System.Drawing.Size(112, 24)
        Me.txtValorTotal.TabIndex = 208
        Me.txtValorTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboFormaCobranca
        '
        Me.cboFormaCobranca.BackColor = System.Drawing.Color.White
        Me.cboFormaCobranca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormaCobranca.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFormaCobranca.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFormaCobranca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFormaCobranca.FormattingEnabled = True
        Me.cboFormaCobranca.Location = New System.Drawing.Point(494, 45)
        Me.cboFormaCobranca.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFormaCobranca.Name = "cboFormaCobranca"
        Me.cboFormaCobranca.Size = New System.Drawing.Size(158, 25)
        Me.cboFormaCobranca.TabIndex = 207
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(32, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 15)
        Me.Label1.TabIndex = 206
        Me.Label1.Text = "Nota Fiscal / Origem"
        '
        'txtDocumentoOrigem
        '
        Me.txtDocumentoOrigem.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDocumentoOrigem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumentoOrigem.Location = New System.Drawing.Point(35, 46)
        Me.txtDocumentoOrigem.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDocumentoOrigem.MaxLength = 32767
        Me.txtDocumentoOrigem.MultiLineScroll = False
        Me.txtDocumentoOrigem.Name = "txtDocumentoOrigem"
        Me.txtDocumentoOrigem.Password = False
        Me.txtDocumentoOrigem.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDocumentoOrigem.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDocumentoOrigem.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtDocumentoOrigem.Size = New System.Drawing.Size(133, 24)
        Me.txtDocumentoOrigem.TabIndex = 205
        Me.txtDocumentoOrigem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.btnSelectAll)
        Me.TabPage2.Controls.Add(Me.btnAtualizar)
        Me.TabPage2.Controls.Add(Me.grdContasEd)
        Me.TabPage2.Controls.Add(Me.tabEdicao)
        Me.TabPage2.Controls.Add(Me.btnFiltro)
        Me.TabPage2.Controls.Add(Me.chkCPagas)
        Me.TabPage2.Controls.Add(Me.chkCAbertas)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(34, 3, 26, 3)
        Me.TabPage2.Size = New System.Drawing.Size(915, 404)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(66, 22)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 15)
        Me.Label9.TabIndex = 4584
        Me.Label9.Text = "Marcar/desmarcar todas"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.FlatAppearance.BorderSize = 0
        Me.btnSelectAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectAll.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSelectAll.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectAll.IconChar = FontAwesome.Sharp.IconChar.CheckSquare
        Me.btnSelectAll.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnSelectAll.IconSize = 35
        Me.btnSelectAll.Location = New System.Drawing.Point(28, 11)
        Me.btnSelectAll.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectAll.PN_BorderRadius = 0
        Me.btnSelectAll.PN_BorderSize = 0
        Me.btnSelectAll.PN_Checked = False
        Me.btnSelectAll.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSelectAll.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSelectAll.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSelectAll.PN_IsCheck = False
        Me.btnSelectAll.PN_Style = Nothing
        Me.btnSelectAll.Rotation = 0R
        Me.btnSelectAll.Size = New System.Drawing.Size(42, 38)
        Me.btnSelectAll.TabIndex = 4583
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectAll.UseVisualStyleBackColor = False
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
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(847, 5)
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
        Me.btnAtualizar.TabIndex = 4582
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'grdContasEd
        '
        Me.grdContasEd.AllowUserToAddRows = False
        Me.grdContasEd.AllowUserToOrderColumns = True
        Me.grdContasEd.AllowUserToResizeRows = False
        Me.grdContasEd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdContasEd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdContasEd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdContasEd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasEd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.grdContasEd.ColumnHeadersHeight = 35
        Me.grdContasEd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdContasEd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIdEd, Me.cSel, Me.colSalvar, Me.cFaturamento, Me.colEdDocumento, Me.DataGridViewTextBoxColumn2, Me.colSituacao, Me.DataGridViewTextBoxColumn1, Me.colEdTitulo, Me.colFCodForma, Me.colFCobranca, Me.colEdVencimento, Me.colEdPagamento, Me.colEdValor, Me.colEdDesconto, Me.cAcrescimo, Me.colEdCodVendedor, Me.colEdCodPC, Me.colEdPlanoContas, Me.colEdCodCC, Me.colEdCentroCusto, Me.colEdObservacao, Me.colEdLoja, Me.colCaixa})
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdContasEd.DefaultCellStyle = DataGridViewCellStyle50
        Me.grdContasEd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdContasEd.EnableHeadersVisualStyles = False
        Me.grdContasEd.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdContasEd.Location = New System.Drawing.Point(34, 45)
        Me.grdContasEd.MultiSelect = False
        Me.grdContasEd.Name = "grdContasEd"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContasEd.RowHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.grdContasEd.RowHeadersVisible = False
        Me.grdContasEd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Black
        Me.grdContasEd.RowsDefaultCellStyle = DataGridViewCellStyle52
        Me.grdContasEd.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdContasEd.RowTemplate.Height = 28
        Me.grdContasEd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdContasEd.ShowEditingIcon = False
        Me.grdContasEd.Size = New System.Drawing.Size(855, 292)
        Me.grdContasEd.TabIndex = 4566
        '
        'colIdEd
        '
        Me.colIdEd.DataPropertyName = "Id"
        Me.colIdEd.HeaderText = "Id"
        Me.colIdEd.Name = "colIdEd"
        Me.colIdEd.Visible = False
        '
        'cSel
        '
        Me.cSel.HeaderText = "Sel."
        Me.cSel.Name = "cSel"
        Me.cSel.Width = 30
        '
        'colSalvar
        '
        Me.colSalvar.HeaderText = "Salvar"
        Me.colSalvar.Name = "colSalvar"
        Me.colSalvar.ReadOnly = True
        Me.colSalvar.Visible = False
        '
        'cFaturamento
        '
        Me.cFaturamento.DataPropertyName = "DataFaturamento"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.Format = "d"
        Me.cFaturamento.DefaultCellStyle = DataGridViewCellStyle53
        Me.cFaturamento.HeaderText = "Faturamento"
        Me.cFaturamento.Name = "cFaturamento"
        Me.cFaturamento.ReadOnly = True
        Me.cFaturamento.Width = 120
        '
        'colEdDocumento
        '
        Me.colEdDocumento.DataPropertyName = "NumeroDocumento"
        Me.colEdDocumento.HeaderText = "Documento"
        Me.colEdDocumento.Name = "colEdDocumento"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Prazo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'colSituacao
        '
        Me.colSituacao.DataPropertyName = "Situacao"
        Me.colSituacao.HeaderText = "Situacao"
        Me.colSituacao.Name = "colSituacao"
        Me.colSituacao.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Parcela"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn1.HeaderText = "Parc."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'colEdTitulo
        '
        Me.colEdTitulo.DataPropertyName = "NumeroFaturaBco"
        Me.colEdTitulo.HeaderText = "Título"
        Me.colEdTitulo.Name = "colEdTitulo"
        Me.colEdTitulo.Width = 130
        '
        'colFCodForma
        '
        Me.colFCodForma.DataPropertyName = "TipoCobranca"
        Me.colFCodForma.HeaderText = "colFCobranca"
        Me.colFCodForma.Name = "colFCodForma"
        Me.colFCodForma.Visible = False
        '
        'colFCobranca
        '
        Me.colFCobranca.DataPropertyName = "DescTipoCobranca"
        Me.colFCobranca.HeaderText = "Forma Cobrança"
        Me.colFCobranca.Name = "colFCobranca"
        Me.colFCobranca.Width = 140
        '
        'colEdVencimento
        '
        Me.colEdVencimento.DataPropertyName = "Vencimento"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.Format = "d"
        DataGridViewCellStyle63.NullValue = Nothing
        Me.colEdVencimento.DefaultCellStyle = DataGridViewCellStyle63
        Me.colEdVencimento.HeaderText = "Vencimento"
        Me.colEdVencimento.Name = "colEdVencimento"
        Me.colEdVencimento.Width = 120
        '
        'colEdPagamento
        '
        Me.colEdPagamento.DataPropertyName = "DataPagamento"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.Format = "d"
        Me.colEdPagamento.DefaultCellStyle = DataGridViewCellStyle54
        Me.colEdPagamento.HeaderText = "Pagamento"
        Me.colEdPagamento.Name = "colEdPagamento"
        Me.colEdPagamento.ReadOnly = True
        Me.colEdPagamento.Width = 120
        '
        'colEdValor
        '
        Me.colEdValor.DataPropertyName = "ValorParcela"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N2"
        Me.colEdValor.DefaultCellStyle = DataGridViewCellStyle55
        Me.colEdValor.HeaderText = "Valor"
        Me.colEdValor.Name = "colEdValor"
        Me.colEdValor.Width = 120
        '
        'colEdDesconto
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Format = "N2"
        Me.colEdDesconto.DefaultCellStyle = DataGridViewCellStyle56
        Me.colEdDesconto.HeaderText = "Desconto"
        Me.colEdDesconto.Name = "colEdDesconto"
        Me.colEdDesconto.Width = 75
        '
        'cAcrescimo
        '
        Me.cAcrescimo.HeaderText = "Acréscimo"
        Me.cAcrescimo.Name = "cAcrescimo"
        Me.cAcrescimo.Visible = False
        Me.cAcrescimo.Width = 75
        '
        'colEdCodVendedor
        '
        Me.colEdCodVendedor.DataPropertyName = "Responsavel"
        Me.colEdCodVendedor.HeaderText = "Cod Vendedor"
        Me.colEdCodVendedor.Name = "colEdCodVendedor"
        Me.colEdCodVendedor.Visible = False
        '
        'colEdCodPC
        '
        Me.colEdCodPC.DataPropertyName = "cPlanoContas"
        Me.colEdCodPC.HeaderText = "Cód. P.C."
        Me.colEdCodPC.Name = "colEdCodPC"
        Me.colEdCodPC.Visible = False
        '
        'colEdPlanoContas
        '
        Me.colEdPlanoContas.DataPropertyName = "DPlanoContas"
        Me.colEdPlanoContas.HeaderText = "Plano de Contas"
        Me.colEdPlanoContas.Name = "colEdPlanoContas"
        Me.colEdPlanoContas.Width = 300
        '
        'colEdCodCC
        '
        Me.colEdCodCC.DataPropertyName = "cCentroCusto"
        Me.colEdCodCC.HeaderText = "colEdCodCC"
        Me.colEdCodCC.Name = "colEdCodCC"
        Me.colEdCodCC.Visible = False
        '
        'colEdCentroCusto
        '
        Me.colEdCentroCusto.DataPropertyName = "DCentroCusto"
        Me.colEdCentroCusto.HeaderText = "Centro de Custo"
        Me.colEdCentroCusto.Name = "colEdCentroCusto"
        Me.colEdCentroCusto.Width = 300
        '
        'colEdObservacao
        '
        Me.colEdObservacao.DataPropertyName = "Observacao"
        Me.colEdObservacao.HeaderText = "Observação"
        Me.colEdObservacao.Name = "colEdObservacao"
        Me.colEdObservacao.Width = 400
        '
        'colEdLoja
        '
        Me.colEdLoja.DataPropertyName = "Empresa"
        Me.colEdLoja.HeaderText = "Loja"
        Me.colEdLoja.Name = "colEdLoja"
        Me.colEdLoja.Visible = False
        '
        'colCaixa
        '
        Me.colCaixa.DataPropertyName = "Caixa"
        Me.colCaixa.HeaderText = "Caixa"
        Me.colCaixa.Name = "colCaixa"
        Me.colCaixa.ReadOnly = True
        '
        'tabEdicao
        '
        Me.tabEdicao.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.tabEdicao.Controls.Add(Me.TabPage3)
        Me.tabEdicao.Controls.Add(Me.TabPage4)
        Me.tabEdicao.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabEdicao.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabEdicao.Location = New System.Drawing.Point(34, 337)
        Me.tabEdicao.Multiline = True
        Me.tabEdicao.Name = "tabEdicao"
        Me.tabEdicao.PN_MostraAbas = True
        Me.tabEdicao.SelectedIndex = 0
        Me.tabEdicao.Size = New System.Drawing.Size(855, 64)
        Me.tabEdicao.TabIndex = 4581
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.txtCaixa)
        Me.TabPage3.Controls.Add(Me.btnLiquidar)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.btnFindCaixa)
        Me.TabPage3.Controls.Add(Me.dtpPagamento)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.lblCaixa)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(815, 69)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "TabPage3"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblQtdLiquidar)
        Me.Panel1.Controls.Add(Me.lblTotLiquidar)
        Me.Panel1.Location = New System.Drawing.Point(272, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(251, 32)
        Me.Panel1.TabIndex = 208
        '
        'lblQtdLiquidar
        '
        Me.lblQtdLiquidar.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdLiquidar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdLiquidar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdLiquidar.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdLiquidar.Location = New System.Drawing.Point(0, 0)
        Me.lblQtdLiquidar.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdLiquidar.Name = "lblQtdLiquidar"
        Me.lblQtdLiquidar.Size = New System.Drawing.Size(210, 32)
        Me.lblQtdLiquidar.TabIndex = 4586
        Me.lblQtdLiquidar.Text = ".."
        Me.lblQtdLiquidar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotLiquidar
        '
        Me.lblTotLiquidar.AutoSize = True
        Me.lblTotLiquidar.BackColor = System.Drawing.Color.Transparent
        Me.lblTotLiquidar.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotLiquidar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotLiquidar.ForeColor = System.Drawing.Color.Black
        Me.lblTotLiquidar.Location = New System.Drawing.Point(210, 0)
        Me.lblTotLiquidar.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotLiquidar.Name = "lblTotLiquidar"
        Me.lblTotLiquidar.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotLiquidar.Size = New System.Drawing.Size(41, 26)
        Me.lblTotLiquidar.TabIndex = 4585
        Me.lblTotLiquidar.Text = "0,00"
        Me.lblTotLiquidar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCaixa
        '
        Me.txtCaixa.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixa.Location = New System.Drawing.Point(9, 30)
        Me.txtCaixa.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixa.MaxLength = 32767
        Me.txtCaixa.MultiLineScroll = False
        Me.txtCaixa.Name = "txtCaixa"
        Me.txtCaixa.Password = False
        Me.txtCaixa.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixa.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixa.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCaixa.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixa.TabIndex = 4575
        Me.txtCaixa.Text = "000"
        Me.txtCaixa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(6, 15)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 15)
        Me.Label23.TabIndex = 4576
        Me.Label23.Text = "Caixa"
        '
        'dtpPagamento
        '
        Me.dtpPagamento.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPagamento.Checked = False
        Me.dtpPagamento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPagamento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPagamento.Location = New System.Drawing.Point(535, 27)
        Me.dtpPagamento.Name = "dtpPagamento"
        Me.dtpPagamento.Size = New System.Drawing.Size(115, 27)
        Me.dtpPagamento.TabIndex = 4568
        Me.dtpPagamento.Tag = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(434, 9)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 15)
        Me.Label20.TabIndex = 4572
        Me.Label20.Text = "Total a liquidar"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(532, 9)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 15)
        Me.Label19.TabIndex = 4569
        Me.Label19.Text = "Pagamento"
        '
        'lblCaixa
        '
        Me.lblCaixa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixa.ForeColor = System.Drawing.Color.Black
        Me.lblCaixa.Location = New System.Drawing.Point(55, 30)
        Me.lblCaixa.Name = "lblCaixa"
        Me.lblCaixa.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixa.TabIndex = 4577
        Me.lblCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.btnDesfazer)
        Me.TabPage4.Controls.Add(Me.lblContasSel)
        Me.TabPage4.Controls.Add(Me.lblContasTot)
        Me.TabPage4.Controls.Add(Me.btnExcluir)
        Me.TabPage4.Controls.Add(Me.btnAlterar)
        Me.TabPage4.Controls.Add(Me.btnImprimir)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(815, 69)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "TabPage4"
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
        Me.btnDesfazer.Location = New System.Drawing.Point(170, 16)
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
        Me.btnDesfazer.TabIndex = 4585
        Me.btnDesfazer.Text = "Desfazer"
        Me.btnDesfazer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDesfazer.UseVisualStyleBackColor = False
        Me.btnDesfazer.Visible = False
        '
        'lblContasSel
        '
        Me.lblContasSel.BackColor = System.Drawing.Color.Transparent
        Me.lblContasSel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContasSel.ForeColor = System.Drawing.Color.DimGray
        Me.lblContasSel.Location = New System.Drawing.Point(322, 16)
        Me.lblContasSel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblContasSel.Name = "lblContasSel"
        Me.lblContasSel.Size = New System.Drawing.Size(346, 16)
        Me.lblContasSel.TabIndex = 4584
        Me.lblContasSel.Text = "-"
        Me.lblContasSel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContasTot
        '
        Me.lblContasTot.BackColor = System.Drawing.Color.Transparent
        Me.lblContasTot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContasTot.ForeColor = System.Drawing.Color.DimGray
        Me.lblContasTot.Location = New System.Drawing.Point(322, 38)
        Me.lblContasTot.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblContasTot.Name = "lblContasTot"
        Me.lblContasTot.Size = New System.Drawing.Size(346, 16)
        Me.lblContasTot.TabIndex = 4583
        Me.lblContasTot.Text = "-"
        Me.lblContasTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExcluir
        '
        Me.btnExcluir.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnExcluir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluir.FlatAppearance.BorderSize = 0
        Me.btnExcluir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcluir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExcluir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluir.ForeColor = System.Drawing.Color.White
        Me.btnExcluir.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btnExcluir.IconColor = System.Drawing.Color.White
        Me.btnExcluir.IconSize = 24
        Me.btnExcluir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExcluir.Location = New System.Drawing.Point(170, 16)
        Me.btnExcluir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnExcluir.PN_BorderRadius = 4
        Me.btnExcluir.PN_BorderSize = 1
        Me.btnExcluir.PN_Checked = False
        Me.btnExcluir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnExcluir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnExcluir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnExcluir.PN_IsCheck = False
        Me.btnExcluir.PN_Style = Nothing
        Me.btnExcluir.Rotation = 0R
        Me.btnExcluir.Size = New System.Drawing.Size(132, 38)
        Me.btnExcluir.TabIndex = 4582
        Me.btnExcluir.Text = "Excluir..."
        Me.btnExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluir.UseVisualStyleBackColor = False
        '
        'btnAlterar
        '
        Me.btnAlterar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnAlterar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnAlterar.FlatAppearance.BorderSize = 0
        Me.btnAlterar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnAlterar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnAlterar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAlterar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAlterar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAlterar.ForeColor = System.Drawing.Color.White
        Me.btnAlterar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnAlterar.IconColor = System.Drawing.Color.White
        Me.btnAlterar.IconSize = 24
        Me.btnAlterar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAlterar.Location = New System.Drawing.Point(28, 16)
        Me.btnAlterar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAlterar.Name = "btnAlterar"
        Me.btnAlterar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnAlterar.PN_BorderRadius = 4
        Me.btnAlterar.PN_BorderSize = 1
        Me.btnAlterar.PN_Checked = False
        Me.btnAlterar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAlterar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAlterar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAlterar.PN_IsCheck = False
        Me.btnAlterar.PN_Style = "Success"
        Me.btnAlterar.Rotation = 0R
        Me.btnAlterar.Size = New System.Drawing.Size(132, 38)
        Me.btnAlterar.TabIndex = 4581
        Me.btnAlterar.Text = "Salvar"
        Me.btnAlterar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAlterar.UseVisualStyleBackColor = False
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
        Me.btnImprimir.Location = New System.Drawing.Point(680, 16)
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
        Me.btnImprimir.TabIndex = 4580
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        Me.btnImprimir.Visible = False
        '
        'chkCPagas
        '
        Me.chkCPagas.AutoSize = True
        Me.chkCPagas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCPagas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCPagas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.chkCPagas.Location = New System.Drawing.Point(471, 15)
        Me.chkCPagas.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCPagas.Name = "chkCPagas"
        Me.chkCPagas.Size = New System.Drawing.Size(66, 25)
        Me.chkCPagas.TabIndex = 4561
        Me.chkCPagas.Text = "Pagas"
        Me.chkCPagas.UseVisualStyleBackColor = True
        '
        'chkCAbertas
        '
        Me.chkCAbertas.AutoSize = True
        Me.chkCAbertas.Checked = True
        Me.chkCAbertas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCAbertas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCAbertas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCAbertas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.chkCAbertas.Location = New System.Drawing.Point(330, 15)
        Me.chkCAbertas.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCAbertas.Name = "chkCAbertas"
        Me.chkCAbertas.Size = New System.Drawing.Size(99, 25)
        Me.chkCAbertas.TabIndex = 4560
        Me.chkCAbertas.Text = "em Aberto"
        Me.chkCAbertas.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.dtDataInicio)
        Me.TabPage5.Controls.Add(Me.DateTimePicker1)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(915, 404)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(104, 85)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 15)
        Me.Label18.TabIndex = 4567
        Me.Label18.Text = "Vencimento entre"
        Me.Label18.Visible = False
        '
        'dtDataInicio
        '
        Me.dtDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataInicio.Checked = False
        Me.dtDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDataInicio.Location = New System.Drawing.Point(103, 103)
        Me.dtDataInicio.Name = "dtDataInicio"
        Me.dtDataInicio.ShowCheckBox = True
        Me.dtDataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtDataInicio.TabIndex = 386
        Me.dtDataInicio.Tag = ""
        Me.dtDataInicio.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(103, 136)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(138, 27)
        Me.DateTimePicker1.TabIndex = 4562
        Me.DateTimePicker1.Tag = ""
        Me.DateTimePicker1.Visible = False
        '
        'pnlCliente
        '
        Me.pnlCliente.Controls.Add(Me.Label24)
        Me.pnlCliente.Controls.Add(Me.Label13)
        Me.pnlCliente.Controls.Add(Me.Label25)
        Me.pnlCliente.Controls.Add(Me.lblID)
        Me.pnlCliente.Controls.Add(Me.Label2)
        Me.pnlCliente.Controls.Add(Me.txtCodigoCliente)
        Me.pnlCliente.Controls.Add(Me.txtCPF)
        Me.pnlCliente.Controls.Add(Me.Label3)
        Me.pnlCliente.Controls.Add(Me.btnFindCliente)
        Me.pnlCliente.Controls.Add(Me.lblCliente)
        Me.pnlCliente.Controls.Add(Me.btnAddCliente)
        Me.pnlCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCliente.Location = New System.Drawing.Point(1, 1)
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New System.Drawing.Size(915, 89)
        Me.pnlCliente.TabIndex = 208
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(697, 34)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 15)
        Me.Label24.TabIndex = 207
        Me.Label24.Text = "Telefone"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(254, 35)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 15)
        Me.Label13.TabIndex = 205
        Me.Label13.Text = "Fornecedor"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(699, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(190, 24)
        Me.Label25.TabIndex = 206
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.Color.Silver
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.Silver
        Me.lblID.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblID.Location = New System.Drawing.Point(61, 13)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(61, 20)
        Me.lblID.TabIndex = 192
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblID.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(32, 35)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "Código"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(35, 52)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 1
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCPF
        '
        Me.txtCPF.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Location = New System.Drawing.Point(107, 52)
        Me.txtCPF.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPF.MaxLength = 32767
        Me.txtCPF.MultiLineScroll = False
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Password = False
        Me.txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPF.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCPF.Size = New System.Drawing.Size(140, 24)
        Me.txtCPF.TabIndex = 203
        Me.txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(104, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "CPF / CNPJ"
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Black
        Me.lblCliente.Location = New System.Drawing.Point(256, 52)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(363, 24)
        Me.lblCliente.TabIndex = 202
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnTitMenuL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        Me.btnTitMenuL.IconColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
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
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1105, 58)
        Me.pnlTitulo.TabIndex = 8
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
        Me.btnMenuH.Location = New System.Drawing.Point(892, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(933, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(973, 0)
        Me.btnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.btnMin.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(51, Byte), Integer))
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
        Me.lblTitulo.Size = New System.Drawing.Size(299, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Contas Pagar"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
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
        Me.btnMax.Location = New System.Drawing.Point(1015, 0)
        Me.btnMax.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMax.Name = "btnMax"
        Me.btnMax.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.btnMax.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(51, Byte), Integer))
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
        Me.btnFechar.Location = New System.Drawing.Point(1051, 0)
        Me.btnFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Padding = New System.Windows.Forms.Padding(0, 4, 5, 0)
        Me.btnFechar.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnFechar.PN_BorderRadius = 0
        Me.btnFechar.PN_BorderSize = 0
        Me.btnFechar.PN_Checked = False
        Me.btnFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFechar.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.btnFechar.PN_IsCheck = False
        Me.btnFechar.PN_Style = Nothing
        Me.btnFechar.Rotation = 0R
        Me.btnFechar.Size = New System.Drawing.Size(54, 58)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFechar.UseVisualStyleBackColor = False
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAConsulta)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnALiquidar)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAEditar)
        Me.pnlMenuL.Controls.Add(Me.btnAIncluir)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 510)
        Me.pnlMenuL.TabIndex = 9
        '
        'btnAConsulta
        '
        Me.btnAConsulta.BackColor = System.Drawing.Color.Transparent
        Me.btnAConsulta.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAConsulta.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAConsulta.FlatAppearance.BorderSize = 0
        Me.btnAConsulta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAConsulta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAConsulta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAConsulta.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAConsulta.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAConsulta.ForeColor = System.Drawing.Color.White
        Me.btnAConsulta.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnAConsulta.IconColor = System.Drawing.Color.White
        Me.btnAConsulta.IconSize = 24
        Me.btnAConsulta.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsulta.Location = New System.Drawing.Point(0, 186)
        Me.btnAConsulta.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAConsulta.Name = "btnAConsulta"
        Me.btnAConsulta.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAConsulta.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAConsulta.PN_BorderRadius = 0
        Me.btnAConsulta.PN_BorderSize = 0
        Me.btnAConsulta.PN_Checked = False
        Me.btnAConsulta.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAConsulta.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnAConsulta.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAConsulta.PN_IsCheck = False
        Me.btnAConsulta.PN_Style = Nothing
        Me.btnAConsulta.Rotation = 0R
        Me.btnAConsulta.Size = New System.Drawing.Size(188, 34)
        Me.btnAConsulta.TabIndex = 193
        Me.btnAConsulta.Text = "Consultas"
        Me.btnAConsulta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsulta.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAConsulta.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.Bars
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 144)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnALiquidar
        '
        Me.btnALiquidar.BackColor = System.Drawing.Color.Transparent
        Me.btnALiquidar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnALiquidar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnALiquidar.FlatAppearance.BorderSize = 0
        Me.btnALiquidar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnALiquidar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnALiquidar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnALiquidar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnALiquidar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnALiquidar.ForeColor = System.Drawing.Color.White
        Me.btnALiquidar.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btnALiquidar.IconColor = System.Drawing.Color.NavajoWhite
        Me.btnALiquidar.IconSize = 24
        Me.btnALiquidar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnALiquidar.Location = New System.Drawing.Point(0, 110)
        Me.btnALiquidar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnALiquidar.Name = "btnALiquidar"
        Me.btnALiquidar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnALiquidar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnALiquidar.PN_BorderRadius = 0
        Me.btnALiquidar.PN_BorderSize = 0
        Me.btnALiquidar.PN_Checked = False
        Me.btnALiquidar.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnALiquidar.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnALiquidar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnALiquidar.PN_IsCheck = True
        Me.btnALiquidar.PN_Style = Nothing
        Me.btnALiquidar.Rotation = 0R
        Me.btnALiquidar.Size = New System.Drawing.Size(188, 34)
        Me.btnALiquidar.TabIndex = 194
        Me.btnALiquidar.Text = "Liquidar"
        Me.btnALiquidar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnALiquidar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnALiquidar.UseVisualStyleBackColor = False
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
        Me.btnMFechar.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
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
        'btnAEditar
        '
        Me.btnAEditar.BackColor = System.Drawing.Color.Transparent
        Me.btnAEditar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEditar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAEditar.FlatAppearance.BorderSize = 0
        Me.btnAEditar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAEditar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAEditar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAEditar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAEditar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAEditar.ForeColor = System.Drawing.Color.White
        Me.btnAEditar.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAEditar.IconColor = System.Drawing.Color.White
        Me.btnAEditar.IconSize = 24
        Me.btnAEditar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEditar.Location = New System.Drawing.Point(0, 76)
        Me.btnAEditar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAEditar.Name = "btnAEditar"
        Me.btnAEditar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEditar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEditar.PN_BorderRadius = 0
        Me.btnAEditar.PN_BorderSize = 0
        Me.btnAEditar.PN_Checked = False
        Me.btnAEditar.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAEditar.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAEditar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAEditar.PN_IsCheck = True
        Me.btnAEditar.PN_Style = Nothing
        Me.btnAEditar.Rotation = 0R
        Me.btnAEditar.Size = New System.Drawing.Size(188, 34)
        Me.btnAEditar.TabIndex = 10
        Me.btnAEditar.Text = "Editar / Excluir"
        Me.btnAEditar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEditar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEditar.UseVisualStyleBackColor = False
        '
        'btnAIncluir
        '
        Me.btnAIncluir.BackColor = System.Drawing.Color.Transparent
        Me.btnAIncluir.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAIncluir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAIncluir.FlatAppearance.BorderSize = 0
        Me.btnAIncluir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAIncluir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAIncluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAIncluir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAIncluir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAIncluir.ForeColor = System.Drawing.Color.White
        Me.btnAIncluir.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnAIncluir.IconColor = System.Drawing.Color.White
        Me.btnAIncluir.IconSize = 24
        Me.btnAIncluir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAIncluir.Location = New System.Drawing.Point(0, 42)
        Me.btnAIncluir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAIncluir.Name = "btnAIncluir"
        Me.btnAIncluir.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAIncluir.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAIncluir.PN_BorderRadius = 0
        Me.btnAIncluir.PN_BorderSize = 0
        Me.btnAIncluir.PN_Checked = False
        Me.btnAIncluir.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAIncluir.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAIncluir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAIncluir.PN_IsCheck = True
        Me.btnAIncluir.PN_Style = Nothing
        Me.btnAIncluir.Rotation = 0R
        Me.btnAIncluir.Size = New System.Drawing.Size(188, 34)
        Me.btnAIncluir.TabIndex = 9
        Me.btnAIncluir.Text = "Incluir"
        Me.btnAIncluir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAIncluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAIncluir.UseVisualStyleBackColor = False
        '
        'fContasPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1105, 568)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fContasPagar"
        Me.Text = "Contas Pagar"
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.pnlAVista.ResumeLayout(False)
        Me.pnlAVista.PerformLayout()
        CType(Me.grdContasInc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdContasEd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEdicao.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.pnlCliente.ResumeLayout(False)
        Me.pnlCliente.PerformLayout()
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
