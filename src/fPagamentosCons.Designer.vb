Partial Class fPagamentosCons
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPagamentosCons))
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.btnFiltro = New SolviVo.PN_BtnFA()
        Me.LblTituloAba = New System.Windows.Forms.Label()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblQtdLiquidar = New System.Windows.Forms.Label()
        Me.lblTotResumo = New System.Windows.Forms.Label()
        Me.grdCaixaResumo = New System.Windows.Forms.DataGridView()
        Me.rFormaPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rValorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnSequenMais = New SolviVo.PN_BtnFA()
        Me.btnSequenMenos = New SolviVo.PN_BtnFA()
        Me.txtSequencia = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblExcetoPrazo = New System.Windows.Forms.Label()
        Me.txtFComplemento = New SolviVo.PN_Text()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboFOrigemPag = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboFFormaPagamento = New System.Windows.Forms.ComboBox()
        Me.lblCaixa = New System.Windows.Forms.Label()
        Me.btnFindCaixa = New SolviVo.PN_BtnFA()
        Me.txtCaixa = New SolviVo.PN_Text()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblBandeira = New System.Windows.Forms.Label()
        Me.lblTotCrtPrazo = New System.Windows.Forms.Label()
        Me.lblTotCartoes = New System.Windows.Forms.Label()
        Me.btnFiltroCartao = New SolviVo.PN_BtnFA()
        Me.btnFiltroLimpar = New SolviVo.PN_BtnFA()
        Me.grdCrtPrazo = New System.Windows.Forms.DataGridView()
        Me.colCPTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCPValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCrtBand = New System.Windows.Forms.DataGridView()
        Me.cBdCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBdBandeira = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBdValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnImprimir = New SolviVo.PN_BtnFA()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalDet = New System.Windows.Forms.Label()
        Me.lblCarregando = New System.Windows.Forms.Label()
        Me.grdCaixaDet = New System.Windows.Forms.DataGridView()
        Me.dId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDataMovimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dFormaPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dOrigemPagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dComplemento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dDocumentoOrigem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.dtPDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.dtPDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAVendas = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnADetalhado = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnACartoes = New SolviVo.PN_BtnFA()
        Me.btnAPgtos = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdCaixaResumo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.grdCrtPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCrtBand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grdCaixaDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMenuL.SuspendLayout()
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1094, 58)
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
        Me.btnMenuH.Location = New System.Drawing.Point(881, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(922, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(962, 0)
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
        Me.lblTitulo.Size = New System.Drawing.Size(450, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Consulta de Pagamentos"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.MoneyBill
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
        Me.btnMax.Location = New System.Drawing.Point(1004, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1040, 0)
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
        Me.pnlBody.Controls.Add(Me.btnFiltro)
        Me.pnlBody.Controls.Add(Me.LblTituloAba)
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Controls.Add(Me.Label18)
        Me.pnlBody.Controls.Add(Me.btnAtualizar)
        Me.pnlBody.Controls.Add(Me.dtPDataInicio)
        Me.pnlBody.Controls.Add(Me.dtPDataFinal)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(904, 489)
        Me.pnlBody.TabIndex = 8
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
        Me.btnFiltro.Location = New System.Drawing.Point(844, 27)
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
        Me.btnFiltro.TabIndex = 4668
        Me.btnFiltro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltro.UseVisualStyleBackColor = False
        '
        'LblTituloAba
        '
        Me.LblTituloAba.AutoSize = True
        Me.LblTituloAba.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.LblTituloAba.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblTituloAba.Location = New System.Drawing.Point(22, 14)
        Me.LblTituloAba.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTituloAba.Name = "LblTituloAba"
        Me.LblTituloAba.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.LblTituloAba.Size = New System.Drawing.Size(293, 41)
        Me.LblTituloAba.TabIndex = 4641
        Me.LblTituloAba.Text = "Formas de Pagamentos"
        Me.LblTituloAba.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage4)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 109)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(904, 380)
        Me.tabAbas.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.grdCaixaResumo)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(904, 365)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblQtdLiquidar)
        Me.Panel1.Controls.Add(Me.lblTotResumo)
        Me.Panel1.Location = New System.Drawing.Point(264, 297)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(334, 32)
        Me.Panel1.TabIndex = 4641
        '
        'LblQtdLiquidar
        '
        Me.LblQtdLiquidar.BackColor = System.Drawing.Color.Transparent
        Me.LblQtdLiquidar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblQtdLiquidar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQtdLiquidar.ForeColor = System.Drawing.Color.DimGray
        Me.LblQtdLiquidar.Location = New System.Drawing.Point(0, 0)
        Me.LblQtdLiquidar.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblQtdLiquidar.Name = "LblQtdLiquidar"
        Me.LblQtdLiquidar.Size = New System.Drawing.Size(293, 32)
        Me.LblQtdLiquidar.TabIndex = 4586
        Me.LblQtdLiquidar.Text = "Soma da pesquisa"
        Me.LblQtdLiquidar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotResumo
        '
        Me.lblTotResumo.AutoSize = True
        Me.lblTotResumo.BackColor = System.Drawing.Color.Transparent
        Me.lblTotResumo.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotResumo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotResumo.ForeColor = System.Drawing.Color.Black
        Me.lblTotResumo.Location = New System.Drawing.Point(293, 0)
        Me.lblTotResumo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotResumo.Name = "lblTotResumo"
        Me.lblTotResumo.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotResumo.Size = New System.Drawing.Size(41, 26)
        Me.lblTotResumo.TabIndex = 4585
        Me.lblTotResumo.Text = "0,00"
        Me.lblTotResumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grdCaixaResumo
        '
        Me.grdCaixaResumo.AllowUserToAddRows = False
        Me.grdCaixaResumo.AllowUserToOrderColumns = True
        Me.grdCaixaResumo.AllowUserToResizeRows = False
        Me.grdCaixaResumo.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdCaixaResumo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCaixaResumo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCaixaResumo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCaixaResumo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCaixaResumo.ColumnHeadersHeight = 35
        Me.grdCaixaResumo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCaixaResumo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.rFormaPagamento, Me.rQuantidade, Me.rValorTotal})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCaixaResumo.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdCaixaResumo.EnableHeadersVisualStyles = False
        Me.grdCaixaResumo.GridColor = System.Drawing.Color.Silver
        Me.grdCaixaResumo.Location = New System.Drawing.Point(205, 46)
        Me.grdCaixaResumo.MultiSelect = False
        Me.grdCaixaResumo.Name = "grdCaixaResumo"
        Me.grdCaixaResumo.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCaixaResumo.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdCaixaResumo.RowHeadersVisible = False
        Me.grdCaixaResumo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCaixaResumo.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdCaixaResumo.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCaixaResumo.RowTemplate.Height = 28
        Me.grdCaixaResumo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdCaixaResumo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCaixaResumo.ShowEditingIcon = False
        Me.grdCaixaResumo.Size = New System.Drawing.Size(430, 236)
        Me.grdCaixaResumo.TabIndex = 4640
        '
        'rFormaPagamento
        '
        Me.rFormaPagamento.DataPropertyName = "FormaPagamento"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.rFormaPagamento.DefaultCellStyle = DataGridViewCellStyle5
        Me.rFormaPagamento.HeaderText = "Forma de pagamento"
        Me.rFormaPagamento.Name = "rFormaPagamento"
        Me.rFormaPagamento.ReadOnly = True
        Me.rFormaPagamento.Width = 200
        '
        'rQuantidade
        '
        Me.rQuantidade.DataPropertyName = "Quantidade"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.rQuantidade.DefaultCellStyle = DataGridViewCellStyle6
        Me.rQuantidade.HeaderText = "Quantidade"
        Me.rQuantidade.Name = "rQuantidade"
        Me.rQuantidade.ReadOnly = True
        Me.rQuantidade.Width = 80
        '
        'rValorTotal
        '
        Me.rValorTotal.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.rValorTotal.DefaultCellStyle = DataGridViewCellStyle7
        Me.rValorTotal.HeaderText = "Valor"
        Me.rValorTotal.Name = "rValorTotal"
        Me.rValorTotal.ReadOnly = True
        Me.rValorTotal.Width = 126
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.btnSequenMais)
        Me.TabPage2.Controls.Add(Me.btnSequenMenos)
        Me.TabPage2.Controls.Add(Me.txtSequencia)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.lblCaixa)
        Me.TabPage2.Controls.Add(Me.btnFindCaixa)
        Me.TabPage2.Controls.Add(Me.txtCaixa)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(904, 365)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'btnSequenMais
        '
        Me.btnSequenMais.BackColor = System.Drawing.Color.Transparent
        Me.btnSequenMais.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSequenMais.FlatAppearance.BorderSize = 0
        Me.btnSequenMais.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSequenMais.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSequenMais.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSequenMais.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSequenMais.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSequenMais.ForeColor = System.Drawing.SystemColors.Control
        Me.btnSequenMais.IconChar = FontAwesome.Sharp.IconChar.SortUp
        Me.btnSequenMais.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnSequenMais.IconSize = 24
        Me.btnSequenMais.Location = New System.Drawing.Point(424, 134)
        Me.btnSequenMais.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSequenMais.Name = "btnSequenMais"
        Me.btnSequenMais.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.btnSequenMais.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnSequenMais.PN_BorderRadius = 0
        Me.btnSequenMais.PN_BorderSize = 0
        Me.btnSequenMais.PN_Checked = False
        Me.btnSequenMais.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSequenMais.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSequenMais.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnSequenMais.PN_IsCheck = False
        Me.btnSequenMais.PN_Style = Nothing
        Me.btnSequenMais.Rotation = 0R
        Me.btnSequenMais.Size = New System.Drawing.Size(22, 22)
        Me.btnSequenMais.TabIndex = 4645
        Me.btnSequenMais.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSequenMais.UseVisualStyleBackColor = False
        '
        'btnSequenMenos
        '
        Me.btnSequenMenos.BackColor = System.Drawing.Color.Transparent
        Me.btnSequenMenos.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSequenMenos.FlatAppearance.BorderSize = 0
        Me.btnSequenMenos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSequenMenos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSequenMenos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSequenMenos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSequenMenos.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSequenMenos.ForeColor = System.Drawing.SystemColors.Control
        Me.btnSequenMenos.IconChar = FontAwesome.Sharp.IconChar.SortDown
        Me.btnSequenMenos.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnSequenMenos.IconSize = 24
        Me.btnSequenMenos.Location = New System.Drawing.Point(424, 156)
        Me.btnSequenMenos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSequenMenos.Name = "btnSequenMenos"
        Me.btnSequenMenos.Padding = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.btnSequenMenos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnSequenMenos.PN_BorderRadius = 0
        Me.btnSequenMenos.PN_BorderSize = 0
        Me.btnSequenMenos.PN_Checked = False
        Me.btnSequenMenos.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSequenMenos.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSequenMenos.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnSequenMenos.PN_IsCheck = False
        Me.btnSequenMenos.PN_Style = Nothing
        Me.btnSequenMenos.Rotation = 0R
        Me.btnSequenMenos.Size = New System.Drawing.Size(22, 22)
        Me.btnSequenMenos.TabIndex = 4644
        Me.btnSequenMenos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSequenMenos.UseVisualStyleBackColor = False
        '
        'txtSequencia
        '
        Me.txtSequencia.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSequencia.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSequencia.Location = New System.Drawing.Point(361, 144)
        Me.txtSequencia.Margin = New System.Windows.Forms.Padding(6)
        Me.txtSequencia.MaxLength = 32767
        Me.txtSequencia.MultiLineScroll = False
        Me.txtSequencia.Name = "txtSequencia"
        Me.txtSequencia.Password = False
        Me.txtSequencia.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtSequencia.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtSequencia.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtSequencia.Size = New System.Drawing.Size(56, 24)
        Me.txtSequencia.TabIndex = 4642
        Me.txtSequencia.Text = "001"
        Me.txtSequencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(358, 129)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 4643
        Me.Label3.Text = "Sequência"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblExcetoPrazo)
        Me.Panel2.Controls.Add(Me.txtFComplemento)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.cboFOrigemPag)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.cboFFormaPagamento)
        Me.Panel2.Location = New System.Drawing.Point(47, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(826, 80)
        Me.Panel2.TabIndex = 4641
        '
        'LblExcetoPrazo
        '
        Me.LblExcetoPrazo.AutoSize = True
        Me.LblExcetoPrazo.BackColor = System.Drawing.Color.Transparent
        Me.LblExcetoPrazo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcetoPrazo.ForeColor = System.Drawing.Color.IndianRed
        Me.LblExcetoPrazo.Location = New System.Drawing.Point(40, 50)
        Me.LblExcetoPrazo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblExcetoPrazo.Name = "LblExcetoPrazo"
        Me.LblExcetoPrazo.Size = New System.Drawing.Size(76, 15)
        Me.LblExcetoPrazo.TabIndex = 4669
        Me.LblExcetoPrazo.Text = "(Exeto Prazo)"
        Me.LblExcetoPrazo.Visible = False
        '
        'txtFComplemento
        '
        Me.txtFComplemento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFComplemento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFComplemento.Location = New System.Drawing.Point(487, 21)
        Me.txtFComplemento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtFComplemento.MaxLength = 32767
        Me.txtFComplemento.MultiLineScroll = False
        Me.txtFComplemento.Name = "txtFComplemento"
        Me.txtFComplemento.Password = False
        Me.txtFComplemento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtFComplemento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtFComplemento.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtFComplemento.Size = New System.Drawing.Size(218, 24)
        Me.txtFComplemento.TabIndex = 4721
        Me.txtFComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(484, 4)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(158, 15)
        Me.Label20.TabIndex = 4722
        Me.Label20.Text = "Complemento / Documento"
        '
        'cboFOrigemPag
        '
        Me.cboFOrigemPag.BackColor = System.Drawing.Color.White
        Me.cboFOrigemPag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFOrigemPag.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFOrigemPag.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFOrigemPag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFOrigemPag.FormattingEnabled = True
        Me.cboFOrigemPag.Items.AddRange(New Object() {"Dinheiro", "Boleto", "Cartão", "Depósito Banc.", "Cheque", "Outros"})
        Me.cboFOrigemPag.Location = New System.Drawing.Point(262, 21)
        Me.cboFOrigemPag.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFOrigemPag.Name = "cboFOrigemPag"
        Me.cboFOrigemPag.Size = New System.Drawing.Size(204, 25)
        Me.cboFOrigemPag.TabIndex = 4720
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(259, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 15)
        Me.Label1.TabIndex = 4718
        Me.Label1.Text = "Origem Pagamento"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(33, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 15)
        Me.Label15.TabIndex = 4708
        Me.Label15.Text = "Forma de pagamento"
        '
        'cboFFormaPagamento
        '
        Me.cboFFormaPagamento.BackColor = System.Drawing.Color.White
        Me.cboFFormaPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFFormaPagamento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFFormaPagamento.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFFormaPagamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFFormaPagamento.FormattingEnabled = True
        Me.cboFFormaPagamento.Items.AddRange(New Object() {"Dinheiro", "Boleto", "Cartão", "Depósito Banc.", "Cheque", "Outros"})
        Me.cboFFormaPagamento.Location = New System.Drawing.Point(36, 21)
        Me.cboFFormaPagamento.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFFormaPagamento.Name = "cboFFormaPagamento"
        Me.cboFFormaPagamento.Size = New System.Drawing.Size(204, 25)
        Me.cboFFormaPagamento.TabIndex = 4707
        '
        'lblCaixa
        '
        Me.lblCaixa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixa.ForeColor = System.Drawing.Color.Black
        Me.lblCaixa.Location = New System.Drawing.Point(129, 144)
        Me.lblCaixa.Name = "lblCaixa"
        Me.lblCaixa.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixa.TabIndex = 4638
        Me.lblCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnFindCaixa.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindCaixa.IconSize = 24
        Me.btnFindCaixa.Location = New System.Drawing.Point(304, 137)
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
        Me.btnFindCaixa.TabIndex = 4639
        Me.btnFindCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCaixa.UseVisualStyleBackColor = False
        '
        'txtCaixa
        '
        Me.txtCaixa.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixa.Location = New System.Drawing.Point(83, 144)
        Me.txtCaixa.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixa.MaxLength = 32767
        Me.txtCaixa.MultiLineScroll = False
        Me.txtCaixa.Name = "txtCaixa"
        Me.txtCaixa.Password = False
        Me.txtCaixa.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixa.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixa.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.txtCaixa.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixa.TabIndex = 4636
        Me.txtCaixa.Text = "001"
        Me.txtCaixa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(80, 129)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 15)
        Me.Label23.TabIndex = 4637
        Me.Label23.Text = "Caixa"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.lblTotCartoes)
        Me.TabPage3.Controls.Add(Me.btnFiltroCartao)
        Me.TabPage3.Controls.Add(Me.btnFiltroLimpar)
        Me.TabPage3.Controls.Add(Me.grdCrtPrazo)
        Me.TabPage3.Controls.Add(Me.grdCrtBand)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(904, 365)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblBandeira)
        Me.Panel4.Controls.Add(Me.lblTotCrtPrazo)
        Me.Panel4.Location = New System.Drawing.Point(519, 192)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(254, 23)
        Me.Panel4.TabIndex = 4713
        '
        'lblBandeira
        '
        Me.lblBandeira.AutoSize = True
        Me.lblBandeira.BackColor = System.Drawing.Color.Transparent
        Me.lblBandeira.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblBandeira.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBandeira.ForeColor = System.Drawing.Color.Green
        Me.lblBandeira.Location = New System.Drawing.Point(205, 0)
        Me.lblBandeira.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBandeira.Name = "lblBandeira"
        Me.lblBandeira.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.lblBandeira.Size = New System.Drawing.Size(17, 21)
        Me.lblBandeira.TabIndex = 4709
        Me.lblBandeira.Text = "--"
        Me.lblBandeira.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblTotCrtPrazo
        '
        Me.lblTotCrtPrazo.AutoSize = True
        Me.lblTotCrtPrazo.BackColor = System.Drawing.Color.Transparent
        Me.lblTotCrtPrazo.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotCrtPrazo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCrtPrazo.ForeColor = System.Drawing.Color.Black
        Me.lblTotCrtPrazo.Location = New System.Drawing.Point(222, 0)
        Me.lblTotCrtPrazo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotCrtPrazo.Name = "lblTotCrtPrazo"
        Me.lblTotCrtPrazo.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotCrtPrazo.Size = New System.Drawing.Size(32, 22)
        Me.lblTotCrtPrazo.TabIndex = 4712
        Me.lblTotCrtPrazo.Text = "0,00"
        Me.lblTotCrtPrazo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotCartoes
        '
        Me.lblTotCartoes.BackColor = System.Drawing.Color.Transparent
        Me.lblTotCartoes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCartoes.ForeColor = System.Drawing.Color.Black
        Me.lblTotCartoes.Location = New System.Drawing.Point(303, 285)
        Me.lblTotCartoes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotCartoes.Name = "lblTotCartoes"
        Me.lblTotCartoes.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotCartoes.Size = New System.Drawing.Size(122, 26)
        Me.lblTotCartoes.TabIndex = 4711
        Me.lblTotCartoes.Text = "0,00"
        Me.lblTotCartoes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFiltroCartao
        '
        Me.btnFiltroCartao.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFiltroCartao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnFiltroCartao.FlatAppearance.BorderSize = 0
        Me.btnFiltroCartao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnFiltroCartao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnFiltroCartao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltroCartao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFiltroCartao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltroCartao.ForeColor = System.Drawing.Color.White
        Me.btnFiltroCartao.IconChar = FontAwesome.Sharp.IconChar.Filter
        Me.btnFiltroCartao.IconColor = System.Drawing.Color.White
        Me.btnFiltroCartao.IconSize = 16
        Me.btnFiltroCartao.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFiltroCartao.Location = New System.Drawing.Point(578, 227)
        Me.btnFiltroCartao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltroCartao.Name = "btnFiltroCartao"
        Me.btnFiltroCartao.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnFiltroCartao.PN_BorderRadius = 4
        Me.btnFiltroCartao.PN_BorderSize = 1
        Me.btnFiltroCartao.PN_Checked = False
        Me.btnFiltroCartao.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFiltroCartao.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFiltroCartao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnFiltroCartao.PN_IsCheck = False
        Me.btnFiltroCartao.PN_Style = "Info"
        Me.btnFiltroCartao.Rotation = 0R
        Me.btnFiltroCartao.Size = New System.Drawing.Size(92, 24)
        Me.btnFiltroCartao.TabIndex = 4644
        Me.btnFiltroCartao.Text = "Bandeira"
        Me.btnFiltroCartao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltroCartao.UseVisualStyleBackColor = False
        '
        'btnFiltroLimpar
        '
        Me.btnFiltroLimpar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFiltroLimpar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnFiltroLimpar.FlatAppearance.BorderSize = 0
        Me.btnFiltroLimpar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnFiltroLimpar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.btnFiltroLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltroLimpar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFiltroLimpar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltroLimpar.ForeColor = System.Drawing.Color.White
        Me.btnFiltroLimpar.IconChar = FontAwesome.Sharp.IconChar.Undo
        Me.btnFiltroLimpar.IconColor = System.Drawing.Color.White
        Me.btnFiltroLimpar.IconSize = 14
        Me.btnFiltroLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFiltroLimpar.Location = New System.Drawing.Point(679, 227)
        Me.btnFiltroLimpar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltroLimpar.Name = "btnFiltroLimpar"
        Me.btnFiltroLimpar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnFiltroLimpar.PN_BorderRadius = 4
        Me.btnFiltroLimpar.PN_BorderSize = 1
        Me.btnFiltroLimpar.PN_Checked = False
        Me.btnFiltroLimpar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFiltroLimpar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFiltroLimpar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnFiltroLimpar.PN_IsCheck = False
        Me.btnFiltroLimpar.PN_Style = "Warning"
        Me.btnFiltroLimpar.Rotation = 0R
        Me.btnFiltroLimpar.Size = New System.Drawing.Size(92, 24)
        Me.btnFiltroLimpar.TabIndex = 4643
        Me.btnFiltroLimpar.Text = "Filtro"
        Me.btnFiltroLimpar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFiltroLimpar.UseVisualStyleBackColor = False
        '
        'grdCrtPrazo
        '
        Me.grdCrtPrazo.AllowUserToAddRows = False
        Me.grdCrtPrazo.AllowUserToOrderColumns = True
        Me.grdCrtPrazo.AllowUserToResizeRows = False
        Me.grdCrtPrazo.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdCrtPrazo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCrtPrazo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCrtPrazo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCrtPrazo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdCrtPrazo.ColumnHeadersHeight = 35
        Me.grdCrtPrazo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCrtPrazo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCPTipo, Me.DataGridViewTextBoxColumn5, Me.colCPValor})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCrtPrazo.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdCrtPrazo.EnableHeadersVisualStyles = False
        Me.grdCrtPrazo.GridColor = System.Drawing.Color.Silver
        Me.grdCrtPrazo.Location = New System.Drawing.Point(467, 46)
        Me.grdCrtPrazo.MultiSelect = False
        Me.grdCrtPrazo.Name = "grdCrtPrazo"
        Me.grdCrtPrazo.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCrtPrazo.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.grdCrtPrazo.RowHeadersVisible = False
        Me.grdCrtPrazo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCrtPrazo.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.grdCrtPrazo.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCrtPrazo.RowTemplate.Height = 28
        Me.grdCrtPrazo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdCrtPrazo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCrtPrazo.ShowEditingIcon = False
        Me.grdCrtPrazo.Size = New System.Drawing.Size(412, 148)
        Me.grdCrtPrazo.TabIndex = 4642
        '
        'colCPTipo
        '
        Me.colCPTipo.DataPropertyName = "TipoCD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colCPTipo.DefaultCellStyle = DataGridViewCellStyle12
        Me.colCPTipo.HeaderText = "Tipo de Prazo"
        Me.colCPTipo.Name = "colCPTipo"
        Me.colCPTipo.ReadOnly = True
        Me.colCPTipo.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Quantidade"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn5.HeaderText = "Quantidade"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'colCPValor
        '
        Me.colCPValor.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.colCPValor.DefaultCellStyle = DataGridViewCellStyle14
        Me.colCPValor.HeaderText = "Valor"
        Me.colCPValor.Name = "colCPValor"
        Me.colCPValor.ReadOnly = True
        Me.colCPValor.Width = 126
        '
        'grdCrtBand
        '
        Me.grdCrtBand.AllowUserToAddRows = False
        Me.grdCrtBand.AllowUserToOrderColumns = True
        Me.grdCrtBand.AllowUserToResizeRows = False
        Me.grdCrtBand.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdCrtBand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCrtBand.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCrtBand.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Silver
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Silver
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCrtBand.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grdCrtBand.ColumnHeadersHeight = 35
        Me.grdCrtBand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCrtBand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cBdCodigo, Me.cBdBandeira, Me.DataGridViewTextBoxColumn2, Me.cBdValor})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCrtBand.DefaultCellStyle = DataGridViewCellStyle16
        Me.grdCrtBand.EnableHeadersVisualStyles = False
        Me.grdCrtBand.GridColor = System.Drawing.Color.Silver
        Me.grdCrtBand.Location = New System.Drawing.Point(29, 46)
        Me.grdCrtBand.MultiSelect = False
        Me.grdCrtBand.Name = "grdCrtBand"
        Me.grdCrtBand.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCrtBand.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.grdCrtBand.RowHeadersVisible = False
        Me.grdCrtBand.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCrtBand.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.grdCrtBand.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCrtBand.RowTemplate.Height = 28
        Me.grdCrtBand.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdCrtBand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCrtBand.ShowEditingIcon = False
        Me.grdCrtBand.Size = New System.Drawing.Size(412, 236)
        Me.grdCrtBand.TabIndex = 4641
        '
        'cBdCodigo
        '
        Me.cBdCodigo.DataPropertyName = "CodigoPagamento"
        Me.cBdCodigo.HeaderText = "CodigoPagamento"
        Me.cBdCodigo.Name = "cBdCodigo"
        Me.cBdCodigo.ReadOnly = True
        Me.cBdCodigo.Visible = False
        '
        'cBdBandeira
        '
        Me.cBdBandeira.DataPropertyName = "FormaPagamento"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cBdBandeira.DefaultCellStyle = DataGridViewCellStyle19
        Me.cBdBandeira.HeaderText = "Bandeira"
        Me.cBdBandeira.Name = "cBdBandeira"
        Me.cBdBandeira.ReadOnly = True
        Me.cBdBandeira.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Quantidade"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn2.HeaderText = "Quantidade"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'cBdValor
        '
        Me.cBdValor.DataPropertyName = "ValorTotal"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.cBdValor.DefaultCellStyle = DataGridViewCellStyle21
        Me.cBdValor.HeaderText = "Valor"
        Me.cBdValor.Name = "cBdValor"
        Me.cBdValor.ReadOnly = True
        Me.cBdValor.Width = 126
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.btnImprimir)
        Me.TabPage4.Controls.Add(Me.Panel3)
        Me.TabPage4.Controls.Add(Me.lblCarregando)
        Me.TabPage4.Controls.Add(Me.grdCaixaDet)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(904, 365)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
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
        Me.btnImprimir.Location = New System.Drawing.Point(386, 332)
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
        Me.btnImprimir.TabIndex = 4658
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.lblTotalDet)
        Me.Panel3.Location = New System.Drawing.Point(499, 341)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(334, 32)
        Me.Panel3.TabIndex = 4642
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(293, 32)
        Me.Label2.TabIndex = 4586
        Me.Label2.Text = "Total do detalhamento (R$)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalDet
        '
        Me.lblTotalDet.AutoSize = True
        Me.lblTotalDet.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalDet.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotalDet.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDet.ForeColor = System.Drawing.Color.Black
        Me.lblTotalDet.Location = New System.Drawing.Point(293, 0)
        Me.lblTotalDet.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalDet.Name = "lblTotalDet"
        Me.lblTotalDet.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalDet.Size = New System.Drawing.Size(41, 26)
        Me.lblTotalDet.TabIndex = 4585
        Me.lblTotalDet.Text = "0,00"
        Me.lblTotalDet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCarregando
        '
        Me.lblCarregando.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarregando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblCarregando.Location = New System.Drawing.Point(263, 153)
        Me.lblCarregando.Name = "lblCarregando"
        Me.lblCarregando.Padding = New System.Windows.Forms.Padding(60, 0, 0, 0)
        Me.lblCarregando.Size = New System.Drawing.Size(379, 59)
        Me.lblCarregando.TabIndex = 4640
        Me.lblCarregando.Tag = ""
        Me.lblCarregando.Text = "Carregando.."
        Me.lblCarregando.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarregando.Visible = False
        '
        'grdCaixaDet
        '
        Me.grdCaixaDet.AllowUserToAddRows = False
        Me.grdCaixaDet.AllowUserToOrderColumns = True
        Me.grdCaixaDet.AllowUserToResizeRows = False
        Me.grdCaixaDet.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdCaixaDet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCaixaDet.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCaixaDet.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCaixaDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.grdCaixaDet.ColumnHeadersHeight = 35
        Me.grdCaixaDet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCaixaDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dId, Me.dDataMovimento, Me.dFormaPagamento, Me.dOrigemPagamento, Me.dDescricao, Me.dComplemento, Me.dValor, Me.dDocumentoOrigem})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCaixaDet.DefaultCellStyle = DataGridViewCellStyle23
        Me.grdCaixaDet.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdCaixaDet.EnableHeadersVisualStyles = False
        Me.grdCaixaDet.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdCaixaDet.Location = New System.Drawing.Point(3, 3)
        Me.grdCaixaDet.MultiSelect = False
        Me.grdCaixaDet.Name = "grdCaixaDet"
        Me.grdCaixaDet.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCaixaDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.grdCaixaDet.RowHeadersVisible = False
        Me.grdCaixaDet.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCaixaDet.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.grdCaixaDet.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCaixaDet.RowTemplate.Height = 28
        Me.grdCaixaDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdCaixaDet.ShowEditingIcon = False
        Me.grdCaixaDet.Size = New System.Drawing.Size(898, 314)
        Me.grdCaixaDet.TabIndex = 4639
        '
        'dId
        '
        Me.dId.DataPropertyName = "Id"
        Me.dId.HeaderText = "Id"
        Me.dId.Name = "dId"
        Me.dId.ReadOnly = True
        Me.dId.Visible = False
        '
        'dDataMovimento
        '
        Me.dDataMovimento.DataPropertyName = "DataMovimento"
        Me.dDataMovimento.HeaderText = "Data"
        Me.dDataMovimento.Name = "dDataMovimento"
        Me.dDataMovimento.ReadOnly = True
        Me.dDataMovimento.Width = 130
        '
        'dFormaPagamento
        '
        Me.dFormaPagamento.DataPropertyName = "FormaPagamento"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dFormaPagamento.DefaultCellStyle = DataGridViewCellStyle26
        Me.dFormaPagamento.HeaderText = "Forma de pagamento"
        Me.dFormaPagamento.Name = "dFormaPagamento"
        Me.dFormaPagamento.ReadOnly = True
        Me.dFormaPagamento.Visible = False
        Me.dFormaPagamento.Width = 200
        '
        'dOrigemPagamento
        '
        Me.dOrigemPagamento.DataPropertyName = "OrigemPagamento"
        Me.dOrigemPagamento.HeaderText = "Origem"
        Me.dOrigemPagamento.Name = "dOrigemPagamento"
        Me.dOrigemPagamento.ReadOnly = True
        Me.dOrigemPagamento.Width = 120
        '
        'dDescricao
        '
        Me.dDescricao.DataPropertyName = "DescricaoPagamento"
        Me.dDescricao.HeaderText = "Descrição"
        Me.dDescricao.Name = "dDescricao"
        Me.dDescricao.ReadOnly = True
        Me.dDescricao.Width = 200
        '
        'dComplemento
        '
        Me.dComplemento.DataPropertyName = "Complemento"
        Me.dComplemento.HeaderText = "Complemento"
        Me.dComplemento.Name = "dComplemento"
        Me.dComplemento.ReadOnly = True
        Me.dComplemento.Width = 200
        '
        'dValor
        '
        Me.dValor.DataPropertyName = "Valor"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        Me.dValor.DefaultCellStyle = DataGridViewCellStyle27
        Me.dValor.HeaderText = "Valor"
        Me.dValor.Name = "dValor"
        Me.dValor.ReadOnly = True
        Me.dValor.Width = 126
        '
        'dDocumentoOrigem
        '
        Me.dDocumentoOrigem.DataPropertyName = "DocumentoOrigem"
        Me.dDocumentoOrigem.HeaderText = "Documento Origem"
        Me.dDocumentoOrigem.Name = "dDocumentoOrigem"
        Me.dDocumentoOrigem.ReadOnly = True
        Me.dDocumentoOrigem.Width = 150
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(399, 47)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 15)
        Me.Label18.TabIndex = 4584
        Me.Label18.Text = "Período entre"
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
        Me.btnAtualizar.Location = New System.Drawing.Point(791, 22)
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
        Me.btnAtualizar.TabIndex = 4585
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'dtPDataInicio
        '
        Me.dtPDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataInicio.Checked = False
        Me.dtPDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPDataInicio.Location = New System.Drawing.Point(398, 65)
        Me.dtPDataInicio.Name = "dtPDataInicio"
        Me.dtPDataInicio.Size = New System.Drawing.Size(115, 27)
        Me.dtPDataInicio.TabIndex = 4582
        Me.dtPDataInicio.Tag = ""
        '
        'dtPDataFinal
        '
        Me.dtPDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataFinal.Checked = False
        Me.dtPDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPDataFinal.Location = New System.Drawing.Point(519, 65)
        Me.dtPDataFinal.Name = "dtPDataFinal"
        Me.dtPDataFinal.Size = New System.Drawing.Size(116, 27)
        Me.dtPDataFinal.TabIndex = 4583
        Me.dtPDataFinal.Tag = ""
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnADetalhado)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnACartoes)
        Me.pnlMenuL.Controls.Add(Me.btnAPgtos)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 491)
        Me.pnlMenuL.TabIndex = 10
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
        Me.btnAVendas.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnAVendas.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAVendas.IconSize = 22
        Me.btnAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.Location = New System.Drawing.Point(0, 216)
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
        Me.btnAReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.btnAReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAReceber.IconSize = 22
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 186)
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
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 144)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        Me.btnTitMenuH.Visible = False
        '
        'btnADetalhado
        '
        Me.btnADetalhado.BackColor = System.Drawing.Color.Transparent
        Me.btnADetalhado.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnADetalhado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADetalhado.FlatAppearance.BorderSize = 0
        Me.btnADetalhado.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnADetalhado.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADetalhado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnADetalhado.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnADetalhado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADetalhado.ForeColor = System.Drawing.Color.White
        Me.btnADetalhado.IconChar = FontAwesome.Sharp.IconChar.List
        Me.btnADetalhado.IconColor = System.Drawing.Color.White
        Me.btnADetalhado.IconSize = 24
        Me.btnADetalhado.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADetalhado.Location = New System.Drawing.Point(0, 110)
        Me.btnADetalhado.Margin = New System.Windows.Forms.Padding(0)
        Me.btnADetalhado.Name = "btnADetalhado"
        Me.btnADetalhado.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnADetalhado.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnADetalhado.PN_BorderRadius = 0
        Me.btnADetalhado.PN_BorderSize = 0
        Me.btnADetalhado.PN_Checked = False
        Me.btnADetalhado.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADetalhado.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADetalhado.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnADetalhado.PN_IsCheck = True
        Me.btnADetalhado.PN_Style = Nothing
        Me.btnADetalhado.Rotation = 0R
        Me.btnADetalhado.Size = New System.Drawing.Size(188, 34)
        Me.btnADetalhado.TabIndex = 47
        Me.btnADetalhado.Text = "Detalhado"
        Me.btnADetalhado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADetalhado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnADetalhado.UseVisualStyleBackColor = False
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
        'btnACartoes
        '
        Me.btnACartoes.BackColor = System.Drawing.Color.Transparent
        Me.btnACartoes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACartoes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartoes.FlatAppearance.BorderSize = 0
        Me.btnACartoes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnACartoes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartoes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACartoes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACartoes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACartoes.ForeColor = System.Drawing.Color.White
        Me.btnACartoes.IconChar = FontAwesome.Sharp.IconChar.CreditCard
        Me.btnACartoes.IconColor = System.Drawing.Color.White
        Me.btnACartoes.IconSize = 24
        Me.btnACartoes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACartoes.Location = New System.Drawing.Point(0, 76)
        Me.btnACartoes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACartoes.Name = "btnACartoes"
        Me.btnACartoes.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACartoes.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACartoes.PN_BorderRadius = 0
        Me.btnACartoes.PN_BorderSize = 0
        Me.btnACartoes.PN_Checked = False
        Me.btnACartoes.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartoes.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartoes.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACartoes.PN_IsCheck = True
        Me.btnACartoes.PN_Style = Nothing
        Me.btnACartoes.Rotation = 0R
        Me.btnACartoes.Size = New System.Drawing.Size(188, 34)
        Me.btnACartoes.TabIndex = 10
        Me.btnACartoes.Text = "Cartões"
        Me.btnACartoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACartoes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACartoes.UseVisualStyleBackColor = False
        '
        'btnAPgtos
        '
        Me.btnAPgtos.BackColor = System.Drawing.Color.Transparent
        Me.btnAPgtos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPgtos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPgtos.FlatAppearance.BorderSize = 0
        Me.btnAPgtos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAPgtos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPgtos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPgtos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPgtos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPgtos.ForeColor = System.Drawing.Color.White
        Me.btnAPgtos.IconChar = FontAwesome.Sharp.IconChar.Shapes
        Me.btnAPgtos.IconColor = System.Drawing.Color.White
        Me.btnAPgtos.IconSize = 24
        Me.btnAPgtos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPgtos.Location = New System.Drawing.Point(0, 42)
        Me.btnAPgtos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPgtos.Name = "btnAPgtos"
        Me.btnAPgtos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPgtos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPgtos.PN_BorderRadius = 0
        Me.btnAPgtos.PN_BorderSize = 0
        Me.btnAPgtos.PN_Checked = False
        Me.btnAPgtos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPgtos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPgtos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAPgtos.PN_IsCheck = True
        Me.btnAPgtos.PN_Style = Nothing
        Me.btnAPgtos.Rotation = 0R
        Me.btnAPgtos.Size = New System.Drawing.Size(188, 34)
        Me.btnAPgtos.TabIndex = 9
        Me.btnAPgtos.Text = "Pagamentos"
        Me.btnAPgtos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPgtos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPgtos.UseVisualStyleBackColor = False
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
        Me.pnlBorda.Size = New System.Drawing.Size(906, 491)
        Me.pnlBorda.TabIndex = 11
        '
        'fPagamentosCons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 549)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fPagamentosCons"
        Me.Text = "Consulta de Pagamentos"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdCaixaResumo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.grdCrtPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCrtBand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grdCaixaDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
