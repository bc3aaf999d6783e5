Partial Class fConsultaCompras
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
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
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConsultaCompras))
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New PN_BtnFA()
        Me.btnFlutuar = New PN_BtnFA()
        Me.btnMin = New PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New PN_BtnFA()
        Me.btnFechar = New PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.btnExcluirNF = New PN_BtnFA()
        Me.lblAba = New System.Windows.Forms.Label()
        Me.lblResumo = New System.Windows.Forms.Label()
        Me.tabAbas = New PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.grdCompras = New System.Windows.Forms.DataGridView()
        Me.colnfId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfFornecedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfDataEnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfNotaFiscal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfTotalNF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfTotalProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnfChaveNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProdutos = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grdNotasProd = New System.Windows.Forms.DataGridView()
        Me.colnpIdRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpCodForn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpNomeForn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpDataEnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpNotaFiscal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpQuant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpVlrUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colnpCustoNF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNotaFiscal = New PN_Text()
        Me.btnAtualizar = New PN_BtnFA()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtProduto = New PN_Text()
        Me.btnFindProd = New PN_BtnFA()
        Me.lblProduto = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtCDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.dtCDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFornecedor = New PN_Text()
        Me.txtCPF = New PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFindFornec = New PN_BtnFA()
        Me.lblFornecedor = New System.Windows.Forms.Label()
        Me.grdContas = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcValorParc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcCobranca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcTipoRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAImprimir = New PN_BtnFA()
        Me.btnEtiquetas = New FontAwesome.Sharp.IconButton()
        Me.btnLPagar = New FontAwesome.Sharp.IconButton()
        Me.btnProdutos = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnAProdutos = New PN_BtnFA()
        Me.btnANotas = New PN_BtnFA()
        Me.btnMFechar = New PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.colpCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpValorUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colp_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpIPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpFrete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colpSubstituicao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdNotasProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdContas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBorda.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1129, 58)
        Me.pnlTitulo.TabIndex = 4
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
        Me.btnMenuH.Location = New System.Drawing.Point(916, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(957, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(997, 0)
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
        Me.lblTitulo.Text = "Consulta Compras"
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
        Me.btnMax.Location = New System.Drawing.Point(1039, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1075, 0)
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
        Me.pnlBody.Controls.Add(Me.btnExcluirNF)
        Me.pnlBody.Controls.Add(Me.lblAba)
        Me.pnlBody.Controls.Add(Me.lblResumo)
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Controls.Add(Me.Label1)
        Me.pnlBody.Controls.Add(Me.txtNotaFiscal)
        Me.pnlBody.Controls.Add(Me.btnAtualizar)
        Me.pnlBody.Controls.Add(Me.Label4)
        Me.pnlBody.Controls.Add(Me.Label5)
        Me.pnlBody.Controls.Add(Me.txtProduto)
        Me.pnlBody.Controls.Add(Me.btnFindProd)
        Me.pnlBody.Controls.Add(Me.lblProduto)
        Me.pnlBody.Controls.Add(Me.Label15)
        Me.pnlBody.Controls.Add(Me.dtCDataFinal)
        Me.pnlBody.Controls.Add(Me.dtCDataInicio)
        Me.pnlBody.Controls.Add(Me.Label13)
        Me.pnlBody.Controls.Add(Me.Label2)
        Me.pnlBody.Controls.Add(Me.txtFornecedor)
        Me.pnlBody.Controls.Add(Me.txtCPF)
        Me.pnlBody.Controls.Add(Me.Label3)
        Me.pnlBody.Controls.Add(Me.btnFindFornec)
        Me.pnlBody.Controls.Add(Me.lblFornecedor)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBody.Size = New System.Drawing.Size(939, 580)
        Me.pnlBody.TabIndex = 8
        '
        'btnExcluirNF
        '
        Me.btnExcluirNF.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnExcluirNF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluirNF.FlatAppearance.BorderSize = 0
        Me.btnExcluirNF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluirNF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnExcluirNF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcluirNF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExcluirNF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluirNF.ForeColor = System.Drawing.Color.White
        Me.btnExcluirNF.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btnExcluirNF.IconColor = System.Drawing.Color.White
        Me.btnExcluirNF.IconSize = 16
        Me.btnExcluirNF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExcluirNF.Location = New System.Drawing.Point(217, 153)
        Me.btnExcluirNF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcluirNF.Name = "btnExcluirNF"
        Me.btnExcluirNF.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnExcluirNF.PN_BorderRadius = 4
        Me.btnExcluirNF.PN_BorderSize = 1
        Me.btnExcluirNF.PN_Checked = False
        Me.btnExcluirNF.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnExcluirNF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnExcluirNF.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnExcluirNF.PN_IsCheck = False
        Me.btnExcluirNF.PN_Style = "Danger"
        Me.btnExcluirNF.Rotation = 0R
        Me.btnExcluirNF.Size = New System.Drawing.Size(122, 28)
        Me.btnExcluirNF.TabIndex = 4637
        Me.btnExcluirNF.Text = "Excluir compra"
        Me.btnExcluirNF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluirNF.UseVisualStyleBackColor = False
        '
        'lblAba
        '
        Me.lblAba.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAba.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblAba.Location = New System.Drawing.Point(41, 159)
        Me.lblAba.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAba.Name = "lblAba"
        Me.lblAba.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblAba.Size = New System.Drawing.Size(222, 26)
        Me.lblAba.TabIndex = 4636
        Me.lblAba.Text = "por Notas Fiscais"
        Me.lblAba.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblResumo
        '
        Me.lblResumo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResumo.ForeColor = System.Drawing.Color.DimGray
        Me.lblResumo.Location = New System.Drawing.Point(585, 165)
        Me.lblResumo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblResumo.Name = "lblResumo"
        Me.lblResumo.Size = New System.Drawing.Size(303, 20)
        Me.lblResumo.TabIndex = 4632
        Me.lblResumo.Text = "999 notas, no valor total de R$ 9.999,99"
        Me.lblResumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(1, 181)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(937, 398)
        Me.tabAbas.TabIndex = 4634
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.grdCompras)
        Me.TabPage1.Controls.Add(Me.grdProdutos)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(937, 383)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'grdCompras
        '
        Me.grdCompras.AllowUserToAddRows = False
        Me.grdCompras.AllowUserToDeleteRows = False
        Me.grdCompras.AllowUserToOrderColumns = True
        Me.grdCompras.AllowUserToResizeRows = False
        Me.grdCompras.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdCompras.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdCompras.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdCompras.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCompras.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCompras.ColumnHeadersHeight = 35
        Me.grdCompras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdCompras.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colnfId, Me.colnfCodigo, Me.colnfFornecedor, Me.colnfDataEnt, Me.colnfNotaFiscal, Me.colnfTotalNF, Me.colnfTotalProd, Me.colnfChaveNFe})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCompras.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdCompras.EnableHeadersVisualStyles = False
        Me.grdCompras.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdCompras.Location = New System.Drawing.Point(24, 18)
        Me.grdCompras.MultiSelect = False
        Me.grdCompras.Name = "grdCompras"
        Me.grdCompras.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCompras.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdCompras.RowHeadersVisible = False
        Me.grdCompras.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grdCompras.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdCompras.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdCompras.RowTemplate.Height = 28
        Me.grdCompras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdCompras.ShowEditingIcon = False
        Me.grdCompras.Size = New System.Drawing.Size(885, 156)
        Me.grdCompras.TabIndex = 4633
        '
        'colnfId
        '
        Me.colnfId.DataPropertyName = "Id"
        Me.colnfId.HeaderText = "Id"
        Me.colnfId.Name = "colnfId"
        Me.colnfId.ReadOnly = True
        Me.colnfId.Visible = False
        '
        'colnfCodigo
        '
        Me.colnfCodigo.DataPropertyName = "CodigoParticipante"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colnfCodigo.DefaultCellStyle = DataGridViewCellStyle5
        Me.colnfCodigo.HeaderText = "Código"
        Me.colnfCodigo.Name = "colnfCodigo"
        Me.colnfCodigo.ReadOnly = True
        '
        'colnfFornecedor
        '
        Me.colnfFornecedor.DataPropertyName = "NomeParticipante"
        Me.colnfFornecedor.HeaderText = "Fornecedor"
        Me.colnfFornecedor.Name = "colnfFornecedor"
        Me.colnfFornecedor.ReadOnly = True
        Me.colnfFornecedor.Width = 380
        '
        'colnfDataEnt
        '
        Me.colnfDataEnt.DataPropertyName = "DataEntrada"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.colnfDataEnt.DefaultCellStyle = DataGridViewCellStyle6
        Me.colnfDataEnt.HeaderText = "Entrada"
        Me.colnfDataEnt.Name = "colnfDataEnt"
        Me.colnfDataEnt.ReadOnly = True
        Me.colnfDataEnt.Width = 120
        '
        'colnfNotaFiscal
        '
        Me.colnfNotaFiscal.DataPropertyName = "NumeroNfe"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colnfNotaFiscal.DefaultCellStyle = DataGridViewCellStyle7
        Me.colnfNotaFiscal.HeaderText = "Nota Fiscal"
        Me.colnfNotaFiscal.Name = "colnfNotaFiscal"
        Me.colnfNotaFiscal.ReadOnly = True
        Me.colnfNotaFiscal.Width = 120
        '
        'colnfTotalNF
        '
        Me.colnfTotalNF.DataPropertyName = "TotalNotaFiscal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.colnfTotalNF.DefaultCellStyle = DataGridViewCellStyle8
        Me.colnfTotalNF.HeaderText = "Valor Total"
        Me.colnfTotalNF.Name = "colnfTotalNF"
        Me.colnfTotalNF.ReadOnly = True
        Me.colnfTotalNF.Width = 140
        '
        'colnfTotalProd
        '
        Me.colnfTotalProd.DataPropertyName = "ValorProdutos"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.colnfTotalProd.DefaultCellStyle = DataGridViewCellStyle9
        Me.colnfTotalProd.HeaderText = "Total Prod."
        Me.colnfTotalProd.Name = "colnfTotalProd"
        Me.colnfTotalProd.ReadOnly = True
        Me.colnfTotalProd.Visible = False
        '
        'colnfChaveNFe
        '
        Me.colnfChaveNFe.DataPropertyName = "ChaveNFe"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colnfChaveNFe.DefaultCellStyle = DataGridViewCellStyle10
        Me.colnfChaveNFe.HeaderText = "Chave DF-e"
        Me.colnfChaveNFe.Name = "colnfChaveNFe"
        Me.colnfChaveNFe.ReadOnly = True
        Me.colnfChaveNFe.Width = 300
        '
        'grdProdutos
        '
        Me.grdProdutos.AllowUserToAddRows = False
        Me.grdProdutos.AllowUserToDeleteRows = False
        Me.grdProdutos.AllowUserToOrderColumns = True
        Me.grdProdutos.AllowUserToResizeRows = False
        Me.grdProdutos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdProdutos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdProdutos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdProdutos.ColumnHeadersHeight = 35
        Me.grdProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colpCodigo, Me.colpProduto, Me.colpQuantidade, Me.colpUnidade, Me.colpValorUnit, Me.colpSubtotal, Me.colp_, Me.colpIPI, Me.colpFrete, Me.colpSubstituicao})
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
        Me.grdProdutos.Location = New System.Drawing.Point(26, 198)
        Me.grdProdutos.MultiSelect = False
        Me.grdProdutos.Name = "grdProdutos"
        Me.grdProdutos.ReadOnly = True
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
        Me.grdProdutos.Size = New System.Drawing.Size(883, 194)
        Me.grdProdutos.TabIndex = 4628
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.grdNotasProd)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(937, 383)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'grdNotasProd
        '
        Me.grdNotasProd.AllowUserToAddRows = False
        Me.grdNotasProd.AllowUserToDeleteRows = False
        Me.grdNotasProd.AllowUserToOrderColumns = True
        Me.grdNotasProd.AllowUserToResizeRows = False
        Me.grdNotasProd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdNotasProd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdNotasProd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdNotasProd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNotasProd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grdNotasProd.ColumnHeadersHeight = 35
        Me.grdNotasProd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdNotasProd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colnpIdRef, Me.colnpCodForn, Me.colnpNomeForn, Me.colnpDataEnt, Me.colnpNotaFiscal, Me.colnpQuant, Me.colnpVlrUnit, Me.colnpCustoNF})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdNotasProd.DefaultCellStyle = DataGridViewCellStyle16
        Me.grdNotasProd.EnableHeadersVisualStyles = False
        Me.grdNotasProd.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdNotasProd.Location = New System.Drawing.Point(24, 18)
        Me.grdNotasProd.MultiSelect = False
        Me.grdNotasProd.Name = "grdNotasProd"
        Me.grdNotasProd.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNotasProd.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.grdNotasProd.RowHeadersVisible = False
        Me.grdNotasProd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.grdNotasProd.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.grdNotasProd.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdNotasProd.RowTemplate.Height = 28
        Me.grdNotasProd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdNotasProd.ShowEditingIcon = False
        Me.grdNotasProd.Size = New System.Drawing.Size(885, 345)
        Me.grdNotasProd.TabIndex = 4634
        '
        'colnpIdRef
        '
        Me.colnpIdRef.DataPropertyName = "Id_Referencia"
        Me.colnpIdRef.HeaderText = "Id Referência"
        Me.colnpIdRef.Name = "colnpIdRef"
        Me.colnpIdRef.ReadOnly = True
        Me.colnpIdRef.Visible = False
        '
        'colnpCodForn
        '
        Me.colnpCodForn.DataPropertyName = "CodigoParticipante"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colnpCodForn.DefaultCellStyle = DataGridViewCellStyle19
        Me.colnpCodForn.HeaderText = "Código"
        Me.colnpCodForn.Name = "colnpCodForn"
        Me.colnpCodForn.ReadOnly = True
        '
        'colnpNomeForn
        '
        Me.colnpNomeForn.DataPropertyName = "NomeParticipante"
        Me.colnpNomeForn.HeaderText = "Fornecedor"
        Me.colnpNomeForn.Name = "colnpNomeForn"
        Me.colnpNomeForn.ReadOnly = True
        Me.colnpNomeForn.Width = 220
        '
        'colnpDataEnt
        '
        Me.colnpDataEnt.DataPropertyName = "DataEntrada"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Format = "d"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.colnpDataEnt.DefaultCellStyle = DataGridViewCellStyle20
        Me.colnpDataEnt.HeaderText = "Entrada"
        Me.colnpDataEnt.Name = "colnpDataEnt"
        Me.colnpDataEnt.ReadOnly = True
        Me.colnpDataEnt.Width = 120
        '
        'colnpNotaFiscal
        '
        Me.colnpNotaFiscal.DataPropertyName = "NumeroNfe"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colnpNotaFiscal.DefaultCellStyle = DataGridViewCellStyle21
        Me.colnpNotaFiscal.HeaderText = "Nota Fiscal"
        Me.colnpNotaFiscal.Name = "colnpNotaFiscal"
        Me.colnpNotaFiscal.ReadOnly = True
        Me.colnpNotaFiscal.Width = 120
        '
        'colnpQuant
        '
        Me.colnpQuant.DataPropertyName = "Quantidade"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colnpQuant.DefaultCellStyle = DataGridViewCellStyle22
        Me.colnpQuant.HeaderText = "Quantidade"
        Me.colnpQuant.Name = "colnpQuant"
        Me.colnpQuant.ReadOnly = True
        '
        'colnpVlrUnit
        '
        Me.colnpVlrUnit.DataPropertyName = "ValorUnitario"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.colnpVlrUnit.DefaultCellStyle = DataGridViewCellStyle23
        Me.colnpVlrUnit.HeaderText = "Vlr Unit."
        Me.colnpVlrUnit.Name = "colnpVlrUnit"
        Me.colnpVlrUnit.ReadOnly = True
        '
        'colnpCustoNF
        '
        Me.colnpCustoNF.DataPropertyName = "SubTotal"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.colnpCustoNF.DefaultCellStyle = DataGridViewCellStyle24
        Me.colnpCustoNF.HeaderText = "Custo N.F."
        Me.colnpCustoNF.Name = "colnpCustoNF"
        Me.colnpCustoNF.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(518, 95)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 4631
        Me.Label1.Text = "Nº Nota Fiscal"
        '
        'txtNotaFiscal
        '
        Me.txtNotaFiscal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNotaFiscal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotaFiscal.Location = New System.Drawing.Point(521, 110)
        Me.txtNotaFiscal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtNotaFiscal.MaxLength = 32767
        Me.txtNotaFiscal.MultiLineScroll = False
        Me.txtNotaFiscal.Name = "txtNotaFiscal"
        Me.txtNotaFiscal.Password = False
        Me.txtNotaFiscal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtNotaFiscal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtNotaFiscal.PNFormato = PN_Text.TextFormato.PString
        Me.txtNotaFiscal.Size = New System.Drawing.Size(88, 24)
        Me.txtNotaFiscal.TabIndex = 4630
        Me.txtNotaFiscal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(847, 64)
        Me.btnAtualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizar.Name = "btnAtualizar"
        Me.btnAtualizar.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.PN_BorderRadius = 0
        Me.btnAtualizar.PN_BorderSize = 0
        Me.btnAtualizar.PN_Checked = False
        Me.btnAtualizar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnAtualizar.PN_IsCheck = False
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4598
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(94, 95)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 15)
        Me.Label4.TabIndex = 4595
        Me.Label4.Text = "Produto"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(24, 93)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 4590
        Me.Label5.Text = "Código"
        '
        'txtProduto
        '
        Me.txtProduto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProduto.Location = New System.Drawing.Point(25, 110)
        Me.txtProduto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtProduto.MaxLength = 32767
        Me.txtProduto.MultiLineScroll = False
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Password = False
        Me.txtProduto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtProduto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtProduto.PNFormato = PN_Text.TextFormato.PString
        Me.txtProduto.Size = New System.Drawing.Size(66, 24)
        Me.txtProduto.TabIndex = 4589
        Me.txtProduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindProd
        '
        Me.btnFindProd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindProd.FlatAppearance.BorderSize = 0
        Me.btnFindProd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindProd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindProd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindProd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindProd.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindProd.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindProd.IconSize = 24
        Me.btnFindProd.Location = New System.Drawing.Point(464, 103)
        Me.btnFindProd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindProd.Name = "btnFindProd"
        Me.btnFindProd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindProd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.PN_BorderRadius = 0
        Me.btnFindProd.PN_BorderSize = 0
        Me.btnFindProd.PN_Checked = False
        Me.btnFindProd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindProd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindProd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindProd.PN_IsCheck = False
        Me.btnFindProd.PN_Style = Nothing
        Me.btnFindProd.Rotation = 0R
        Me.btnFindProd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindProd.TabIndex = 4591
        Me.btnFindProd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindProd.UseVisualStyleBackColor = False
        '
        'lblProduto
        '
        Me.lblProduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduto.ForeColor = System.Drawing.Color.Black
        Me.lblProduto.Location = New System.Drawing.Point(98, 110)
        Me.lblProduto.Name = "lblProduto"
        Me.lblProduto.Size = New System.Drawing.Size(363, 24)
        Me.lblProduto.TabIndex = 4592
        Me.lblProduto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(668, 38)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 15)
        Me.Label15.TabIndex = 4587
        Me.Label15.Text = "Data de entrada entre"
        '
        'dtCDataFinal
        '
        Me.dtCDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtCDataFinal.Location = New System.Drawing.Point(671, 84)
        Me.dtCDataFinal.Name = "dtCDataFinal"
        Me.dtCDataFinal.ShowCheckBox = True
        Me.dtCDataFinal.Size = New System.Drawing.Size(137, 27)
        Me.dtCDataFinal.TabIndex = 4586
        Me.dtCDataFinal.Tag = ""
        '
        'dtCDataInicio
        '
        Me.dtCDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtCDataInicio.Location = New System.Drawing.Point(671, 54)
        Me.dtCDataInicio.Name = "dtCDataInicio"
        Me.dtCDataInicio.ShowCheckBox = True
        Me.dtCDataInicio.Size = New System.Drawing.Size(137, 27)
        Me.dtCDataInicio.TabIndex = 4585
        Me.dtCDataInicio.Tag = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(246, 36)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 15)
        Me.Label13.TabIndex = 219
        Me.Label13.Text = "Fornecedor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(24, 36)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 214
        Me.Label2.Text = "Código"
        '
        'txtFornecedor
        '
        Me.txtFornecedor.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFornecedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFornecedor.Location = New System.Drawing.Point(25, 53)
        Me.txtFornecedor.Margin = New System.Windows.Forms.Padding(6)
        Me.txtFornecedor.MaxLength = 32767
        Me.txtFornecedor.MultiLineScroll = False
        Me.txtFornecedor.Name = "txtFornecedor"
        Me.txtFornecedor.Password = False
        Me.txtFornecedor.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtFornecedor.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtFornecedor.PNFormato = PN_Text.TextFormato.PString
        Me.txtFornecedor.Size = New System.Drawing.Size(66, 24)
        Me.txtFornecedor.TabIndex = 213
        Me.txtFornecedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCPF
        '
        Me.txtCPF.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Location = New System.Drawing.Point(97, 53)
        Me.txtCPF.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPF.MaxLength = 32767
        Me.txtCPF.MultiLineScroll = False
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Password = False
        Me.txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPF.PNFormato = PN_Text.TextFormato.PString
        Me.txtCPF.Size = New System.Drawing.Size(140, 24)
        Me.txtCPF.TabIndex = 217
        Me.txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(96, 36)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "CPF / CNPJ"
        '
        'btnFindFornec
        '
        Me.btnFindFornec.BackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindFornec.FlatAppearance.BorderSize = 0
        Me.btnFindFornec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindFornec.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindFornec.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindFornec.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindFornec.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindFornec.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindFornec.IconSize = 24
        Me.btnFindFornec.Location = New System.Drawing.Point(612, 46)
        Me.btnFindFornec.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindFornec.Name = "btnFindFornec"
        Me.btnFindFornec.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindFornec.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.PN_BorderRadius = 0
        Me.btnFindFornec.PN_BorderSize = 0
        Me.btnFindFornec.PN_Checked = False
        Me.btnFindFornec.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindFornec.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindFornec.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindFornec.PN_IsCheck = False
        Me.btnFindFornec.PN_Style = Nothing
        Me.btnFindFornec.Rotation = 0R
        Me.btnFindFornec.Size = New System.Drawing.Size(30, 30)
        Me.btnFindFornec.TabIndex = 215
        Me.btnFindFornec.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindFornec.UseVisualStyleBackColor = False
        '
        'lblFornecedor
        '
        Me.lblFornecedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblFornecedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFornecedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedor.ForeColor = System.Drawing.Color.Black
        Me.lblFornecedor.Location = New System.Drawing.Point(246, 53)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Size = New System.Drawing.Size(363, 24)
        Me.lblFornecedor.TabIndex = 216
        Me.lblFornecedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdContas
        '
        Me.grdContas.AllowUserToAddRows = False
        Me.grdContas.AllowUserToDeleteRows = False
        Me.grdContas.AllowUserToOrderColumns = True
        Me.grdContas.AllowUserToResizeRows = False
        Me.grdContas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdContas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdContas.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdContas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.grdContas.ColumnHeadersHeight = 35
        Me.grdContas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdContas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.colcValorParc, Me.colcSituacao, Me.colcCobranca, Me.colcTipoRP})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdContas.DefaultCellStyle = DataGridViewCellStyle26
        Me.grdContas.EnableHeadersVisualStyles = False
        Me.grdContas.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdContas.Location = New System.Drawing.Point(37, 305)
        Me.grdContas.MultiSelect = False
        Me.grdContas.Name = "grdContas"
        Me.grdContas.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdContas.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.grdContas.RowHeadersVisible = False
        Me.grdContas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        Me.grdContas.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.grdContas.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdContas.RowTemplate.Height = 28
        Me.grdContas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdContas.ShowEditingIcon = False
        Me.grdContas.Size = New System.Drawing.Size(112, 59)
        Me.grdContas.TabIndex = 4629
        Me.grdContas.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Vencimento"
        DataGridViewCellStyle29.Format = "d"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn11.HeaderText = "Vencimento"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 120
        '
        'colcValorParc
        '
        Me.colcValorParc.DataPropertyName = "ValorParcela"
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.colcValorParc.DefaultCellStyle = DataGridViewCellStyle30
        Me.colcValorParc.HeaderText = "Valor"
        Me.colcValorParc.Name = "colcValorParc"
        Me.colcValorParc.ReadOnly = True
        '
        'colcSituacao
        '
        Me.colcSituacao.DataPropertyName = "Situacao"
        Me.colcSituacao.HeaderText = "Situação"
        Me.colcSituacao.Name = "colcSituacao"
        Me.colcSituacao.ReadOnly = True
        '
        'colcCobranca
        '
        Me.colcCobranca.DataPropertyName = "TipoCobranca"
        Me.colcCobranca.HeaderText = "Tipo Cobrança"
        Me.colcCobranca.Name = "colcCobranca"
        Me.colcCobranca.ReadOnly = True
        '
        'colcTipoRP
        '
        Me.colcTipoRP.DataPropertyName = "TipoRP"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colcTipoRP.DefaultCellStyle = DataGridViewCellStyle31
        Me.colcTipoRP.HeaderText = "Tipo Conta"
        Me.colcTipoRP.Name = "colcTipoRP"
        Me.colcTipoRP.ReadOnly = True
        Me.colcTipoRP.Visible = False
        '
        'pnlBorda
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Location = New System.Drawing.Point(188, 58)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(941, 582)
        Me.pnlBorda.TabIndex = 4630
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAImprimir)
        Me.pnlMenuL.Controls.Add(Me.btnEtiquetas)
        Me.pnlMenuL.Controls.Add(Me.btnLPagar)
        Me.pnlMenuL.Controls.Add(Me.btnProdutos)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAProdutos)
        Me.pnlMenuL.Controls.Add(Me.grdContas)
        Me.pnlMenuL.Controls.Add(Me.btnANotas)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 582)
        Me.pnlMenuL.TabIndex = 11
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
        Me.btnAImprimir.Location = New System.Drawing.Point(0, 242)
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
        Me.btnAImprimir.TabIndex = 4631
        Me.btnAImprimir.Text = "Imprimir"
        Me.btnAImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAImprimir.UseVisualStyleBackColor = False
        '
        'btnEtiquetas
        '
        Me.btnEtiquetas.BackColor = System.Drawing.Color.Transparent
        Me.btnEtiquetas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEtiquetas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnEtiquetas.FlatAppearance.BorderSize = 0
        Me.btnEtiquetas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnEtiquetas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnEtiquetas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEtiquetas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEtiquetas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEtiquetas.ForeColor = System.Drawing.Color.White
        Me.btnEtiquetas.IconChar = FontAwesome.Sharp.IconChar.Tag
        Me.btnEtiquetas.IconColor = System.Drawing.Color.Cornsilk
        Me.btnEtiquetas.IconSize = 22
        Me.btnEtiquetas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEtiquetas.Location = New System.Drawing.Point(0, 212)
        Me.btnEtiquetas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEtiquetas.Name = "btnEtiquetas"
        Me.btnEtiquetas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnEtiquetas.Rotation = 0R
        Me.btnEtiquetas.Size = New System.Drawing.Size(188, 30)
        Me.btnEtiquetas.TabIndex = 4630
        Me.btnEtiquetas.Text = "Etiquetas"
        Me.btnEtiquetas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEtiquetas.UseVisualStyleBackColor = False
        '
        'btnLPagar
        '
        Me.btnLPagar.BackColor = System.Drawing.Color.Transparent
        Me.btnLPagar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLPagar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLPagar.FlatAppearance.BorderSize = 0
        Me.btnLPagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLPagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLPagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLPagar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLPagar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPagar.ForeColor = System.Drawing.Color.White
        Me.btnLPagar.IconChar = FontAwesome.Sharp.IconChar.HandHoldingUsd
        Me.btnLPagar.IconColor = System.Drawing.Color.LightCoral
        Me.btnLPagar.IconSize = 22
        Me.btnLPagar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPagar.Location = New System.Drawing.Point(0, 182)
        Me.btnLPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLPagar.Name = "btnLPagar"
        Me.btnLPagar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLPagar.Rotation = 0R
        Me.btnLPagar.Size = New System.Drawing.Size(188, 30)
        Me.btnLPagar.TabIndex = 45
        Me.btnLPagar.Text = "Pagar"
        Me.btnLPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLPagar.UseVisualStyleBackColor = False
        Me.btnLPagar.Visible = False
        '
        'btnProdutos
        '
        Me.btnProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnProdutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProdutos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnProdutos.FlatAppearance.BorderSize = 0
        Me.btnProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProdutos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProdutos.ForeColor = System.Drawing.Color.White
        Me.btnProdutos.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnProdutos.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnProdutos.IconSize = 22
        Me.btnProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProdutos.Location = New System.Drawing.Point(0, 152)
        Me.btnProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProdutos.Name = "btnProdutos"
        Me.btnProdutos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnProdutos.Rotation = 0R
        Me.btnProdutos.Size = New System.Drawing.Size(188, 30)
        Me.btnProdutos.TabIndex = 43
        Me.btnProdutos.Text = "Produtos"
        Me.btnProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdutos.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 110)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnAProdutos
        '
        Me.btnAProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnAProdutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAProdutos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAProdutos.FlatAppearance.BorderSize = 0
        Me.btnAProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnAProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAProdutos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAProdutos.ForeColor = System.Drawing.Color.White
        Me.btnAProdutos.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnAProdutos.IconColor = System.Drawing.Color.White
        Me.btnAProdutos.IconSize = 24
        Me.btnAProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAProdutos.Location = New System.Drawing.Point(0, 76)
        Me.btnAProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAProdutos.Name = "btnAProdutos"
        Me.btnAProdutos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAProdutos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAProdutos.PN_BorderRadius = 0
        Me.btnAProdutos.PN_BorderSize = 0
        Me.btnAProdutos.PN_Checked = False
        Me.btnAProdutos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnAProdutos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnAProdutos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAProdutos.PN_IsCheck = True
        Me.btnAProdutos.PN_Style = Nothing
        Me.btnAProdutos.Rotation = 0R
        Me.btnAProdutos.Size = New System.Drawing.Size(188, 34)
        Me.btnAProdutos.TabIndex = 10
        Me.btnAProdutos.Text = "por Produtos"
        Me.btnAProdutos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAProdutos.UseVisualStyleBackColor = False
        '
        'btnANotas
        '
        Me.btnANotas.BackColor = System.Drawing.Color.Transparent
        Me.btnANotas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnANotas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnANotas.FlatAppearance.BorderSize = 0
        Me.btnANotas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnANotas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnANotas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnANotas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnANotas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnANotas.ForeColor = System.Drawing.Color.White
        Me.btnANotas.IconChar = FontAwesome.Sharp.IconChar.ListAlt
        Me.btnANotas.IconColor = System.Drawing.Color.White
        Me.btnANotas.IconSize = 24
        Me.btnANotas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnANotas.Location = New System.Drawing.Point(0, 42)
        Me.btnANotas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnANotas.Name = "btnANotas"
        Me.btnANotas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnANotas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnANotas.PN_BorderRadius = 0
        Me.btnANotas.PN_BorderSize = 0
        Me.btnANotas.PN_Checked = False
        Me.btnANotas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnANotas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnANotas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnANotas.PN_IsCheck = True
        Me.btnANotas.PN_Style = Nothing
        Me.btnANotas.Rotation = 0R
        Me.btnANotas.Size = New System.Drawing.Size(188, 34)
        Me.btnANotas.TabIndex = 42
        Me.btnANotas.Text = "por Notas Fiscais"
        Me.btnANotas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnANotas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnANotas.UseVisualStyleBackColor = False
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
        'colpCodigo
        '
        Me.colpCodigo.DataPropertyName = "CodigoProduto"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colpCodigo.DefaultCellStyle = DataGridViewCellStyle32
        Me.colpCodigo.HeaderText = "Código"
        Me.colpCodigo.Name = "colpCodigo"
        Me.colpCodigo.ReadOnly = True
        Me.colpCodigo.Width = 80
        '
        'colpProduto
        '
        Me.colpProduto.DataPropertyName = "Descricao"
        Me.colpProduto.HeaderText = "Produto"
        Me.colpProduto.Name = "colpProduto"
        Me.colpProduto.ReadOnly = True
        Me.colpProduto.Width = 400
        '
        'colpQuantidade
        '
        Me.colpQuantidade.DataPropertyName = "QtdTotal"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colpQuantidade.DefaultCellStyle = DataGridViewCellStyle33
        Me.colpQuantidade.HeaderText = "Quantidade"
        Me.colpQuantidade.Name = "colpQuantidade"
        Me.colpQuantidade.ReadOnly = True
        '
        'colpUnidade
        '
        Me.colpUnidade.DataPropertyName = "Unidade"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colpUnidade.DefaultCellStyle = DataGridViewCellStyle34
        Me.colpUnidade.HeaderText = "Unid."
        Me.colpUnidade.Name = "colpUnidade"
        Me.colpUnidade.ReadOnly = True
        Me.colpUnidade.Width = 60
        '
        'colpValorUnit
        '
        Me.colpValorUnit.DataPropertyName = "ValorUnitario"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "N2"
        Me.colpValorUnit.DefaultCellStyle = DataGridViewCellStyle35
        Me.colpValorUnit.HeaderText = "Vlr Unitário"
        Me.colpValorUnit.Name = "colpValorUnit"
        Me.colpValorUnit.ReadOnly = True
        '
        'colpSubtotal
        '
        Me.colpSubtotal.DataPropertyName = "Subtotal"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        Me.colpSubtotal.DefaultCellStyle = DataGridViewCellStyle36
        Me.colpSubtotal.HeaderText = "Subtotal"
        Me.colpSubtotal.Name = "colpSubtotal"
        Me.colpSubtotal.ReadOnly = True
        Me.colpSubtotal.Width = 120
        '
        'colp_
        '
        Me.colp_.HeaderText = "-"
        Me.colp_.Name = "colp_"
        Me.colp_.ReadOnly = True
        Me.colp_.Width = 10
        '
        'colpIPI
        '
        Me.colpIPI.DataPropertyName = "ValorIPI"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        Me.colpIPI.DefaultCellStyle = DataGridViewCellStyle37
        Me.colpIPI.HeaderText = "IPI"
        Me.colpIPI.Name = "colpIPI"
        Me.colpIPI.ReadOnly = True
        '
        'colpFrete
        '
        Me.colpFrete.DataPropertyName = "ValorFrete"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        Me.colpFrete.DefaultCellStyle = DataGridViewCellStyle38
        Me.colpFrete.HeaderText = "Frete"
        Me.colpFrete.Name = "colpFrete"
        Me.colpFrete.ReadOnly = True
        '
        'colpSubstituicao
        '
        Me.colpSubstituicao.DataPropertyName = "ICMS_ST"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N2"
        Me.colpSubstituicao.DefaultCellStyle = DataGridViewCellStyle39
        Me.colpSubstituicao.HeaderText = "ST"
        Me.colpSubstituicao.Name = "colpSubstituicao"
        Me.colpSubstituicao.ReadOnly = True
        '
        'fConsultaCompras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1129, 640)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fConsultaCompras"
        Me.Text = "Consulta Compras"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.grdCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.grdNotasProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdContas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
