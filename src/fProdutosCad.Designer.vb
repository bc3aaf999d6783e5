Partial Class fProdutosCad
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim DataGridViewCellStyle31 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As DataGridViewCellStyle = New DataGridViewCellStyle()
        pnlTitulo = New Panel()
        lblTitulo = New Label()
        picIcon = New FontAwesome.Sharp.IconButton()
        pnlMenuL = New Panel()
        btnTitMenuH = New FontAwesome.Sharp.IconButton()
        btnTitMenuL = New FontAwesome.Sharp.IconButton()
        pnlBorda = New Panel()
        pnlBody = New Panel()
        tTip = New ToolTip(components)
        tabAbas = New PN_Tab()
        TabPage1 = New TabPage()
        txtRecorrencia = New PN_Text()
        LblRecorrencia = New Label()
        Label43 = New Label()
        cboTipoItem = New ComboBox()
        txtReferencia = New PN_Text()
        Label42 = New Label()
        txtMinimo = New PN_Text()
        Label41 = New Label()
        Label36 = New Label()
        grdEstoque = New DataGridView()
        colLocal = New DataGridViewTextBoxColumn()
        colQuantidade = New DataGridViewTextBoxColumn()
        lblCustoMed = New Label()
        lblCustoUlt = New Label()
        Label25 = New Label()
        Label21 = New Label()
        txtMargem = New PN_Text()
        Label13 = New Label()
        txtGrupoInterno = New PN_Text()
        btnAddGrupo = New PN_BtnFA()
        btnDesfazer = New PN_BtnFA()
        Label8 = New Label()
        btnAddM = New PN_BtnFA()
        btnGravar = New PN_BtnFA()
        Label7 = New Label()
        txtNCM = New PN_Text()
        lblNCM = New Label()
        cboTributacao = New ComboBox()
        btnFindNCM = New PN_BtnFA()
        Label6 = New Label()
        Label10 = New Label()
        txtObservacao = New PN_Text()
        btnFindM = New PN_BtnFA()
        lblGrupo = New Label()
        btnFindGI = New PN_BtnFA()
        lblFabricante = New Label()
        txtFabricante = New PN_Text()
        Label12 = New Label()
        TabPage2 = New TabPage()
        btnDetEstoque = New PN_BtnFA()
        btnBaixar = New PN_BtnFA()
        btnETransferir = New PN_BtnFA()
        btnEAlteracao = New PN_BtnFA()
        Label9 = New Label()
        tabEstoque = New PN_Tab()
        TabPage4 = New TabPage()
        Label40 = New Label()
        txtCusto = New PN_Text()
        btnSetaBan = New PN_BtnFA()
        btnSetaOK = New PN_BtnFA()
        txtECLocal = New PN_Text()
        btnECCorrigir = New PN_BtnFA()
        Label20 = New Label()
        txtECComplemento = New PN_Text()
        txtECEstoqueCont = New PN_Text()
        Label17 = New Label()
        lblECEstoque = New Label()
        Label16 = New Label()
        Label11 = New Label()
        lblECLocal = New Label()
        btnFindECLocal = New PN_BtnFA()
        TabPage3 = New TabPage()
        btnFindETLocalOrig = New PN_BtnFA()
        btnAdd = New PN_BtnFA()
        btnMinus = New PN_BtnFA()
        lblETEstoqDest = New Label()
        Label27 = New Label()
        lblETEstoqOrig = New Label()
        Label23 = New Label()
        txtETLocalDest = New PN_Text()
        Label18 = New Label()
        lblETLocalDest = New Label()
        btnFindETLocalDest = New PN_BtnFA()
        btnETTransferir = New PN_BtnFA()
        Label15 = New Label()
        txtETComplemento = New PN_Text()
        txtETLocalOrig = New PN_Text()
        txtETQuantidade = New PN_Text()
        Label22 = New Label()
        Label31 = New Label()
        lblETLocalOrig = New Label()
        TabPage5 = New TabPage()
        Label44 = New Label()
        txtCodigoCliente = New PN_Text()
        btnFindCliente = New PN_BtnFA()
        lblCliente = New Label()
        lblEBEstoqueA = New Label()
        lblEBCusto = New Label()
        Label28 = New Label()
        txtEBLocal = New PN_Text()
        Label19 = New Label()
        txtEBMotivo = New PN_Text()
        Label35 = New Label()
        lblEBCaixaInc = New Label()
        Label30 = New Label()
        btnFindEBCaixaInc = New PN_BtnFA()
        lblEBLocal = New Label()
        txtEBCaixaInc = New PN_Text()
        txtEBQuantidade = New PN_Text()
        btnFindEBLocal = New PN_BtnFA()
        Label26 = New Label()
        Label29 = New Label()
        btnFindEBCC = New PN_BtnFA()
        lblEBCentroCusto = New Label()
        Label33 = New Label()
        txtEBCentroCusto = New PN_Text()
        btnFindEBPC = New PN_BtnFA()
        lblEBPlanoContas = New Label()
        Label34 = New Label()
        txtEBPlanoContas = New PN_Text()
        btnEBBaixar = New PN_BtnFA()
        TabPage6 = New TabPage()
        TabPage7 = New TabPage()
        btnRelatorio = New PN_BtnFA()
        btnLimparPromocao = New PN_BtnFA()
        btnSalvarPromocao = New PN_BtnFA()
        txtPromocao = New PN_Text()
        Label38 = New Label()
        Label37 = New Label()
        Label32 = New Label()
        dtPDataFinal = New DateTimePicker()
        dtPDataInicio = New DateTimePicker()
        Label14 = New Label()
        TabPage10 = New TabPage()
        lblStatusBalancas = New Label()
        Label39 = New Label()
        btnFilizola = New PN_BtnFA()
        tabTopo = New PN_Tab()
        TabPage8 = New TabPage()
        chkCodBarras = New CheckBox()
        Label4 = New Label()
        btnPromocao = New PN_BtnFA()
        btnFind = New PN_BtnFA()
        Label5 = New Label()
        Label1 = New Label()
        chkAtivo = New CheckBox()
        txtPrecoVenda = New PN_Text()
        Label3 = New Label()
        txtCodigoBarras = New PN_Text()
        lblID = New Label()
        cboUnidade = New ComboBox()
        Label2 = New Label()
        txtDescricao = New PN_Text()
        txtCodigoProduto = New PN_Text()
        TabPage9 = New TabPage()
        Label24 = New Label()
        btnRecorrencia = New PN_BtnFA()
        btnLConsEstoque = New PN_BtnFA()
        btnAEdicao = New PN_BtnFA()
        btnAFornecedores = New PN_BtnFA()
        btnBalanca = New PN_BtnFA()
        btnMFechar = New PN_BtnFA()
        btnAVendas = New PN_BtnFA()
        btnACompras = New PN_BtnFA()
        btnAEstoque = New PN_BtnFA()
        btnAPromocao = New PN_BtnFA()
        btnACadastro = New PN_BtnFA()
        btnMenuH = New PN_BtnFA()
        btnFlutuar = New PN_BtnFA()
        btnMin = New PN_BtnFA()
        btnMax = New PN_BtnFA()
        btnFechar = New PN_BtnFA()
        pnlTitulo.SuspendLayout()
        pnlMenuL.SuspendLayout()
        pnlBorda.SuspendLayout()
        pnlBody.SuspendLayout()
        tabAbas.SuspendLayout()
        TabPage1.SuspendLayout()
        CType(grdEstoque, ComponentModel.ISupportInitialize).BeginInit()
        TabPage2.SuspendLayout()
        tabEstoque.SuspendLayout()
        TabPage4.SuspendLayout()
        TabPage3.SuspendLayout()
        TabPage5.SuspendLayout()
        TabPage7.SuspendLayout()
        TabPage10.SuspendLayout()
        tabTopo.SuspendLayout()
        TabPage8.SuspendLayout()
        TabPage9.SuspendLayout()
        SuspendLayout()
        ' 
        ' pnlTitulo
        ' 
        pnlTitulo.BackColor = Color.FromArgb(CByte(30), CByte(158), CByte(172))
        pnlTitulo.Controls.Add(btnMenuH)
        pnlTitulo.Controls.Add(btnFlutuar)
        pnlTitulo.Controls.Add(btnMin)
        pnlTitulo.Controls.Add(lblTitulo)
        pnlTitulo.Controls.Add(picIcon)
        pnlTitulo.Controls.Add(btnMax)
        pnlTitulo.Controls.Add(btnFechar)
        pnlTitulo.Dock = DockStyle.Top
        pnlTitulo.Location = New Point(0, 0)
        pnlTitulo.Name = "pnlTitulo"
        pnlTitulo.Size = New Size(994, 58)
        pnlTitulo.TabIndex = 2
        ' 
        ' lblTitulo
        ' 
        lblTitulo.Dock = DockStyle.Left
        lblTitulo.Font = New Font("Segoe UI", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblTitulo.ForeColor = Color.White
        lblTitulo.Location = New Point(58, 0)
        lblTitulo.Margin = New Padding(2, 0, 2, 0)
        lblTitulo.Name = "lblTitulo"
        lblTitulo.Padding = New Padding(0, 0, 0, 4)
        lblTitulo.Size = New Size(720, 58)
        lblTitulo.TabIndex = 4
        lblTitulo.Text = "Cadastro de Produtos"
        lblTitulo.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' picIcon
        ' 
        picIcon.BackColor = Color.Transparent
        picIcon.Dock = DockStyle.Left
        picIcon.FlatAppearance.BorderSize = 0
        picIcon.FlatAppearance.MouseDownBackColor = Color.Transparent
        picIcon.FlatAppearance.MouseOverBackColor = Color.Transparent
        picIcon.FlatStyle = FlatStyle.Flat
        picIcon.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        picIcon.ForeColor = Color.FromArgb(CByte(38), CByte(198), CByte(218))
        picIcon.IconChar = FontAwesome.Sharp.IconChar.Gift
        picIcon.IconColor = Color.White
        picIcon.IconSize = 54
        picIcon.Location = New Point(0, 0)
        picIcon.Margin = New Padding(0)
        picIcon.Name = "picIcon"
        picIcon.Padding = New Padding(0, 10, 0, 0)
        picIcon.Rotation = 0R
        picIcon.Size = New Size(58, 58)
        picIcon.TabIndex = 5
        picIcon.UseVisualStyleBackColor = False
        ' 
        ' pnlMenuL
        ' 
        pnlMenuL.BackColor = Color.FromArgb(CByte(32), CByte(168), CByte(183))
        pnlMenuL.Controls.Add(btnRecorrencia)
        pnlMenuL.Controls.Add(btnLConsEstoque)
        pnlMenuL.Controls.Add(btnAEdicao)
        pnlMenuL.Controls.Add(btnAFornecedores)
        pnlMenuL.Controls.Add(btnTitMenuH)
        pnlMenuL.Controls.Add(btnBalanca)
        pnlMenuL.Controls.Add(btnMFechar)
        pnlMenuL.Controls.Add(btnAVendas)
        pnlMenuL.Controls.Add(btnACompras)
        pnlMenuL.Controls.Add(btnAEstoque)
        pnlMenuL.Controls.Add(btnAPromocao)
        pnlMenuL.Controls.Add(btnACadastro)
        pnlMenuL.Controls.Add(btnTitMenuL)
        pnlMenuL.Dock = DockStyle.Left
        pnlMenuL.Location = New Point(0, 58)
        pnlMenuL.Name = "pnlMenuL"
        pnlMenuL.Size = New Size(188, 482)
        pnlMenuL.TabIndex = 6
        ' 
        ' btnTitMenuH
        ' 
        btnTitMenuH.BackColor = Color.Transparent
        btnTitMenuH.Dock = DockStyle.Top
        btnTitMenuH.FlatAppearance.BorderColor = Color.FromArgb(CByte(30), CByte(158), CByte(172))
        btnTitMenuH.FlatAppearance.BorderSize = 0
        btnTitMenuH.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnTitMenuH.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnTitMenuH.FlatStyle = FlatStyle.Flat
        btnTitMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnTitMenuH.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnTitMenuH.ForeColor = Color.FromArgb(CByte(119), CByte(202), CByte(211))
        btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.Bars
        btnTitMenuH.IconColor = Color.FromArgb(CByte(119), CByte(202), CByte(211))
        btnTitMenuH.IconSize = 28
        btnTitMenuH.ImageAlign = ContentAlignment.MiddleLeft
        btnTitMenuH.Location = New Point(0, 246)
        btnTitMenuH.Margin = New Padding(0)
        btnTitMenuH.Name = "btnTitMenuH"
        btnTitMenuH.Rotation = 0R
        btnTitMenuH.Size = New Size(188, 42)
        btnTitMenuH.TabIndex = 29
        btnTitMenuH.Text = "Atalhos"
        btnTitMenuH.TextImageRelation = TextImageRelation.ImageBeforeText
        btnTitMenuH.UseVisualStyleBackColor = False
        ' 
        ' btnTitMenuL
        ' 
        btnTitMenuL.BackColor = Color.Transparent
        btnTitMenuL.Dock = DockStyle.Top
        btnTitMenuL.FlatAppearance.BorderColor = Color.FromArgb(CByte(30), CByte(158), CByte(172))
        btnTitMenuL.FlatAppearance.BorderSize = 0
        btnTitMenuL.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnTitMenuL.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnTitMenuL.FlatStyle = FlatStyle.Flat
        btnTitMenuL.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnTitMenuL.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnTitMenuL.ForeColor = Color.FromArgb(CByte(119), CByte(202), CByte(211))
        btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        btnTitMenuL.IconColor = Color.FromArgb(CByte(119), CByte(202), CByte(211))
        btnTitMenuL.IconSize = 28
        btnTitMenuL.ImageAlign = ContentAlignment.MiddleLeft
        btnTitMenuL.Location = New Point(0, 0)
        btnTitMenuL.Margin = New Padding(0)
        btnTitMenuL.Name = "btnTitMenuL"
        btnTitMenuL.Rotation = 0R
        btnTitMenuL.Size = New Size(188, 42)
        btnTitMenuL.TabIndex = 20
        btnTitMenuL.Text = "Abas"
        btnTitMenuL.TextImageRelation = TextImageRelation.ImageBeforeText
        btnTitMenuL.UseVisualStyleBackColor = False
        ' 
        ' pnlBorda
        ' 
        pnlBorda.BackColor = Color.Silver
        pnlBorda.Controls.Add(pnlBody)
        pnlBorda.Dock = DockStyle.Fill
        pnlBorda.ForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        pnlBorda.Location = New Point(188, 58)
        pnlBorda.Name = "pnlBorda"
        pnlBorda.Padding = New Padding(1)
        pnlBorda.Size = New Size(806, 482)
        pnlBorda.TabIndex = 7
        ' 
        ' pnlBody
        ' 
        pnlBody.BackColor = Color.WhiteSmoke
        pnlBody.Controls.Add(tabAbas)
        pnlBody.Controls.Add(tabTopo)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(1, 1)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(804, 480)
        pnlBody.TabIndex = 199
        ' 
        ' tTip
        ' 
        tTip.AutoPopDelay = 5000
        tTip.InitialDelay = 2000
        tTip.ReshowDelay = 100
        ' 
        ' tabAbas
        ' 
        tabAbas.Alignment = TabAlignment.Bottom
        tabAbas.Controls.Add(TabPage1)
        tabAbas.Controls.Add(TabPage2)
        tabAbas.Controls.Add(TabPage7)
        tabAbas.Controls.Add(TabPage10)
        tabAbas.Dock = DockStyle.Bottom
        tabAbas.ItemSize = New Size(20, 20)
        tabAbas.Location = New Point(0, 161)
        tabAbas.Name = "tabAbas"
        tabAbas.PN_MostraAbas = True
        tabAbas.SelectedIndex = 0
        tabAbas.Size = New Size(804, 319)
        tabAbas.TabIndex = 328
        ' 
        ' TabPage1
        ' 
        TabPage1.BackColor = Color.WhiteSmoke
        TabPage1.Controls.Add(txtRecorrencia)
        TabPage1.Controls.Add(LblRecorrencia)
        TabPage1.Controls.Add(Label43)
        TabPage1.Controls.Add(cboTipoItem)
        TabPage1.Controls.Add(txtReferencia)
        TabPage1.Controls.Add(Label42)
        TabPage1.Controls.Add(txtMinimo)
        TabPage1.Controls.Add(Label41)
        TabPage1.Controls.Add(Label36)
        TabPage1.Controls.Add(grdEstoque)
        TabPage1.Controls.Add(lblCustoMed)
        TabPage1.Controls.Add(lblCustoUlt)
        TabPage1.Controls.Add(Label25)
        TabPage1.Controls.Add(Label21)
        TabPage1.Controls.Add(txtMargem)
        TabPage1.Controls.Add(Label13)
        TabPage1.Controls.Add(txtGrupoInterno)
        TabPage1.Controls.Add(btnAddGrupo)
        TabPage1.Controls.Add(btnDesfazer)
        TabPage1.Controls.Add(Label8)
        TabPage1.Controls.Add(btnAddM)
        TabPage1.Controls.Add(btnGravar)
        TabPage1.Controls.Add(Label7)
        TabPage1.Controls.Add(txtNCM)
        TabPage1.Controls.Add(lblNCM)
        TabPage1.Controls.Add(cboTributacao)
        TabPage1.Controls.Add(btnFindNCM)
        TabPage1.Controls.Add(Label6)
        TabPage1.Controls.Add(Label10)
        TabPage1.Controls.Add(txtObservacao)
        TabPage1.Controls.Add(btnFindM)
        TabPage1.Controls.Add(lblGrupo)
        TabPage1.Controls.Add(btnFindGI)
        TabPage1.Controls.Add(lblFabricante)
        TabPage1.Controls.Add(txtFabricante)
        TabPage1.Controls.Add(Label12)
        TabPage1.Location = New Point(0, -4)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New Padding(3)
        TabPage1.Size = New Size(804, 304)
        TabPage1.TabIndex = 0
        TabPage1.Text = "TabPage1"
        ' 
        ' txtRecorrencia
        ' 
        txtRecorrencia.BackColor = Color.Gainsboro
        txtRecorrencia.Font = New Font("Segoe UI", 11.25F)
        txtRecorrencia.Location = New Point(353, 156)
        txtRecorrencia.Margin = New Padding(6)
        txtRecorrencia.MaxLength = 32767
        txtRecorrencia.MultiLineScroll = False
        txtRecorrencia.Name = "txtRecorrencia"
        txtRecorrencia.Password = False
        txtRecorrencia.PN_BackColorText = SystemColors.Window
        txtRecorrencia.PN_BorderColorOn = Color.MediumTurquoise
        txtRecorrencia.PNFormato = PN_Text.TextFormato.PInteiro
        txtRecorrencia.Size = New Size(65, 24)
        txtRecorrencia.TabIndex = 4664
        txtRecorrencia.TextAlign = HorizontalAlignment.Right
        txtRecorrencia.Visible = False
        ' 
        ' LblRecorrencia
        ' 
        LblRecorrencia.AutoSize = True
        LblRecorrencia.BackColor = Color.Transparent
        LblRecorrencia.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblRecorrencia.ForeColor = Color.DarkGray
        LblRecorrencia.Location = New Point(351, 139)
        LblRecorrencia.Margin = New Padding(2, 0, 2, 0)
        LblRecorrencia.Name = "LblRecorrencia"
        LblRecorrencia.Size = New Size(69, 15)
        LblRecorrencia.TabIndex = 4665
        LblRecorrencia.Text = "Recorrência"
        LblRecorrencia.Visible = False
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.BackColor = Color.Transparent
        Label43.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label43.ForeColor = Color.DarkGray
        Label43.Location = New Point(350, 188)
        Label43.Margin = New Padding(2, 0, 2, 0)
        Label43.Name = "Label43"
        Label43.Size = New Size(73, 15)
        Label43.TabIndex = 4663
        Label43.Text = "Tipo de Item"
        ' 
        ' cboTipoItem
        ' 
        cboTipoItem.BackColor = Color.White
        cboTipoItem.DropDownStyle = ComboBoxStyle.DropDownList
        cboTipoItem.FlatStyle = FlatStyle.Popup
        cboTipoItem.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboTipoItem.ForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        cboTipoItem.FormattingEnabled = True
        cboTipoItem.Items.AddRange(New Object() {"Mercadoria para Revenda"})
        cboTipoItem.Location = New Point(352, 206)
        cboTipoItem.Margin = New Padding(2)
        cboTipoItem.Name = "cboTipoItem"
        cboTipoItem.Size = New Size(199, 25)
        cboTipoItem.TabIndex = 4662
        ' 
        ' txtReferencia
        ' 
        txtReferencia.BackColor = Color.Gainsboro
        txtReferencia.Font = New Font("Segoe UI", 11.25F)
        txtReferencia.Location = New Point(645, 18)
        txtReferencia.Margin = New Padding(6)
        txtReferencia.MaxLength = 32767
        txtReferencia.MultiLineScroll = False
        txtReferencia.Name = "txtReferencia"
        txtReferencia.Password = False
        txtReferencia.PN_BackColorText = SystemColors.Window
        txtReferencia.PN_BorderColorOn = Color.MediumTurquoise
        txtReferencia.PNFormato = PN_Text.TextFormato.PString
        txtReferencia.Size = New Size(60, 24)
        txtReferencia.TabIndex = 4660
        txtReferencia.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label42
        ' 
        Label42.AutoSize = True
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label42.ForeColor = Color.DarkGray
        Label42.Location = New Point(643, 1)
        Label42.Margin = New Padding(2, 0, 2, 0)
        Label42.Name = "Label42"
        Label42.Size = New Size(62, 15)
        Label42.TabIndex = 4661
        Label42.Text = "Referência"
        ' 
        ' txtMinimo
        ' 
        txtMinimo.BackColor = Color.Gainsboro
        txtMinimo.Font = New Font("Segoe UI", 11.25F)
        txtMinimo.Location = New Point(460, 156)
        txtMinimo.Margin = New Padding(6)
        txtMinimo.MaxLength = 32767
        txtMinimo.MultiLineScroll = False
        txtMinimo.Name = "txtMinimo"
        txtMinimo.Password = False
        txtMinimo.PN_BackColorText = Color.White
        txtMinimo.PN_BorderColorOn = Color.MediumTurquoise
        txtMinimo.PNFormato = PN_Text.TextFormato.PString
        txtMinimo.Size = New Size(91, 24)
        txtMinimo.TabIndex = 4658
        txtMinimo.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.BackColor = Color.Transparent
        Label41.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label41.ForeColor = Color.DarkGray
        Label41.Location = New Point(457, 139)
        Label41.Margin = New Padding(2, 0, 2, 0)
        Label41.Name = "Label41"
        Label41.Size = New Size(94, 15)
        Label41.TabIndex = 4659
        Label41.Text = "Estoque mínimo"
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = Color.Transparent
        Label36.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label36.ForeColor = Color.DarkGray
        Label36.Location = New Point(574, 139)
        Label36.Margin = New Padding(2, 0, 2, 0)
        Label36.Name = "Label36"
        Label36.Size = New Size(78, 15)
        Label36.TabIndex = 4657
        Label36.Text = "Estoque atual"
        ' 
        ' grdEstoque
        ' 
        grdEstoque.AllowUserToAddRows = False
        grdEstoque.AllowUserToOrderColumns = True
        grdEstoque.AllowUserToResizeRows = False
        grdEstoque.BackgroundColor = Color.WhiteSmoke
        grdEstoque.BorderStyle = BorderStyle.None
        grdEstoque.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        grdEstoque.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle31.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        DataGridViewCellStyle31.Font = New Font("Microsoft Sans Serif", 9.749999F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle31.ForeColor = Color.FromArgb(CByte(21), CByte(113), CByte(190))
        DataGridViewCellStyle31.SelectionBackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        DataGridViewCellStyle31.SelectionForeColor = Color.FromArgb(CByte(14), CByte(149), CByte(195))
        DataGridViewCellStyle31.WrapMode = DataGridViewTriState.True
        grdEstoque.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        grdEstoque.ColumnHeadersHeight = 35
        grdEstoque.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        grdEstoque.ColumnHeadersVisible = False
        grdEstoque.Columns.AddRange(New DataGridViewColumn() {colLocal, colQuantidade})
        DataGridViewCellStyle32.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = Color.White
        DataGridViewCellStyle32.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle32.ForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        DataGridViewCellStyle32.SelectionBackColor = Color.White
        DataGridViewCellStyle32.SelectionForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        DataGridViewCellStyle32.WrapMode = DataGridViewTriState.False
        grdEstoque.DefaultCellStyle = DataGridViewCellStyle32
        grdEstoque.EnableHeadersVisualStyles = False
        grdEstoque.GridColor = Color.Gainsboro
        grdEstoque.Location = New Point(577, 159)
        grdEstoque.MultiSelect = False
        grdEstoque.Name = "grdEstoque"
        grdEstoque.ReadOnly = True
        DataGridViewCellStyle33.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = Color.White
        DataGridViewCellStyle33.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle33.ForeColor = Color.Black
        DataGridViewCellStyle33.SelectionForeColor = Color.Black
        DataGridViewCellStyle33.WrapMode = DataGridViewTriState.True
        grdEstoque.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        grdEstoque.RowHeadersVisible = False
        grdEstoque.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle34.BackColor = Color.White
        DataGridViewCellStyle34.Font = New Font("Microsoft Sans Serif", 10.5F)
        DataGridViewCellStyle34.ForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        DataGridViewCellStyle34.SelectionBackColor = Color.White
        DataGridViewCellStyle34.SelectionForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        grdEstoque.RowsDefaultCellStyle = DataGridViewCellStyle34
        grdEstoque.RowTemplate.DefaultCellStyle.Font = New Font("Segoe UI", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        grdEstoque.RowTemplate.Height = 28
        grdEstoque.ScrollBars = ScrollBars.Vertical
        grdEstoque.SelectionMode = DataGridViewSelectionMode.CellSelect
        grdEstoque.ShowEditingIcon = False
        grdEstoque.Size = New Size(199, 72)
        grdEstoque.TabIndex = 4656
        grdEstoque.TabStop = False
        ' 
        ' colLocal
        ' 
        colLocal.HeaderText = "Local"
        colLocal.Name = "colLocal"
        colLocal.ReadOnly = True
        colLocal.Resizable = DataGridViewTriState.False
        ' 
        ' colQuantidade
        ' 
        DataGridViewCellStyle35.Alignment = DataGridViewContentAlignment.MiddleRight
        colQuantidade.DefaultCellStyle = DataGridViewCellStyle35
        colQuantidade.HeaderText = "Quantidade"
        colQuantidade.Name = "colQuantidade"
        colQuantidade.ReadOnly = True
        colQuantidade.Resizable = DataGridViewTriState.False
        colQuantidade.Width = 80
        ' 
        ' lblCustoMed
        ' 
        lblCustoMed.BackColor = Color.FromArgb(CByte(234), CByte(234), CByte(234))
        lblCustoMed.FlatStyle = FlatStyle.Flat
        lblCustoMed.Font = New Font("Segoe UI", 11.25F)
        lblCustoMed.ForeColor = Color.Black
        lblCustoMed.Location = New Point(590, 83)
        lblCustoMed.Name = "lblCustoMed"
        lblCustoMed.Size = New Size(83, 24)
        lblCustoMed.TabIndex = 333
        lblCustoMed.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' lblCustoUlt
        ' 
        lblCustoUlt.BackColor = Color.FromArgb(CByte(234), CByte(234), CByte(234))
        lblCustoUlt.FlatStyle = FlatStyle.Flat
        lblCustoUlt.Font = New Font("Segoe UI", 11.25F)
        lblCustoUlt.ForeColor = Color.Black
        lblCustoUlt.Location = New Point(693, 84)
        lblCustoUlt.Name = "lblCustoUlt"
        lblCustoUlt.Size = New Size(83, 24)
        lblCustoUlt.TabIndex = 331
        lblCustoUlt.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.BackColor = Color.Transparent
        Label25.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label25.ForeColor = Color.DarkGray
        Label25.Location = New Point(590, 68)
        Label25.Margin = New Padding(2, 0, 2, 0)
        Label25.Name = "Label25"
        Label25.Size = New Size(75, 15)
        Label25.TabIndex = 332
        Label25.Text = "Custo Médio"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label21.ForeColor = Color.DarkGray
        Label21.Location = New Point(693, 68)
        Label21.Margin = New Padding(2, 0, 2, 0)
        Label21.Name = "Label21"
        Label21.Size = New Size(77, 15)
        Label21.TabIndex = 330
        Label21.Text = "Último Custo"
        ' 
        ' txtMargem
        ' 
        txtMargem.BackColor = Color.Gainsboro
        txtMargem.Font = New Font("Segoe UI", 11.25F)
        txtMargem.Location = New Point(726, 18)
        txtMargem.Margin = New Padding(6)
        txtMargem.MaxLength = 32767
        txtMargem.MultiLineScroll = False
        txtMargem.Name = "txtMargem"
        txtMargem.Password = False
        txtMargem.PN_BackColorText = SystemColors.Window
        txtMargem.PN_BorderColorOn = Color.MediumTurquoise
        txtMargem.PNFormato = PN_Text.TextFormato.PDouble
        txtMargem.Size = New Size(50, 24)
        txtMargem.TabIndex = 328
        txtMargem.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label13.ForeColor = Color.DarkGray
        Label13.Location = New Point(724, 1)
        Label13.Margin = New Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New Size(52, 15)
        Label13.TabIndex = 329
        Label13.Text = "Margem"
        ' 
        ' txtGrupoInterno
        ' 
        txtGrupoInterno.BackColor = Color.Gainsboro
        txtGrupoInterno.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtGrupoInterno.Location = New Point(30, 17)
        txtGrupoInterno.Margin = New Padding(6)
        txtGrupoInterno.MaxLength = 32767
        txtGrupoInterno.MultiLineScroll = False
        txtGrupoInterno.Name = "txtGrupoInterno"
        txtGrupoInterno.Password = False
        txtGrupoInterno.PN_BackColorText = SystemColors.Window
        txtGrupoInterno.PN_BorderColorOn = Color.MediumTurquoise
        txtGrupoInterno.PNFormato = PN_Text.TextFormato.PString
        txtGrupoInterno.Size = New Size(60, 24)
        txtGrupoInterno.TabIndex = 5
        txtGrupoInterno.TextAlign = HorizontalAlignment.Right
        ' 
        ' btnAddGrupo
        ' 
        btnAddGrupo.BackColor = Color.Transparent
        btnAddGrupo.FlatAppearance.BorderColor = SystemColors.Control
        btnAddGrupo.FlatAppearance.BorderSize = 0
        btnAddGrupo.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAddGrupo.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnAddGrupo.FlatStyle = FlatStyle.Flat
        btnAddGrupo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAddGrupo.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnAddGrupo.ForeColor = SystemColors.Control
        btnAddGrupo.IconChar = FontAwesome.Sharp.IconChar.Plus
        btnAddGrupo.IconColor = Color.FromArgb(CByte(30), CByte(158), CByte(172))
        btnAddGrupo.IconSize = 24
        btnAddGrupo.Location = New Point(321, 10)
        btnAddGrupo.Margin = New Padding(0)
        btnAddGrupo.Name = "btnAddGrupo"
        btnAddGrupo.Padding = New Padding(0, 5, 0, 0)
        btnAddGrupo.PN_BorderBackColor = Color.Transparent
        btnAddGrupo.PN_BorderRadius = 0
        btnAddGrupo.PN_BorderSize = 0
        btnAddGrupo.PN_Checked = False
        btnAddGrupo.PN_ColorChecked = Color.Empty
        btnAddGrupo.PN_ColorCheckedHover = Color.Empty
        btnAddGrupo.PN_IconColorHover = Color.DarkOrange
        btnAddGrupo.PN_IsCheck = False
        btnAddGrupo.Rotation = 0R
        btnAddGrupo.Size = New Size(30, 30)
        btnAddGrupo.TabIndex = 327
        btnAddGrupo.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnAddGrupo, "{F1}")
        btnAddGrupo.UseVisualStyleBackColor = False
        ' 
        ' btnDesfazer
        ' 
        btnDesfazer.BackColor = Color.FromArgb(CByte(234), CByte(158), CByte(72))
        btnDesfazer.FlatAppearance.BorderColor = Color.FromArgb(CByte(192), CByte(132), CByte(82))
        btnDesfazer.FlatAppearance.BorderSize = 0
        btnDesfazer.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(206), CByte(135), CByte(53))
        btnDesfazer.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(237), CByte(178), CByte(110))
        btnDesfazer.FlatStyle = FlatStyle.Flat
        btnDesfazer.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnDesfazer.Font = New Font("Segoe UI", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnDesfazer.ForeColor = Color.White
        btnDesfazer.IconChar = FontAwesome.Sharp.IconChar.Undo
        btnDesfazer.IconColor = Color.White
        btnDesfazer.IconSize = 24
        btnDesfazer.ImageAlign = ContentAlignment.MiddleRight
        btnDesfazer.Location = New Point(400, 264)
        btnDesfazer.Margin = New Padding(0)
        btnDesfazer.Name = "btnDesfazer"
        btnDesfazer.PN_BorderBackColor = SystemColors.Control
        btnDesfazer.PN_BorderRadius = 4
        btnDesfazer.PN_BorderSize = 1
        btnDesfazer.PN_Checked = False
        btnDesfazer.PN_ColorChecked = Color.Empty
        btnDesfazer.PN_ColorCheckedHover = Color.Empty
        btnDesfazer.PN_IconColorHover = Color.Empty
        btnDesfazer.PN_IsCheck = False
        btnDesfazer.Rotation = 0R
        btnDesfazer.Size = New Size(132, 38)
        btnDesfazer.TabIndex = 198
        btnDesfazer.Text = "Limpar"
        btnDesfazer.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnDesfazer, "{Esc}")
        btnDesfazer.UseVisualStyleBackColor = False
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = Color.DarkGray
        Label8.Location = New Point(28, 68)
        Label8.Margin = New Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(62, 15)
        Label8.TabIndex = 179
        Label8.Text = "Tributação"
        ' 
        ' btnAddM
        ' 
        btnAddM.BackColor = Color.Transparent
        btnAddM.FlatAppearance.BorderColor = SystemColors.Control
        btnAddM.FlatAppearance.BorderSize = 0
        btnAddM.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAddM.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnAddM.FlatStyle = FlatStyle.Flat
        btnAddM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAddM.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnAddM.ForeColor = SystemColors.Control
        btnAddM.IconChar = FontAwesome.Sharp.IconChar.Plus
        btnAddM.IconColor = Color.FromArgb(CByte(30), CByte(158), CByte(172))
        btnAddM.IconSize = 24
        btnAddM.Location = New Point(598, 12)
        btnAddM.Margin = New Padding(0)
        btnAddM.Name = "btnAddM"
        btnAddM.Padding = New Padding(0, 5, 0, 0)
        btnAddM.PN_BorderBackColor = Color.Transparent
        btnAddM.PN_BorderRadius = 0
        btnAddM.PN_BorderSize = 0
        btnAddM.PN_Checked = False
        btnAddM.PN_ColorChecked = Color.Empty
        btnAddM.PN_ColorCheckedHover = Color.Empty
        btnAddM.PN_IconColorHover = Color.DarkOrange
        btnAddM.PN_IsCheck = False
        btnAddM.Rotation = 0R
        btnAddM.Size = New Size(30, 30)
        btnAddM.TabIndex = 326
        btnAddM.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnAddM, "{F1}")
        btnAddM.UseVisualStyleBackColor = False
        ' 
        ' btnGravar
        ' 
        btnGravar.BackColor = Color.FromArgb(CByte(40), CByte(172), CByte(100))
        btnGravar.FlatAppearance.BorderColor = Color.SeaGreen
        btnGravar.FlatAppearance.BorderSize = 0
        btnGravar.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(36), CByte(155), CByte(89))
        btnGravar.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(86), CByte(186), CByte(131))
        btnGravar.FlatStyle = FlatStyle.Flat
        btnGravar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnGravar.Font = New Font("Segoe UI", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnGravar.ForeColor = Color.White
        btnGravar.IconChar = FontAwesome.Sharp.IconChar.Check
        btnGravar.IconColor = Color.White
        btnGravar.IconSize = 24
        btnGravar.ImageAlign = ContentAlignment.MiddleRight
        btnGravar.Location = New Point(243, 264)
        btnGravar.Margin = New Padding(0)
        btnGravar.Name = "btnGravar"
        btnGravar.PN_BorderBackColor = SystemColors.Control
        btnGravar.PN_BorderRadius = 4
        btnGravar.PN_BorderSize = 1
        btnGravar.PN_Checked = False
        btnGravar.PN_ColorChecked = Color.Empty
        btnGravar.PN_ColorCheckedHover = Color.Empty
        btnGravar.PN_IconColorHover = Color.Empty
        btnGravar.PN_IsCheck = False
        btnGravar.Rotation = 0R
        btnGravar.Size = New Size(132, 38)
        btnGravar.TabIndex = 193
        btnGravar.Text = "Salvar"
        btnGravar.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnGravar, "{F5}")
        btnGravar.UseVisualStyleBackColor = False
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.DarkGray
        Label7.Location = New Point(172, 68)
        Label7.Margin = New Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(35, 15)
        Label7.TabIndex = 180
        Label7.Text = "NCM"
        ' 
        ' txtNCM
        ' 
        txtNCM.BackColor = Color.Gainsboro
        txtNCM.Font = New Font("Segoe UI", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtNCM.Location = New Point(174, 86)
        txtNCM.Margin = New Padding(6)
        txtNCM.MaxLength = 32767
        txtNCM.MultiLineScroll = False
        txtNCM.Name = "txtNCM"
        txtNCM.Password = False
        txtNCM.PN_BackColorText = SystemColors.Window
        txtNCM.PN_BorderColorOn = Color.MediumTurquoise
        txtNCM.PNFormato = PN_Text.TextFormato.PString
        txtNCM.Size = New Size(82, 24)
        txtNCM.TabIndex = 8
        txtNCM.TextAlign = HorizontalAlignment.Right
        ' 
        ' lblNCM
        ' 
        lblNCM.BackColor = Color.FromArgb(CByte(234), CByte(234), CByte(234))
        lblNCM.FlatStyle = FlatStyle.Flat
        lblNCM.Font = New Font("Segoe UI", 11.25F)
        lblNCM.ForeColor = Color.Black
        lblNCM.Location = New Point(257, 86)
        lblNCM.Name = "lblNCM"
        lblNCM.Size = New Size(279, 24)
        lblNCM.TabIndex = 181
        lblNCM.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' cboTributacao
        ' 
        cboTributacao.BackColor = Color.White
        cboTributacao.DropDownStyle = ComboBoxStyle.DropDownList
        cboTributacao.FlatStyle = FlatStyle.Popup
        cboTributacao.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboTributacao.ForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        cboTributacao.FormattingEnabled = True
        cboTributacao.Location = New Point(30, 86)
        cboTributacao.Margin = New Padding(2)
        cboTributacao.Name = "cboTributacao"
        cboTributacao.Size = New Size(120, 25)
        cboTributacao.TabIndex = 7
        ' 
        ' btnFindNCM
        ' 
        btnFindNCM.BackColor = Color.Transparent
        btnFindNCM.FlatAppearance.BorderColor = SystemColors.Control
        btnFindNCM.FlatAppearance.BorderSize = 0
        btnFindNCM.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnFindNCM.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnFindNCM.FlatStyle = FlatStyle.Flat
        btnFindNCM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnFindNCM.Font = New Font("Segoe UI", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnFindNCM.ForeColor = SystemColors.Control
        btnFindNCM.IconChar = FontAwesome.Sharp.IconChar.Search
        btnFindNCM.IconColor = Color.FromArgb(CByte(30), CByte(158), CByte(172))
        btnFindNCM.IconSize = 24
        btnFindNCM.Location = New Point(539, 80)
        btnFindNCM.Margin = New Padding(0)
        InitializeComponentEstoqueCorrecao()
        InitializeComponentEstoqueBaixa()
        InitializeComponentTopoPromocao()
        InitializeComponentTituloMenu()
    End Sub
End Class
