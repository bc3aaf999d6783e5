Partial Class fConsultaPagar
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConsultaPagar))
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
        Me.lblContP = New System.Windows.Forms.Label()
        Me.lblContEB = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblQtdContas = New System.Windows.Forms.Label()
        Me.lblTotalValor = New System.Windows.Forms.Label()
        Me.lblCarregando = New System.Windows.Forms.Label()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.grdContas = New System.Windows.Forms.DataGridView()
        Me.cId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cSel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cCodigoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cNomeCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cNomeClienteX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cFaturamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTituloBoleto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cParcela = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValorPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDataPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cAcrescimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTipoConta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodTipoConta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodPlanoContas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPlanoContas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodCentroCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCentroCusto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboLoja = New System.Windows.Forms.ComboBox()
        Me.btnFindVd = New SolviVo.PN_BtnFA()
        Me.lblVendedor = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtVendedor = New SolviVo.PN_Text()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtObservacao = New SolviVo.PN_Text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDocumentoOrigem = New SolviVo.PN_Text()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboFormaCobranca = New System.Windows.Forms.ComboBox()
        Me.dtIDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkClientesInativos = New System.Windows.Forms.CheckBox()
        Me.dtIDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.chkTotalParticip = New System.Windows.Forms.CheckBox()
        Me.txtNomeCliente = New SolviVo.PN_Text()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkIgnCartao = New System.Windows.Forms.CheckBox()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.chkSomCartao = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtCPF = New SolviVo.PN_Text()
        Me.cboCartoes = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtValorFim = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFindCC = New SolviVo.PN_BtnFA()
        Me.lblCentroCusto = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.txtCentroCusto = New SolviVo.PN_Text()
        Me.btnFindPC = New SolviVo.PN_BtnFA()
        Me.lblPlanoContas = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCodigoPC = New SolviVo.PN_Text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtValorIni = New SolviVo.PN_Text()
        Me.pnlCliente = New System.Windows.Forms.Panel()
        Me.tabCab = New SolviVo.PN_Tab()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtPDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.cboFormato = New System.Windows.Forms.ComboBox()
        Me.dtVDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.dtPDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.btnFiltro = New SolviVo.PN_BtnFA()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkCAbertas = New System.Windows.Forms.CheckBox()
        Me.dtVDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.chkCPagas = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnSelectAll = New SolviVo.PN_BtnFA()
        Me.lblCaixa = New System.Windows.Forms.Label()
        Me.txtCaixa = New SolviVo.PN_Text()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnLiquidar = New SolviVo.PN_BtnFA()
        Me.dtpPagamento = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnFindCaixa = New SolviVo.PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAExcel = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnALiquidar = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAConsulta = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdContas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.pnlCliente.SuspendLayout()
        Me.tabCab.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(73, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1117, 58)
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
        Me.btnMenuH.IconChar = CType(61641, FontAwesome.Sharp.IconChar)
        Me.btnMenuH.IconColor = System.Drawing.Color.White
        Me.btnMenuH.IconSize = 32
        Me.btnMenuH.Location = New System.Drawing.Point(904, 0)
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
        Me.btnFlutuar.IconChar = CType(62301, FontAwesome.Sharp.IconChar)
        Me.btnFlutuar.IconColor = System.Drawing.Color.White
        Me.btnFlutuar.IconSize = 32
        Me.btnFlutuar.Location = New System.Drawing.Point(945, 0)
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
        Me.btnMin.IconChar = CType(61544, FontAwesome.Sharp.IconChar)
        Me.btnMin.IconColor = System.Drawing.Color.White
        Me.btnMin.IconSize = 32
        Me.btnMin.Location = New System.Drawing.Point(985, 0)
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
        Me.lblTitulo.Text = "Consulta Contas Pagar"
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
        Me.picIcon.IconChar = CType(62781, FontAwesome.Sharp.IconChar)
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
        Me.btnMax.IconChar = CType(62160, FontAwesome.Sharp.IconChar)
        Me.btnMax.IconColor = System.Drawing.Color.White
        Me.btnMax.IconSize = 32
        Me.btnMax.Location = New System.Drawing.Point(1027, 0)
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
        Me.btnFechar.IconChar = CType(61527, FontAwesome.Sharp.IconChar)
        Me.btnFechar.IconColor = System.Drawing.Color.White
        Me.btnFechar.IconSize = 42
        Me.btnFechar.Location = New System.Drawing.Point(1063, 0)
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
        Me.pnlBorda.Size = New System.Drawing.Size(929, 549)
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
        Me.pnlBody.Size = New System.Drawing.Size(927, 547)
        Me.pnlBody.TabIndex = 11
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(1, 122)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(925, 424)
        Me.tabAbas.TabIndex = 207
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.lblContP)
        Me.TabPage1.Controls.Add(Me.lblContEB)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.lblCarregando)
        Me.TabPage1.Controls.Add(Me.btnImprimir)
        Me.TabPage1.Controls.Add(Me.grdContas)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(10, 4, 10, 0)
        Me.TabPage1.Size = New System.Drawing.Size(925, 409)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "TabPage1"
        '
        'lblContP
        '
        Me.lblContP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContP.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblContP.Location = New System.Drawing.Point(10, 388)
        Me.lblContP.Margin = New System.Windows.Forms.Padding(0)
        Me.lblContP.Name = "lblContP"
        Me.lblContP.Size = New System.Drawing.Size(408, 20)
        Me.lblContP.TabIndex = 4603
        Me.lblContP.Text = "999 contas,"
        Me.lblContP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContEB
        '
        Me.lblContEB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContEB.ForeColor = System.Drawing.Color.DimGray
        Me.lblContEB.Location = New System.Drawing.Point(10, 369)
        Me.lblContEB.Margin = New System.Windows.Forms.Padding(0)
        Me.lblContEB.Name = "lblContEB"
        Me.lblContEB.Size = New System.Drawing.Size(408, 20)
        Me.lblContEB.TabIndex = 4602
        Me.lblContEB.Text = "999 contas,"
        Me.lblContEB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblQtdContas)
        Me.Panel1.Controls.Add(Me.lblTotalValor)
        Me.Panel1.Location = New System.Drawing.Point(431, 386)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(396, 32)
        Me.Panel1.TabIndex = 4583
        '
        'lblQtdContas
        '
        Me.lblQtdContas.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdContas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdContas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdContas.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdContas.Location = New System.Drawing.Point(0, 0)
        Me.lblQtdContas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdContas.Name = "lblQtdContas"
        Me.lblQtdContas.Size = New System.Drawing.Size(355, 32)
        Me.lblQtdContas.TabIndex = 4586
        Me.lblQtdContas.Text = ".."
        Me.lblQtdContas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalValor
        '
        Me.lblTotalValor.AutoSize = True
        Me.lblTotalValor.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalValor.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotalValor.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalValor.ForeColor = System.Drawing.Color.Black
        Me.lblTotalValor.Location = New System.Drawing.Point(355, 0)
        Me.lblTotalValor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalValor.Name = "lblTotalValor"
        Me.lblTotalValor.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalValor.Size = New System.Drawing.Size(41, 26)
        Me.lblTotalValor.TabIndex = 4585
        Me.lblTotalValor.Text = "0,00"
        Me.lblTotalValor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCarregando
        '
        Me.lblCarregando.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarregando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblCarregando.Location = New System.Drawing.Point(368, 144)
        Me.lblCarregando.Name = "lblCarregando"
        Me.lblCarregando.Padding = New System.Windows.Forms.Padding(60, 0, 0, 0)
        Me.lblCarregando.Size = New System.Drawing.Size(379, 59)
        Me.lblCarregando.TabIndex = 4582
        Me.lblCarregando.Tag = ""
        Me.lblCarregando.Text = "Carregando.."
        Me.lblCarregando.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarregando.Visible = False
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
        Me.btnImprimir.IconChar = CType(61487, FontAwesome.Sharp.IconChar)
        Me.btnImprimir.IconColor = System.Drawing.Color.White
        Me.btnImprimir.IconSize = 24
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.Location = New System.Drawing.Point(914, 374)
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
        Me.btnImprimir.TabIndex = 4581
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'grdContas
        '
        Me.grdContas.AllowUserToAddRows = False
        Me.grdContas.AllowUserToOrderColumns = True
        Me.grdContas.AllowUserToResizeRows = False
        Me.grdContas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdContas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdContas.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdContas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(117, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(117, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdContas.ColumnHeadersHeight = 35
        Me.grdContas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdContas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cId, Me.cSel, Me.cCodigoCliente, Me.cNomeCliente, Me.cNomeClienteX, Me.cPago, Me.cFaturamento, Me.cDocumento, Me.cTituloBoleto, Me.cParcela, Me.cVencimento, Me.cValor, Me.cValorPago, Me.cDataPagamento, Me.cDesconto, Me.cAcrescimo, Me.cTipoConta, Me.cCodTipoConta, Me.cCodPlanoContas, Me.cPlanoContas, Me.cCodCentroCusto, Me.cCentroCusto, Me.cObservacao})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdContas.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdContas.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdContas.EnableHeadersVisualStyles = False
        Me.grdContas.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdContas.Location = New System.Drawing.Point(10, 4)
        Me.grdContas.MultiSelect = False
        Me.grdContas.Name = "grdContas"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContas.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grdContas.RowHeadersVisible = False
        Me.grdContas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.grdContas.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.grdContas.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdContas.RowTemplate.Height = 28
        Me.grdContas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdContas.ShowEditingIcon = False
        Me.grdContas.Size = New System.Drawing.Size(905, 352)
        Me.grdContas.TabIndex = 4566
        '
        'cId
        '
        Me.cId.DataPropertyName = "Id"
        Me.cId.HeaderText = "Id"
        Me.cId.Name = "cId"
        Me.cId.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cId.Visible = False
        '
        'cSel
        '
        Me.cSel.HeaderText = "Sel."
        Me.cSel.Name = "cSel"
        Me.cSel.Visible = False
        Me.cSel.Width = 30
        '
        'cCodigoCliente
        '
        Me.cCodigoCliente.DataPropertyName = "CodigoParticipante"
        Me.cCodigoCliente.HeaderText = "CodigoCliente"
        Me.cCodigoCliente.Name = "cCodigoCliente"
        Me.cCodigoCliente.ReadOnly = True
        Me.cCodigoCliente.Visible = False
        '
        'cNomeCliente
        '
        Me.cNomeCliente.DataPropertyName = "NomeCliente"
        Me.cNomeCliente.HeaderText = "Participante"
        Me.cNomeCliente.Name = "cNomeCliente"
        Me.cNomeCliente.ReadOnly = True
        Me.cNomeCliente.Width = 300
        '
        'cNomeClienteX
        '
        Me.cNomeClienteX.DataPropertyName = "NomeClienteX"
        Me.cNomeClienteX.HeaderText = "cNomeClienteX"
        Me.cNomeClienteX.Name = "cNomeClienteX"
        Me.cNomeClienteX.ReadOnly = True
        Me.cNomeClienteX.Visible = False
        '
        'cPago
        '
        Me.cPago.DataPropertyName = "Situacao"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cPago.DefaultCellStyle = DataGridViewCellStyle13
        Me.cPago.HeaderText = "Situacao"
        Me.cPago.Name = "cPago"
        Me.cPago.ReadOnly = True
        Me.cPago.Visible = False
        Me.cPago.Width = 50
        '
        'cFaturamento
        '
        Me.cFaturamento.DataPropertyName = "DataFaturamento"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "d"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.cFaturamento.DefaultCellStyle = DataGridViewCellStyle15
        Me.cFaturamento.HeaderText = "Faturamento"
        Me.cFaturamento.Name = "cFaturamento"
        Me.cFaturamento.ReadOnly = True
        '
        'cDocumento
        '
        Me.cDocumento.DataPropertyName = "NumeroDocumento"
        Me.cDocumento.HeaderText = "Documento"
        Me.cDocumento.Name = "cDocumento"
        Me.cDocumento.ReadOnly = True
        Me.cDocumento.Width = 180
        '
        'cTituloBoleto
        '
        Me.cTituloBoleto.HeaderText = "Nº Título / Boleto"
        Me.cTituloBoleto.Name = "cTituloBoleto"
        Me.cTituloBoleto.ReadOnly = True
        Me.cTituloBoleto.Visible = False
        Me.cTituloBoleto.Width = 80
        '
        'cParcela
        '
        Me.cParcela.DataPropertyName = "Parcela"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cParcela.DefaultCellStyle = DataGridViewCellStyle17
        Me.cParcela.HeaderText = "Parcela"
        Me.cParcela.Name = "cParcela"
        Me.cParcela.ReadOnly = True
        Me.cParcela.Width = 60
        '
        'cVencimento
        '
        Me.cVencimento.DataPropertyName = "Vencimento"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "d"
        Me.cVencimento.DefaultCellStyle = DataGridViewCellStyle19
        Me.cVencimento.HeaderText = "Vencimento"
        Me.cVencimento.Name = "cVencimento"
        Me.cVencimento.ReadOnly = True
        '
        'cValor
        '
        Me.cValor.DataPropertyName = "ValorParcela"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.cValor.DefaultCellStyle = DataGridViewCellStyle21
        Me.cValor.HeaderText = "Valor"
        Me.cValor.Name = "cValor"
        Me.cValor.ReadOnly = True
        Me.cValor.Width = 120
        '
        'cValorPago
        '
        Me.cValorPago.DataPropertyName = "ValorRecebido"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cValorPago.DefaultCellStyle = DataGridViewCellStyle22
        Me.cValorPago.HeaderText = "Pago"
        Me.cValorPago.Name = "cValorPago"
        Me.cValorPago.ReadOnly = True
        Me.cValorPago.Visible = False
        Me.cValorPago.Width = 80
        '
        'cDataPagamento
        '
        Me.cDataPagamento.DataPropertyName = "DataPagamento"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Format = "d"
        Me.cDataPagamento.DefaultCellStyle = DataGridViewCellStyle23
        Me.cDataPagamento.HeaderText = "Pagamento"
        Me.cDataPagamento.Name = "cDataPagamento"
        Me.cDataPagamento.ReadOnly = True
        '
        'cDesconto
        '
        Me.cDesconto.DataPropertyName = "Desconto"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.cDesconto.DefaultCellStyle = DataGridViewCellStyle24
        Me.cDesconto.HeaderText = "Desconto"
        Me.cDesconto.Name = "cDesconto"
        Me.cDesconto.ReadOnly = True
        Me.cDesconto.Visible = False
        Me.cDesconto.Width = 70
        '
        'cAcrescimo
        '
        Me.cAcrescimo.DataPropertyName = "Acrescimo"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.cAcrescimo.DefaultCellStyle = DataGridViewCellStyle25
        Me.cAcrescimo.HeaderText = "Acréscimo"
        Me.cAcrescimo.Name = "cAcrescimo"
        Me.cAcrescimo.ReadOnly = True
        Me.cAcrescimo.Visible = False
        Me.cAcrescimo.Width = 70
        '
        'cTipoConta
        '
        Me.cTipoConta.DataPropertyName = "DescTipoCobranca"
        Me.cTipoConta.HeaderText = "Cobrança"
        Me.cTipoConta.Name = "cTipoConta"
        Me.cTipoConta.ReadOnly = True
        Me.cTipoConta.Width = 120
        '
        'cCodTipoConta
        '
        Me.cCodTipoConta.DataPropertyName = "TipoCobranca"
        Me.cCodTipoConta.HeaderText = "CodTipoConta"
        Me.cCodTipoConta.Name = "cCodTipoConta"
        Me.cCodTipoConta.ReadOnly = True
        Me.cCodTipoConta.Visible = False
        '
        'cCodPlanoContas
        '
        Me.cCodPlanoContas.DataPropertyName = "CPlanoContas"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cCodPlanoContas.DefaultCellStyle = DataGridViewCellStyle26
        Me.cCodPlanoContas.HeaderText = "Cód. P.C."
        Me.cCodPlanoContas.Name = "cCodPlanoContas"
        Me.cCodPlanoContas.ReadOnly = True
        '
        'cPlanoContas
        '
        Me.cPlanoContas.DataPropertyName = "DescPlanoContas"
        Me.cPlanoContas.HeaderText = "Plano de Contas"
        Me.cPlanoContas.Name = "cPlanoContas"
        Me.cPlanoContas.ReadOnly = True
        Me.cPlanoContas.Width = 200
        '
        'cCodCentroCusto
        '
        Me.cCodCentroCusto.DataPropertyName = "CCentroCusto"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cCodCentroCusto.DefaultCellStyle = DataGridViewCellStyle27
        Me.cCodCentroCusto.HeaderText = "Cód. C.C."
        Me.cCodCentroCusto.Name = "cCodCentroCusto"
        Me.cCodCentroCusto.ReadOnly = True
        '
        'cCentroCusto
        '
        Me.cCentroCusto.DataPropertyName = "DescCentroCusto"
        Me.cCentroCusto.HeaderText = "Centro de Custo"
        Me.cCentroCusto.Name = "cCentroCusto"
        Me.cCentroCusto.ReadOnly = True
        Me.cCentroCusto.Width = 200
        '
        'cObservacao
        '
        Me.cObservacao.DataPropertyName = "Observacao"
        Me.cObservacao.HeaderText = "Observação"
        Me.cObservacao.Name = "cObservacao"
        Me.cObservacao.ReadOnly = True
        Me.cObservacao.Width = 400
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.cboLoja)
        Me.TabPage2.Controls.Add(Me.btnFindVd)
        Me.TabPage2.Controls.Add(Me.lblVendedor)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtVendedor)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtObservacao)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.txtDocumentoOrigem)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.cboFormaCobranca)
        Me.TabPage2.Controls.Add(Me.dtIDataFinal)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.chkClientesInativos)
        Me.TabPage2.Controls.Add(Me.dtIDataInicio)
        Me.TabPage2.Controls.Add(Me.chkTotalParticip)
        Me.TabPage2.Controls.Add(Me.txtNomeCliente)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.chkIgnCartao)
        Me.TabPage2.Controls.Add(Me.txtCodigoCliente)
        Me.TabPage2.Controls.Add(Me.chkSomCartao)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.txtCPF)
        Me.TabPage2.Controls.Add(Me.cboCartoes)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtValorFim)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.btnFindCC)
        Me.TabPage2.Controls.Add(Me.lblCentroCusto)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.btnFindCliente)
        Me.TabPage2.Controls.Add(Me.txtCentroCusto)
        Me.TabPage2.Controls.Add(Me.btnFindPC)
        Me.TabPage2.Controls.Add(Me.lblPlanoContas)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtCodigoPC)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtValorIni)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(925, 409)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "TabPage2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(56, 240)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 15)
        Me.Label14.TabIndex = 4610
        Me.Label14.Text = "Empresa / Loja"
        '
        'cboLoja
        '
        Me.cboLoja.BackColor = System.Drawing.Color.White
        Me.cboLoja.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoja.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboLoja.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLoja.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboLoja.FormattingEnabled = True
        Me.cboLoja.Location = New System.Drawing.Point(59, 258)
        Me.cboLoja.Margin = New System.Windows.Forms.Padding(2)
        Me.cboLoja.Name = "cboLoja"
        Me.cboLoja.Size = New System.Drawing.Size(99, 25)
        Me.cboLoja.TabIndex = 4609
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
        Me.btnFindVd.IconChar = CType(61442, FontAwesome.Sharp.IconChar)
        Me.btnFindVd.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindVd.IconSize = 24
        Me.btnFindVd.Location = New System.Drawing.Point(1011, 283)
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
        Me.btnFindVd.TabIndex = 4608
        Me.btnFindVd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindVd.UseVisualStyleBackColor = False
        Me.btnFindVd.Visible = False
        '
        'lblVendedor
        '
        Me.lblVendedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblVendedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVendedor.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblVendedor.ForeColor = System.Drawing.Color.Black
        Me.lblVendedor.Location = New System.Drawing.Point(738, 289)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New System.Drawing.Size(270, 24)
        Me.lblVendedor.TabIndex = 4607
        Me.lblVendedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVendedor.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(675, 274)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 15)
        Me.Label9.TabIndex = 4606
        Me.Label9.Text = "Vendedor"
        Me.Label9.Visible = False
        '
        'txtVendedor
        '
        Me.txtVendedor.BackColor = System.Drawing.Color.Gainsboro
        Me.txtVendedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVendedor.Location = New System.Drawing.Point(678, 289)
        Me.txtVendedor.Margin = New System.Windows.Forms.Padding(6)
        Me.txtVendedor.MaxLength = 32767
        Me.txtVendedor.MultiLineScroll = False
        Me.txtVendedor.Name = "txtVendedor"
        Me.txtVendedor.Password = False
        Me.txtVendedor.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtVendedor.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtVendedor.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtVendedor.Size = New System.Drawing.Size(59, 24)
        Me.txtVendedor.TabIndex = 4605
        Me.txtVendedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtVendedor.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(219, 145)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 4604
        Me.Label4.Text = "Observação"
        '
        'txtObservacao
        '
        Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacao.Location = New System.Drawing.Point(222, 161)
        Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtObservacao.MaxLength = 32767
        Me.txtObservacao.MultiLineScroll = False
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.Password = False
        Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtObservacao.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtObservacao.Size = New System.Drawing.Size(398, 25)
        Me.txtObservacao.TabIndex = 4603
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(219, 81)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 15)
        Me.Label1.TabIndex = 4602
        Me.Label1.Text = "Nota Fiscal / Origem"
        '
        'txtDocumentoOrigem
        '
        Me.txtDocumentoOrigem.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDocumentoOrigem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumentoOrigem.Location = New System.Drawing.Point(222, 99)
        Me.txtDocumentoOrigem.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDocumentoOrigem.MaxLength = 32767
        Me.txtDocumentoOrigem.MultiLineScroll = False
        Me.txtDocumentoOrigem.Name = "txtDocumentoOrigem"
        Me.txtDocumentoOrigem.Password = False
        Me.txtDocumentoOrigem.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDocumentoOrigem.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDocumentoOrigem.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtDocumentoOrigem.Size = New System.Drawing.Size(133, 24)
        Me.txtDocumentoOrigem.TabIndex = 100
        Me.txtDocumentoOrigem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(56, 81)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 15)
        Me.Label11.TabIndex = 4596
        Me.Label11.Text = "Forma de Cobrança"
        '
        'cboFormaCobranca
        '
        Me.cboFormaCobranca.BackColor = System.Drawing.Color.White
        Me.cboFormaCobranca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormaCobranca.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFormaCobranca.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFormaCobranca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFormaCobranca.FormattingEnabled = True
        Me.cboFormaCobranca.Location = New System.Drawing.Point(59, 99)
        Me.cboFormaCobranca.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFormaCobranca.Name = "cboFormaCobranca"
        Me.cboFormaCobranca.Size = New System.Drawing.Size(124, 25)
        Me.cboFormaCobranca.TabIndex = 4595
        '
        'dtIDataFinal
        '
        Me.dtIDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataFinal.Checked = False
        Me.dtIDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtIDataFinal.Location = New System.Drawing.Point(218, 256)
        Me.dtIDataFinal.Name = "dtIDataFinal"
        Me.dtIDataFinal.ShowCheckBox = True
        Me.dtIDataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtIDataFinal.TabIndex = 4586
        Me.dtIDataFinal.Tag = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(374, 83)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(141, 15)
        Me.Label7.TabIndex = 4589
        Me.Label7.Text = "Fornecedor / Participante"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(219, 208)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 15)
        Me.Label21.TabIndex = 4587
        Me.Label21.Text = "Incluídas entre"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(28, 8)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label6.Size = New System.Drawing.Size(299, 58)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Filtros Avançados"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'chkClientesInativos
        '
        Me.chkClientesInativos.AutoSize = True
        Me.chkClientesInativos.Checked = True
        Me.chkClientesInativos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClientesInativos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkClientesInativos.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.chkClientesInativos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.chkClientesInativos.Location = New System.Drawing.Point(35, 359)
        Me.chkClientesInativos.Margin = New System.Windows.Forms.Padding(2)
        Me.chkClientesInativos.Name = "chkClientesInativos"
        Me.chkClientesInativos.Size = New System.Drawing.Size(125, 23)
        Me.chkClientesInativos.TabIndex = 4594
        Me.chkClientesInativos.Text = "Clientes Inativos"
        Me.chkClientesInativos.UseVisualStyleBackColor = True
        Me.chkClientesInativos.Visible = False
        '
        'dtIDataInicio
        '
        Me.dtIDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataInicio.Checked = False
        Me.dtIDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtIDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtIDataInicio.Location = New System.Drawing.Point(218, 226)
        Me.dtIDataInicio.Name = "dtIDataInicio"
        Me.dtIDataInicio.ShowCheckBox = True
        Me.dtIDataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtIDataInicio.TabIndex = 4585
        Me.dtIDataInicio.Tag = ""
        '
        'chkTotalParticip
        '
        Me.chkTotalParticip.AutoSize = True
        Me.chkTotalParticip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTotalParticip.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.chkTotalParticip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.chkTotalParticip.Location = New System.Drawing.Point(31, 332)
        Me.chkTotalParticip.Margin = New System.Windows.Forms.Padding(2)
        Me.chkTotalParticip.Name = "chkTotalParticip"
        Me.chkTotalParticip.Size = New System.Drawing.Size(176, 23)
        Me.chkTotalParticip.TabIndex = 4593
        Me.chkTotalParticip.Text = "Totalizar por Participante"
        Me.chkTotalParticip.UseVisualStyleBackColor = True
        Me.chkTotalParticip.Visible = False
        '
        'txtNomeCliente
        '
        Me.txtNomeCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNomeCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeCliente.Location = New System.Drawing.Point(377, 100)
        Me.txtNomeCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtNomeCliente.MaxLength = 32767
        Me.txtNomeCliente.MultiLineScroll = False
        Me.txtNomeCliente.Name = "txtNomeCliente"
        Me.txtNomeCliente.Password = False
        Me.txtNomeCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtNomeCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtNomeCliente.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtNomeCliente.Size = New System.Drawing.Size(243, 24)
        Me.txtNomeCliente.TabIndex = 4588
        Me.txtNomeCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(435, 340)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "Código"
        Me.Label2.Visible = False
        '
        'chkIgnCartao
        '
        Me.chkIgnCartao.AutoSize = True
        Me.chkIgnCartao.Checked = True
        Me.chkIgnCartao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIgnCartao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkIgnCartao.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.chkIgnCartao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.chkIgnCartao.Location = New System.Drawing.Point(251, 357)
        Me.chkIgnCartao.Margin = New System.Windows.Forms.Padding(2)
        Me.chkIgnCartao.Name = "chkIgnCartao"
        Me.chkIgnCartao.Size = New System.Drawing.Size(115, 23)
        Me.chkIgnCartao.TabIndex = 4590
        Me.chkIgnCartao.Text = "Ignorar Cartão"
        Me.chkIgnCartao.UseVisualStyleBackColor = True
        Me.chkIgnCartao.Visible = False
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(438, 357)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 1
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCodigoCliente.Visible = False
        '
        'chkSomCartao
        '
        Me.chkSomCartao.AutoSize = True
        Me.chkSomCartao.Checked = True
        Me.chkSomCartao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSomCartao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkSomCartao.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.chkSomCartao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.chkSomCartao.Location = New System.Drawing.Point(251, 329)
        Me.chkSomCartao.Margin = New System.Windows.Forms.Padding(2)
        Me.chkSomCartao.Name = "chkSomCartao"
        Me.chkSomCartao.Size = New System.Drawing.Size(124, 23)
        Me.chkSomCartao.TabIndex = 4582
        Me.chkSomCartao.Text = "Somente Cartão"
        Me.chkSomCartao.UseVisualStyleBackColor = True
        Me.chkSomCartao.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(742, 351)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 15)
        Me.Label22.TabIndex = 4589
        Me.Label22.Text = "Cartões"
        Me.Label22.Visible = False
        '
        'txtCPF
        '
        Me.txtCPF.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Location = New System.Drawing.Point(510, 357)
        Me.txtCPF.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPF.MaxLength = 32767
        Me.txtCPF.MultiLineScroll = False
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Password = False
        Me.txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPF.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtCPF.Size = New System.Drawing.Size(140, 24)
        Me.txtCPF.TabIndex = 203
        Me.txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPF.Visible = False
        '
        'cboCartoes
        '
        Me.cboCartoes.BackColor = System.Drawing.Color.White
        Me.cboCartoes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCartoes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboCartoes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCartoes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboCartoes.FormattingEnabled = True
        Me.cboCartoes.Items.AddRange(New Object() {"Masculino", "Feminino"})
        Me.cboCartoes.Location = New System.Drawing.Point(744, 369)
        Me.cboCartoes.Margin = New System.Windows.Forms.Padding(2)
        Me.cboCartoes.Name = "cboCartoes"
        Me.cboCartoes.Size = New System.Drawing.Size(166, 25)
        Me.cboCartoes.TabIndex = 4588
        Me.cboCartoes.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(56, 196)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 17)
        Me.Label16.TabIndex = 333
        Me.Label16.Text = "Até"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(56, 166)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 17)
        Me.Label12.TabIndex = 331
        Me.Label12.Text = "De"
        '
        'txtValorFim
        '
        Me.txtValorFim.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorFim.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorFim.Location = New System.Drawing.Point(91, 193)
        Me.txtValorFim.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorFim.MaxLength = 32767
        Me.txtValorFim.MultiLineScroll = False
        Me.txtValorFim.Name = "txtValorFim"
        Me.txtValorFim.Password = False
        Me.txtValorFim.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorFim.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorFim.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtValorFim.Size = New System.Drawing.Size(92, 24)
        Me.txtValorFim.TabIndex = 329
        Me.txtValorFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(507, 340)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "CPF / CNPJ"
        Me.Label3.Visible = False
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
        Me.btnFindCC.IconChar = CType(61442, FontAwesome.Sharp.IconChar)
        Me.btnFindCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindCC.IconSize = 24
        Me.btnFindCC.Location = New System.Drawing.Point(1014, 155)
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
        Me.btnFindCC.UseVisualStyleBackColor = False
        '
        'lblCentroCusto
        '
        Me.lblCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblCentroCusto.Location = New System.Drawing.Point(741, 161)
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
        Me.Label10.Location = New System.Drawing.Point(678, 144)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 15)
        Me.Label10.TabIndex = 222
        Me.Label10.Text = "Centro de Custo"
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
        Me.btnFindCliente.IconChar = CType(61442, FontAwesome.Sharp.IconChar)
        Me.btnFindCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindCliente.IconSize = 24
        Me.btnFindCliente.Location = New System.Drawing.Point(666, 351)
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
        Me.btnFindCliente.UseVisualStyleBackColor = False
        Me.btnFindCliente.Visible = False
        '
        'txtCentroCusto
        '
        Me.txtCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCentroCusto.Location = New System.Drawing.Point(681, 161)
        Me.txtCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCentroCusto.MaxLength = 32767
        Me.txtCentroCusto.MultiLineScroll = False
        Me.txtCentroCusto.Name = "txtCentroCusto"
        Me.txtCentroCusto.Password = False
        Me.txtCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCentroCusto.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtCentroCusto.Size = New System.Drawing.Size(59, 24)
        Me.txtCentroCusto.TabIndex = 221
        Me.txtCentroCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.btnFindPC.IconChar = CType(61442, FontAwesome.Sharp.IconChar)
        Me.btnFindPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindPC.IconSize = 24
        Me.btnFindPC.Location = New System.Drawing.Point(1014, 93)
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
        Me.btnFindPC.UseVisualStyleBackColor = False
        '
        'lblPlanoContas
        '
        Me.lblPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblPlanoContas.Location = New System.Drawing.Point(741, 99)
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
        Me.Label8.Location = New System.Drawing.Point(678, 83)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 15)
        Me.Label8.TabIndex = 218
        Me.Label8.Text = "Plano de Contas"
        '
        'txtCodigoPC
        '
        Me.txtCodigoPC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoPC.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoPC.Location = New System.Drawing.Point(681, 99)
        Me.txtCodigoPC.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoPC.MaxLength = 32767
        Me.txtCodigoPC.MultiLineScroll = False
        Me.txtCodigoPC.Name = "txtCodigoPC"
        Me.txtCodigoPC.Password = False
        Me.txtCodigoPC.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoPC.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoPC.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtCodigoPC.Size = New System.Drawing.Size(59, 24)
        Me.txtCodigoPC.TabIndex = 217
        Me.txtCodigoPC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(56, 145)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 210
        Me.Label5.Text = "Valor Original (R$)"
        '
        'txtValorIni
        '
        Me.txtValorIni.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorIni.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorIni.Location = New System.Drawing.Point(91, 163)
        Me.txtValorIni.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorIni.MaxLength = 32767
        Me.txtValorIni.MultiLineScroll = False
        Me.txtValorIni.Name = "txtValorIni"
        Me.txtValorIni.Password = False
        Me.txtValorIni.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorIni.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorIni.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtValorIni.Size = New System.Drawing.Size(92, 24)
        Me.txtValorIni.TabIndex = 208
        Me.txtValorIni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlCliente
        '
        Me.pnlCliente.Controls.Add(Me.tabCab)
        Me.pnlCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCliente.Location = New System.Drawing.Point(1, 1)
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New System.Drawing.Size(925, 121)
        Me.pnlCliente.TabIndex = 208
        '
        'tabCab
        '
        Me.tabCab.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabCab.Controls.Add(Me.TabPage4)
        Me.tabCab.Controls.Add(Me.TabPage5)
        Me.tabCab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCab.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabCab.Location = New System.Drawing.Point(0, 0)
        Me.tabCab.Name = "tabCab"
        Me.tabCab.PN_MostraAbas = True
        Me.tabCab.SelectedIndex = 0
        Me.tabCab.Size = New System.Drawing.Size(925, 121)
        Me.tabCab.TabIndex = 4592
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.dtPDataInicio)
        Me.TabPage4.Controls.Add(Me.cboFormato)
        Me.TabPage4.Controls.Add(Me.dtVDataInicio)
        Me.TabPage4.Controls.Add(Me.btnAtualizar)
        Me.TabPage4.Controls.Add(Me.dtPDataFinal)
        Me.TabPage4.Controls.Add(Me.btnFiltro)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.chkCAbertas)
        Me.TabPage4.Controls.Add(Me.dtVDataFinal)
        Me.TabPage4.Controls.Add(Me.chkCPagas)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(925, 106)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "TabPage4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(92, 27)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 15)
        Me.Label18.TabIndex = 4567
        Me.Label18.Text = "Vencimento entre"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(642, 57)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 15)
        Me.Label13.TabIndex = 4591
        Me.Label13.Text = "Formato da pesquisa"
        '
        'dtPDataInicio
        '
        Me.dtPDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataInicio.Checked = False
        Me.dtPDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPDataInicio.Location = New System.Drawing.Point(257, 45)
        Me.dtPDataInicio.Name = "dtPDataInicio"
        Me.dtPDataInicio.ShowCheckBox = True
        Me.dtPDataInicio.Size = New System.Drawing.Size(137, 27)
        Me.dtPDataInicio.TabIndex = 4582
        Me.dtPDataInicio.Tag = ""
        '
        'cboFormato
        '
        Me.cboFormato.BackColor = System.Drawing.Color.White
        Me.cboFormato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormato.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFormato.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFormato.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFormato.FormattingEnabled = True
        Me.cboFormato.Items.AddRange(New Object() {"Geral - Simplificada", "Subtotalizada por Participante", "Subtotalizada por Vencimento", "Subtotalizada por Plano de Contas"})
        Me.cboFormato.Location = New System.Drawing.Point(644, 75)
        Me.cboFormato.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFormato.Name = "cboFormato"
        Me.cboFormato.Size = New System.Drawing.Size(260, 25)
        Me.cboFormato.TabIndex = 4590
        '
        'dtVDataInicio
        '
        Me.dtVDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVDataInicio.Checked = False
        Me.dtVDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtVDataInicio.Location = New System.Drawing.Point(91, 45)
        Me.dtVDataInicio.Name = "dtVDataInicio"
        Me.dtVDataInicio.ShowCheckBox = True
        Me.dtVDataInicio.Size = New System.Drawing.Size(137, 27)
        Me.dtVDataInicio.TabIndex = 386
        Me.dtVDataInicio.Tag = ""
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
        Me.btnAtualizar.IconChar = CType(61473, FontAwesome.Sharp.IconChar)
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(955, 60)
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
        Me.btnAtualizar.TabIndex = 4581
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'dtPDataFinal
        '
        Me.dtPDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataFinal.Checked = False
        Me.dtPDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPDataFinal.Location = New System.Drawing.Point(257, 75)
        Me.dtPDataFinal.Name = "dtPDataFinal"
        Me.dtPDataFinal.ShowCheckBox = True
        Me.dtPDataFinal.Size = New System.Drawing.Size(137, 27)
        Me.dtPDataFinal.TabIndex = 4583
        Me.dtPDataFinal.Tag = ""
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
        Me.btnFiltro.IconChar = CType(61616, FontAwesome.Sharp.IconChar)
        Me.btnFiltro.IconColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.btnFiltro.IconSize = 35
        Me.btnFiltro.Location = New System.Drawing.Point(1006, 64)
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
        Me.btnFiltro.TabIndex = 4580
        Me.btnFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltro.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(258, 27)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 15)
        Me.Label15.TabIndex = 4584
        Me.Label15.Text = "Pagamento entre"
        '
        'chkCAbertas
        '
        Me.chkCAbertas.AutoSize = True
        Me.chkCAbertas.Checked = True
        Me.chkCAbertas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCAbertas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCAbertas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCAbertas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.chkCAbertas.Location = New System.Drawing.Point(478, 48)
        Me.chkCAbertas.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCAbertas.Name = "chkCAbertas"
        Me.chkCAbertas.Size = New System.Drawing.Size(99, 25)
        Me.chkCAbertas.TabIndex = 4560
        Me.chkCAbertas.Text = "em Aberto"
        Me.chkCAbertas.UseVisualStyleBackColor = True
        '
        'dtVDataFinal
        '
        Me.dtVDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVDataFinal.Checked = False
        Me.dtVDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtVDataFinal.Location = New System.Drawing.Point(91, 75)
        Me.dtVDataFinal.Name = "dtVDataFinal"
        Me.dtVDataFinal.ShowCheckBox = True
        Me.dtVDataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtVDataFinal.TabIndex = 4562
        Me.dtVDataFinal.Tag = ""
        '
        'chkCPagas
        '
        Me.chkCPagas.AutoSize = True
        Me.chkCPagas.Checked = True
        Me.chkCPagas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCPagas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCPagas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCPagas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.chkCPagas.Location = New System.Drawing.Point(478, 73)
        Me.chkCPagas.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCPagas.Name = "chkCPagas"
        Me.chkCPagas.Size = New System.Drawing.Size(66, 25)
        Me.chkCPagas.TabIndex = 4561
        Me.chkCPagas.Text = "Pagas"
        Me.chkCPagas.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.btnSelectAll)
        Me.TabPage5.Controls.Add(Me.lblCaixa)
        Me.TabPage5.Controls.Add(Me.txtCaixa)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.btnLiquidar)
        Me.TabPage5.Controls.Add(Me.dtpPagamento)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.btnFindCaixa)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(925, 106)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "TabPage5"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(54, 94)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 15)
        Me.Label19.TabIndex = 4596
        Me.Label19.Text = "Marcar/desmarcar todas"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(5, 4)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label17.Size = New System.Drawing.Size(339, 46)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Liquidar contas em lote"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.FlatAppearance.BorderSize = 0
        Me.btnSelectAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectAll.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSelectAll.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectAll.IconChar = CType(61770, FontAwesome.Sharp.IconChar)
        Me.btnSelectAll.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnSelectAll.IconSize = 35
        Me.btnSelectAll.Location = New System.Drawing.Point(10, 80)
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
        Me.btnSelectAll.TabIndex = 4595
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'lblCaixa
        '
        Me.lblCaixa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixa.ForeColor = System.Drawing.Color.Black
        Me.lblCaixa.Location = New System.Drawing.Point(335, 85)
        Me.lblCaixa.Name = "lblCaixa"
        Me.lblCaixa.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixa.TabIndex = 4593
        Me.lblCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCaixa
        '
        Me.txtCaixa.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixa.Location = New System.Drawing.Point(289, 85)
        Me.txtCaixa.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixa.MaxLength = 32767
        Me.txtCaixa.MultiLineScroll = False
        Me.txtCaixa.Name = "txtCaixa"
        Me.txtCaixa.Password = False
        Me.txtCaixa.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixa.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixa.PNFormato = SolviVo.PN_Text.TextFormato.[PString]
        Me.txtCaixa.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixa.TabIndex = 4591
        Me.txtCaixa.Text = "000"
        Me.txtCaixa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(592, 67)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 15)
        Me.Label24.TabIndex = 4588
        Me.Label24.Text = "Pagamento"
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
        Me.btnLiquidar.IconChar = CType(63368, FontAwesome.Sharp.IconChar)
        Me.btnLiquidar.IconColor = System.Drawing.Color.White
        Me.btnLiquidar.IconSize = 24
        Me.btnLiquidar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLiquidar.Location = New System.Drawing.Point(740, 74)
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
        Me.btnLiquidar.TabIndex = 4589
        Me.btnLiquidar.Text = "Liquidar"
        Me.btnLiquidar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLiquidar.UseVisualStyleBackColor = False
        '
        'dtpPagamento
        '
        Me.dtpPagamento.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPagamento.Checked = False
        Me.dtpPagamento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPagamento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPagamento.Location = New System.Drawing.Point(595, 85)
        Me.dtpPagamento.Name = "dtpPagamento"
        Me.dtpPagamento.Size = New System.Drawing.Size(115, 27)
        Me.dtpPagamento.TabIndex = 4587
        Me.dtpPagamento.Tag = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(286, 70)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 15)
        Me.Label23.TabIndex = 4592
        Me.Label23.Text = "Caixa"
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
        Me.btnFindCaixa.IconChar = CType(61442, FontAwesome.Sharp.IconChar)
        Me.btnFindCaixa.IconColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.btnFindCaixa.IconSize = 24
        Me.btnFindCaixa.Location = New System.Drawing.Point(510, 78)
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
        Me.btnFindCaixa.TabIndex = 4594
        Me.btnFindCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCaixa.UseVisualStyleBackColor = False
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAExcel)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnALiquidar)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAConsulta)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 549)
        Me.pnlMenuL.TabIndex = 10
        Me.pnlMenuL.Visible = False
        '
        'btnAExcel
        '
        Me.btnAExcel.BackColor = System.Drawing.Color.Transparent
        Me.btnAExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAExcel.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAExcel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAExcel.FlatAppearance.BorderSize = 0
        Me.btnAExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAExcel.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAExcel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAExcel.ForeColor = System.Drawing.Color.White
        Me.btnAExcel.IconChar = CType(61891, FontAwesome.Sharp.IconChar)
        Me.btnAExcel.IconColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAExcel.IconSize = 24
        Me.btnAExcel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAExcel.Location = New System.Drawing.Point(0, 152)
        Me.btnAExcel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAExcel.Name = "btnAExcel"
        Me.btnAExcel.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAExcel.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAExcel.PN_BorderRadius = 0
        Me.btnAExcel.PN_BorderSize = 0
        Me.btnAExcel.PN_Checked = False
        Me.btnAExcel.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAExcel.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.btnAExcel.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAExcel.PN_IsCheck = False
        Me.btnAExcel.PN_Style = Nothing
        Me.btnAExcel.Rotation = 0R
        Me.btnAExcel.Size = New System.Drawing.Size(188, 34)
        Me.btnAExcel.TabIndex = 202
        Me.btnAExcel.Text = "Exportar Excel"
        Me.btnAExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAExcel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAExcel.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.IconChar = CType(61641, FontAwesome.Sharp.IconChar)
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 110)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 199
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
        Me.btnALiquidar.IconChar = CType(63368, FontAwesome.Sharp.IconChar)
        Me.btnALiquidar.IconColor = System.Drawing.Color.NavajoWhite
        Me.btnALiquidar.IconSize = 24
        Me.btnALiquidar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnALiquidar.Location = New System.Drawing.Point(0, 76)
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
        Me.btnALiquidar.TabIndex = 201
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
        Me.btnMFechar.IconChar = CType(61453, FontAwesome.Sharp.IconChar)
        Me.btnMFechar.IconColor = System.Drawing.Color.White
        Me.btnMFechar.IconSize = 24
        Me.btnMFechar.Location = New System.Drawing.Point(143, 6)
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
        Me.btnMFechar.TabIndex = 198
        Me.btnMFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMFechar.UseVisualStyleBackColor = False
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
        Me.btnAConsulta.IconChar = CType(61442, FontAwesome.Sharp.IconChar)
        Me.btnAConsulta.IconColor = System.Drawing.Color.White
        Me.btnAConsulta.IconSize = 24
        Me.btnAConsulta.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsulta.Location = New System.Drawing.Point(0, 42)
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
        Me.btnAConsulta.TabIndex = 200
        Me.btnAConsulta.Text = "Consulta"
        Me.btnAConsulta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsulta.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAConsulta.UseVisualStyleBackColor = False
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
        Me.btnTitMenuL.IconChar = CType(61762, FontAwesome.Sharp.IconChar)
        Me.btnTitMenuL.IconColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.btnTitMenuL.IconSize = 28
        Me.btnTitMenuL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuL.Location = New System.Drawing.Point(0, 0)
        Me.btnTitMenuL.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuL.Name = "btnTitMenuL"
        Me.btnTitMenuL.Rotation = 0R
        Me.btnTitMenuL.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuL.TabIndex = 197
        Me.btnTitMenuL.Text = "Abas"
        Me.btnTitMenuL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuL.UseVisualStyleBackColor = False
        '
        'fConsultaPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1117, 607)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fConsultaPagar"
        Me.Text = "Consulta Contas a Pagar"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdContas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.pnlCliente.ResumeLayout(False)
        Me.tabCab.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.pnlMenuL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
