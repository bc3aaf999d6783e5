Partial Class fProdutosS21
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnEtiquetas = New SolviVo.PN_BtnFA()
        Me.btnLConsEstoque = New SolviVo.PN_BtnFA()
        Me.btnAEdicao = New SolviVo.PN_BtnFA()
        Me.btnAFornecedores = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAVendas = New SolviVo.PN_BtnFA()
        Me.btnACompras = New SolviVo.PN_BtnFA()
        Me.btnAEstoque = New SolviVo.PN_BtnFA()
        Me.btnAPromocao = New SolviVo.PN_BtnFA()
        Me.btnACadastro = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.chkCodBarras = New System.Windows.Forms.CheckBox()
        Me.btnPromocao = New SolviVo.PN_BtnFA()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.grdEstoque = New System.Windows.Forms.DataGridView()
        Me.colLocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblCustoMed = New System.Windows.Forms.Label()
        Me.lblCustoUlt = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMargem = New SolviVo.PN_Text()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtGrupoInterno = New SolviVo.PN_Text()
        Me.PN_BtnFA1 = New SolviVo.PN_BtnFA()
        Me.btnDesfazer = New SolviVo.PN_BtnFA()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnAddM = New SolviVo.PN_BtnFA()
        Me.btnGravar = New SolviVo.PN_BtnFA()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNCM = New SolviVo.PN_Text()
        Me.lblNCM = New System.Windows.Forms.Label()
        Me.cboTributacao = New System.Windows.Forms.ComboBox()
        Me.btnFindNCM = New SolviVo.PN_BtnFA()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtObservacao = New SolviVo.PN_Text()
        Me.btnFindM = New SolviVo.PN_BtnFA()
        Me.lblGrupo = New System.Windows.Forms.Label()
        Me.btnFindGI = New SolviVo.PN_BtnFA()
        Me.lblFabricante = New System.Windows.Forms.Label()
        Me.txtFabricante = New SolviVo.PN_Text()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnDetEstoque = New SolviVo.PN_BtnFA()
        Me.btnBaixar = New SolviVo.PN_BtnFA()
        Me.btnETransferir = New SolviVo.PN_BtnFA()
        Me.btnEAlteracao = New SolviVo.PN_BtnFA()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tabEstoque = New SolviVo.PN_Tab()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtCusto = New SolviVo.PN_Text()
        Me.btnSetaBan = New SolviVo.PN_BtnFA()
        Me.btnSetaOK = New SolviVo.PN_BtnFA()
        Me.txtECLocal = New SolviVo.PN_Text()
        Me.btnECCorrigir = New SolviVo.PN_BtnFA()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtECComplemento = New SolviVo.PN_Text()
        Me.txtECEstoqueCont = New SolviVo.PN_Text()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblECEstoque = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblECLocal = New System.Windows.Forms.Label()
        Me.btnFindECLocal = New SolviVo.PN_BtnFA()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnFindETLocalOrig = New SolviVo.PN_BtnFA()
        Me.btnAdd = New SolviVo.PN_BtnFA()
        Me.btnMinus = New SolviVo.PN_BtnFA()
        Me.lblETEstoqDest = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblETEstoqOrig = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtETLocalDest = New SolviVo.PN_Text()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblETLocalDest = New System.Windows.Forms.Label()
        Me.btnFindETLocalDest = New SolviVo.PN_BtnFA()
        Me.btnETTransferir = New SolviVo.PN_BtnFA()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtETComplemento = New SolviVo.PN_Text()
        Me.txtETLocalOrig = New SolviVo.PN_Text()
        Me.txtETQuantidade = New SolviVo.PN_Text()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblETLocalOrig = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.lblEBEstoqueA = New System.Windows.Forms.Label()
        Me.lblEBCusto = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtEBLocal = New SolviVo.PN_Text()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEBMotivo = New SolviVo.PN_Text()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblEBLocal = New System.Windows.Forms.Label()
        Me.txtEBQuantidade = New SolviVo.PN_Text()
        Me.btnFindEBLocal = New SolviVo.PN_BtnFA()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtEBCaixaInc = New SolviVo.PN_Text()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.btnFindEBCaixaInc = New SolviVo.PN_BtnFA()
        Me.lblEBCaixaInc = New System.Windows.Forms.Label()
        Me.btnFindEBCC = New SolviVo.PN_BtnFA()
        Me.lblEBCentroCusto = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtEBCentroCusto = New SolviVo.PN_Text()
        Me.btnFindEBPC = New SolviVo.PN_BtnFA()
        Me.lblEBPlanoContas = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtEBPlanoContas = New SolviVo.PN_Text()
        Me.btnEBBaixar = New SolviVo.PN_BtnFA()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.btnRelatorio = New SolviVo.PN_BtnFA()
        Me.btnLimparPromocao = New SolviVo.PN_BtnFA()
        Me.btnSalvarPromocao = New SolviVo.PN_BtnFA()
        Me.txtPromocao = New SolviVo.PN_Text()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dtPDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.dtPDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkAtivo = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCodigoProduto = New SolviVo.PN_Text()
        Me.txtDescricao = New SolviVo.PN_Text()
        Me.cboUnidade = New System.Windows.Forms.ComboBox()
        Me.txtCodigoBarras = New SolviVo.PN_Text()
        Me.txtPrecoVenda = New SolviVo.PN_Text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnFind = New SolviVo.PN_BtnFA()
        Me.tTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlTitulo.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdEstoque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.tabEstoque.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(159, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(994, 58)
        Me.pnlTitulo.TabIndex = 2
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
        Me.btnMenuH.Location = New System.Drawing.Point(781, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(822, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(862, 0)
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
        Me.lblTitulo.Text = "Cadastro de Produtos"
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
        Me.btnMax.Location = New System.Drawing.Point(904, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(940, 0)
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
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(171, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnEtiquetas)
        Me.pnlMenuL.Controls.Add(Me.btnLConsEstoque)
        Me.pnlMenuL.Controls.Add(Me.btnAEdicao)
        Me.pnlMenuL.Controls.Add(Me.btnAFornecedores)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnACompras)
        Me.pnlMenuL.Controls.Add(Me.btnAEstoque)
        Me.pnlMenuL.Controls.Add(Me.btnAPromocao)
        Me.pnlMenuL.Controls.Add(Me.btnACadastro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 473)
        Me.pnlMenuL.TabIndex = 6
        '
        'btnEtiquetas
        '
        Me.btnEtiquetas.BackColor = System.Drawing.Color.Transparent
        Me.btnEtiquetas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEtiquetas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnEtiquetas.FlatAppearance.BorderSize = 0
        Me.btnEtiquetas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEtiquetas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnEtiquetas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEtiquetas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEtiquetas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEtiquetas.ForeColor = System.Drawing.Color.White
        Me.btnEtiquetas.IconChar = FontAwesome.Sharp.IconChar.Tag
        Me.btnEtiquetas.IconColor = System.Drawing.Color.White
        Me.btnEtiquetas.IconSize = 24
        Me.btnEtiquetas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEtiquetas.Location = New System.Drawing.Point(0, 356)
        Me.btnEtiquetas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEtiquetas.Name = "btnEtiquetas"
        Me.btnEtiquetas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnEtiquetas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnEtiquetas.PN_BorderRadius = 0
        Me.btnEtiquetas.PN_BorderSize = 0
        Me.btnEtiquetas.PN_Checked = False
        Me.btnEtiquetas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnEtiquetas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnEtiquetas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEtiquetas.PN_IsCheck = False
        Me.btnEtiquetas.PN_Style = Nothing
        Me.btnEtiquetas.Rotation = 0R
        Me.btnEtiquetas.Size = New System.Drawing.Size(188, 34)
        Me.btnEtiquetas.TabIndex = 38
        Me.btnEtiquetas.Text = "Etiquetas"
        Me.btnEtiquetas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEtiquetas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEtiquetas.UseVisualStyleBackColor = False
        Me.btnEtiquetas.Visible = False
        '
        'btnLConsEstoque
        '
        Me.btnLConsEstoque.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsEstoque.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.FlatAppearance.BorderSize = 0
        Me.btnLConsEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLConsEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsEstoque.ForeColor = System.Drawing.Color.White
        Me.btnLConsEstoque.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnLConsEstoque.IconColor = System.Drawing.Color.White
        Me.btnLConsEstoque.IconSize = 24
        Me.btnLConsEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsEstoque.Location = New System.Drawing.Point(0, 322)
        Me.btnLConsEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsEstoque.Name = "btnLConsEstoque"
        Me.btnLConsEstoque.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLConsEstoque.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnLConsEstoque.PN_BorderRadius = 0
        Me.btnLConsEstoque.PN_BorderSize = 0
        Me.btnLConsEstoque.PN_Checked = False
        Me.btnLConsEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLConsEstoque.PN_IsCheck = False
        Me.btnLConsEstoque.PN_Style = Nothing
        Me.btnLConsEstoque.Rotation = 0R
        Me.btnLConsEstoque.Size = New System.Drawing.Size(188, 34)
        Me.btnLConsEstoque.TabIndex = 35
        Me.btnLConsEstoque.Text = "Estoque"
        Me.btnLConsEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsEstoque.UseVisualStyleBackColor = False
        '
        'btnAEdicao
        '
        Me.btnAEdicao.BackColor = System.Drawing.Color.Transparent
        Me.btnAEdicao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEdicao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEdicao.FlatAppearance.BorderSize = 0
        Me.btnAEdicao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAEdicao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEdicao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAEdicao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAEdicao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAEdicao.ForeColor = System.Drawing.Color.White
        Me.btnAEdicao.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAEdicao.IconColor = System.Drawing.Color.White
        Me.btnAEdicao.IconSize = 24
        Me.btnAEdicao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEdicao.Location = New System.Drawing.Point(0, 288)
        Me.btnAEdicao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAEdicao.Name = "btnAEdicao"
        Me.btnAEdicao.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEdicao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEdicao.PN_BorderRadius = 0
        Me.btnAEdicao.PN_BorderSize = 0
        Me.btnAEdicao.PN_Checked = False
        Me.btnAEdicao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEdicao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnAEdicao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAEdicao.PN_IsCheck = False
        Me.btnAEdicao.PN_Style = Nothing
        Me.btnAEdicao.Rotation = 0R
        Me.btnAEdicao.Size = New System.Drawing.Size(188, 34)
        Me.btnAEdicao.TabIndex = 33
        Me.btnAEdicao.Text = "Edição"
        Me.btnAEdicao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEdicao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEdicao.UseVisualStyleBackColor = False
        Me.btnAEdicao.Visible = False
        '
        'btnAFornecedores
        '
        Me.btnAFornecedores.BackColor = System.Drawing.Color.Transparent
        Me.btnAFornecedores.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAFornecedores.Enabled = False
        Me.btnAFornecedores.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAFornecedores.FlatAppearance.BorderSize = 0
        Me.btnAFornecedores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAFornecedores.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAFornecedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAFornecedores.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAFornecedores.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAFornecedores.ForeColor = System.Drawing.Color.White
        Me.btnAFornecedores.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnAFornecedores.IconColor = System.Drawing.Color.White
        Me.btnAFornecedores.IconSize = 24
        Me.btnAFornecedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAFornecedores.Location = New System.Drawing.Point(0, 254)
        Me.btnAFornecedores.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAFornecedores.Name = "btnAFornecedores"
        Me.btnAFornecedores.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAFornecedores.PN_BorderBackColor = System.Drawing.Color.Empty
        Me.btnAFornecedores.PN_BorderRadius = 0
        Me.btnAFornecedores.PN_BorderSize = 0
        Me.btnAFornecedores.PN_Checked = False
        Me.btnAFornecedores.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAFornecedores.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnAFornecedores.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAFornecedores.PN_IsCheck = False
        Me.btnAFornecedores.PN_Style = Nothing
        Me.btnAFornecedores.Rotation = 0R
        Me.btnAFornecedores.Size = New System.Drawing.Size(188, 34)
        Me.btnAFornecedores.TabIndex = 32
        Me.btnAFornecedores.Text = "Fornecedores"
        Me.btnAFornecedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAFornecedores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAFornecedores.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.Bars
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 212)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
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
        'btnAVendas
        '
        Me.btnAVendas.BackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAVendas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.FlatAppearance.BorderSize = 0
        Me.btnAVendas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAVendas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAVendas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVendas.ForeColor = System.Drawing.Color.White
        Me.btnAVendas.IconChar = FontAwesome.Sharp.IconChar.Store
        Me.btnAVendas.IconColor = System.Drawing.Color.White
        Me.btnAVendas.IconSize = 24
        Me.btnAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.Location = New System.Drawing.Point(0, 178)
        Me.btnAVendas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVendas.Name = "btnAVendas"
        Me.btnAVendas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVendas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.PN_BorderRadius = 0
        Me.btnAVendas.PN_BorderSize = 0
        Me.btnAVendas.PN_Checked = False
        Me.btnAVendas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAVendas.PN_IsCheck = True
        Me.btnAVendas.PN_Style = Nothing
        Me.btnAVendas.Rotation = 0R
        Me.btnAVendas.Size = New System.Drawing.Size(188, 34)
        Me.btnAVendas.TabIndex = 14
        Me.btnAVendas.Text = "Vendas"
        Me.btnAVendas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAVendas.UseVisualStyleBackColor = False
        '
        'btnACompras
        '
        Me.btnACompras.BackColor = System.Drawing.Color.Transparent
        Me.btnACompras.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACompras.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACompras.FlatAppearance.BorderSize = 0
        Me.btnACompras.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnACompras.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACompras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACompras.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACompras.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACompras.ForeColor = System.Drawing.Color.White
        Me.btnACompras.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnACompras.IconColor = System.Drawing.Color.White
        Me.btnACompras.IconSize = 24
        Me.btnACompras.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACompras.Location = New System.Drawing.Point(0, 144)
        Me.btnACompras.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACompras.Name = "btnACompras"
        Me.btnACompras.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACompras.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACompras.PN_BorderRadius = 0
        Me.btnACompras.PN_BorderSize = 0
        Me.btnACompras.PN_Checked = False
        Me.btnACompras.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACompras.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACompras.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACompras.PN_IsCheck = True
        Me.btnACompras.PN_Style = Nothing
        Me.btnACompras.Rotation = 0R
        Me.btnACompras.Size = New System.Drawing.Size(188, 34)
        Me.btnACompras.TabIndex = 11
        Me.btnACompras.Text = "Compras"
        Me.btnACompras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACompras.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACompras.UseVisualStyleBackColor = False
        '
        'btnAEstoque
        '
        Me.btnAEstoque.BackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEstoque.FlatAppearance.BorderSize = 0
        Me.btnAEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAEstoque.ForeColor = System.Drawing.Color.White
        Me.btnAEstoque.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnAEstoque.IconColor = System.Drawing.Color.White
        Me.btnAEstoque.IconSize = 24
        Me.btnAEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEstoque.Location = New System.Drawing.Point(0, 110)
        Me.btnAEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAEstoque.Name = "btnAEstoque"
        Me.btnAEstoque.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEstoque.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.PN_BorderRadius = 0
        Me.btnAEstoque.PN_BorderSize = 0
        Me.btnAEstoque.PN_Checked = False
        Me.btnAEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEstoque.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAEstoque.PN_IsCheck = True
        Me.btnAEstoque.PN_Style = Nothing
        Me.btnAEstoque.Rotation = 0R
        Me.btnAEstoque.Size = New System.Drawing.Size(188, 34)
        Me.btnAEstoque.TabIndex = 10
        Me.btnAEstoque.Text = "Estoque"
        Me.btnAEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEstoque.UseVisualStyleBackColor = False
        '
        'btnAPromocao
        '
        Me.btnAPromocao.BackColor = System.Drawing.Color.Transparent
        Me.btnAPromocao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPromocao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAPromocao.FlatAppearance.BorderSize = 0
        Me.btnAPromocao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAPromocao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAPromocao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPromocao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPromocao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPromocao.ForeColor = System.Drawing.Color.White
        Me.btnAPromocao.IconChar = FontAwesome.Sharp.IconChar.Tag
        Me.btnAPromocao.IconColor = System.Drawing.Color.White
        Me.btnAPromocao.IconSize = 24
        Me.btnAPromocao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPromocao.Location = New System.Drawing.Point(0, 76)
        Me.btnAPromocao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPromocao.Name = "btnAPromocao"
        Me.btnAPromocao.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.InitializeComponentCadastro()
        Me.InitializeComponentEstoqueTransferencia()
        Me.InitializeComponentEstoqueBaixa()
        Me.InitializeComponentTopo()
    End Sub

End Class
