Partial Class fProdutosS21
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentCadastro()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As DataGridViewCellStyle = New DataGridViewCellStyle()

        btnAPromocao.PN_BorderBackColor = Color.Transparent
        btnAPromocao.PN_BorderRadius = 0
        btnAPromocao.PN_BorderSize = 0
        btnAPromocao.PN_Checked = False
        btnAPromocao.PN_ColorChecked = Color.FromArgb(58, 178, 191)
        btnAPromocao.PN_ColorCheckedHover = Color.FromArgb(58, 178, 191)
        btnAPromocao.PN_IconColorHover = Color.Empty
        btnAPromocao.PN_IsCheck = True
        btnAPromocao.PN_Style = Nothing
        btnAPromocao.Rotation = 0.0R
        btnAPromocao.Size = New Size(188, 34)
        btnAPromocao.TabIndex = 34
        btnAPromocao.Text = "Promoção"
        btnAPromocao.TextAlign = ContentAlignment.MiddleLeft
        btnAPromocao.TextImageRelation = TextImageRelation.ImageBeforeText
        btnAPromocao.UseVisualStyleBackColor = False
        btnACadastro.BackColor = Color.Transparent
        btnACadastro.Dock = DockStyle.Top
        btnACadastro.FlatAppearance.BorderColor = Color.FromArgb(CInt(CByte(58)), CInt(CByte(178)), CInt(CByte(191)))
        btnACadastro.FlatAppearance.BorderSize = 0
        btnACadastro.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnACadastro.FlatAppearance.MouseOverBackColor = Color.FromArgb(CInt(CByte(58)), CInt(CByte(178)), CInt(CByte(191)))
        btnACadastro.FlatStyle = FlatStyle.Flat
        btnACadastro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnACadastro.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnACadastro.ForeColor = Color.White
        btnACadastro.IconChar = FontAwesome.Sharp.IconChar.Edit
        btnACadastro.IconColor = Color.White
        btnACadastro.IconSize = 24
        btnACadastro.ImageAlign = ContentAlignment.MiddleLeft
        btnACadastro.Location = New Point(0, 42)
        btnACadastro.Margin = New Padding(0)
        btnACadastro.Name = "btnACadastro"
        btnACadastro.Padding = New Padding(24, 0, 0, 0)
        btnACadastro.PN_BorderBackColor = Color.Transparent
        btnACadastro.PN_BorderRadius = 0
        btnACadastro.PN_BorderSize = 0
        btnACadastro.PN_Checked = False
        btnACadastro.PN_ColorChecked = Color.FromArgb(CInt(CByte(58)), CInt(CByte(178)), CInt(CByte(191)))
        btnACadastro.PN_ColorCheckedHover = Color.FromArgb(CInt(CByte(58)), CInt(CByte(178)), CInt(CByte(191)))
        btnACadastro.PN_IconColorHover = Color.Empty
        btnACadastro.PN_IsCheck = True
        btnACadastro.PN_Style = Nothing
        btnACadastro.Rotation = 0.0R
        btnACadastro.Size = New Size(188, 34)
        btnACadastro.TabIndex = 9
        btnACadastro.Text = "Cadastro"
        btnACadastro.TextAlign = ContentAlignment.MiddleLeft
        btnACadastro.TextImageRelation = TextImageRelation.ImageBeforeText
        btnACadastro.UseVisualStyleBackColor = False
        btnTitMenuL.BackColor = Color.Transparent
        btnTitMenuL.Dock = DockStyle.Top
        btnTitMenuL.FlatAppearance.BorderColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        btnTitMenuL.FlatAppearance.BorderSize = 0
        btnTitMenuL.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnTitMenuL.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnTitMenuL.FlatStyle = FlatStyle.Flat
        btnTitMenuL.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnTitMenuL.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnTitMenuL.ForeColor = Color.FromArgb(CInt(CByte(119)), CInt(CByte(202)), CInt(CByte(211)))
        btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        btnTitMenuL.IconColor = Color.FromArgb(CInt(CByte(119)), CInt(CByte(202)), CInt(CByte(211)))
        btnTitMenuL.IconSize = 28
        btnTitMenuL.ImageAlign = ContentAlignment.MiddleLeft
        btnTitMenuL.Location = New Point(0, 0)
        btnTitMenuL.Margin = New Padding(0)
        btnTitMenuL.Name = "btnTitMenuL"
        btnTitMenuL.Rotation = 0.0R
        btnTitMenuL.Size = New Size(188, 42)
        btnTitMenuL.TabIndex = 20
        btnTitMenuL.Text = "Abas"
        btnTitMenuL.TextImageRelation = TextImageRelation.ImageBeforeText
        btnTitMenuL.UseVisualStyleBackColor = False
        pnlBorda.Controls.Add(pnlBody)
        pnlBorda.Dock = DockStyle.Fill
        pnlBorda.ForeColor = Color.FromArgb(CInt(CByte(64)), CInt(CByte(64)), CInt(CByte(64)))
        pnlBorda.Location = New Point(188, 58)
        pnlBorda.Name = "pnlBorda"
        pnlBorda.Padding = New Padding(1)
        pnlBorda.Size = New Size(806, 473)
        pnlBorda.TabIndex = 7
        pnlBody.BackColor = Color.WhiteSmoke
        pnlBody.Controls.Add(chkCodBarras)
        pnlBody.Controls.Add(btnPromocao)
        pnlBody.Controls.Add(tabAbas)
        pnlBody.Controls.Add(Label4)
        pnlBody.Controls.Add(chkAtivo)
        pnlBody.Controls.Add(Label3)
        pnlBody.Controls.Add(lblID)
        pnlBody.Controls.Add(Label2)
        pnlBody.Controls.Add(txtCodigoProduto)
        pnlBody.Controls.Add(txtDescricao)
        pnlBody.Controls.Add(cboUnidade)
        pnlBody.Controls.Add(txtCodigoBarras)
        pnlBody.Controls.Add(txtPrecoVenda)
        pnlBody.Controls.Add(Label1)
        pnlBody.Controls.Add(Label5)
        pnlBody.Controls.Add(btnFind)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(1, 1)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(804, 471)
        pnlBody.TabIndex = 199
        chkCodBarras.Anchor = AnchorStyles.None
        chkCodBarras.AutoSize = True
        chkCodBarras.FlatStyle = FlatStyle.Flat
        chkCodBarras.Font = New Font("Segoe UI", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        chkCodBarras.ForeColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        chkCodBarras.Location = New Point(171, 54)
        chkCodBarras.Margin = New Padding(2)
        chkCodBarras.Name = "chkCodBarras"
        chkCodBarras.Size = New Size(136, 21)
        chkCodBarras.TabIndex = 4637
        chkCodBarras.Text = "Sem código barras"
        chkCodBarras.UseVisualStyleBackColor = True
        btnPromocao.BackColor = Color.Transparent
        btnPromocao.FlatAppearance.BorderColor = SystemColors.Control
        btnPromocao.FlatAppearance.BorderSize = 0
        btnPromocao.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnPromocao.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnPromocao.FlatStyle = FlatStyle.Flat
        btnPromocao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnPromocao.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnPromocao.ForeColor = SystemColors.Control
        btnPromocao.IconChar = FontAwesome.Sharp.IconChar.Tag
        btnPromocao.IconColor = Color.Peru
        btnPromocao.IconSize = 24
        btnPromocao.Location = New Point(663, 113)
        btnPromocao.Margin = New Padding(0)
        btnPromocao.Name = "btnPromocao"
        btnPromocao.Padding = New Padding(0, 5, 0, 0)
        btnPromocao.PN_BorderBackColor = Color.Transparent
        btnPromocao.PN_BorderRadius = 0
        btnPromocao.PN_BorderSize = 0
        btnPromocao.PN_Checked = False
        btnPromocao.PN_ColorChecked = Color.Empty
        btnPromocao.PN_ColorCheckedHover = Color.Empty
        btnPromocao.PN_IconColorHover = Color.DarkOrange
        btnPromocao.PN_IsCheck = False
        btnPromocao.PN_Style = Nothing
        btnPromocao.Rotation = 0.0R
        btnPromocao.Size = New Size(30, 30)
        btnPromocao.TabIndex = 336
        btnPromocao.TextImageRelation = TextImageRelation.ImageBeforeText
        btnPromocao.UseVisualStyleBackColor = False
        btnPromocao.Visible = False
        tabAbas.Alignment = TabAlignment.Bottom
        tabAbas.Controls.Add(TabPage1)
        tabAbas.Controls.Add(TabPage2)
        tabAbas.Controls.Add(TabPage7)
        tabAbas.Dock = DockStyle.Bottom
        tabAbas.ItemSize = New Size(20, 20)
        tabAbas.Location = New Point(0, 152)
        tabAbas.Name = "tabAbas"
        tabAbas.PN_MostraAbas = True
        tabAbas.SelectedIndex = 0
        tabAbas.Size = New Size(804, 319)
        tabAbas.TabIndex = 328
        TabPage1.BackColor = Color.WhiteSmoke
        TabPage1.Controls.Add(Label36)
        TabPage1.Controls.Add(grdEstoque)
        TabPage1.Controls.Add(lblCustoMed)
        TabPage1.Controls.Add(lblCustoUlt)
        TabPage1.Controls.Add(Label25)
        TabPage1.Controls.Add(Label21)
        TabPage1.Controls.Add(txtMargem)
        TabPage1.Controls.Add(Label13)
        TabPage1.Controls.Add(txtGrupoInterno)
        TabPage1.Controls.Add(PN_BtnFA1)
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
        Label36.AutoSize = True
        Label36.BackColor = Color.Transparent
        Label36.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = Color.DarkGray
        Label36.Location = New Point(574, 151)
        Label36.Margin = New Padding(2, 0, 2, 0)
        Label36.Name = "Label36"
        Label36.Size = New Size(49, 15)
        Label36.TabIndex = 4657
        Label36.Text = "Estoque"
        grdEstoque.AllowUserToAddRows = False
        grdEstoque.AllowUserToOrderColumns = True
        grdEstoque.AllowUserToResizeRows = False
        grdEstoque.BackgroundColor = Color.FromArgb(CInt(CByte(250)), CInt(CByte(250)), CInt(CByte(250)))
        grdEstoque.BorderStyle = BorderStyle.None
        grdEstoque.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        grdEstoque.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = Color.FromArgb(CInt(CByte(242)), CInt(CByte(242)), CInt(CByte(242)))
        DataGridViewCellStyle6.Font = New Font("Microsoft Sans Serif", 9.749999!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = Color.FromArgb(CInt(CByte(21)), CInt(CByte(113)), CInt(CByte(190)))
        DataGridViewCellStyle6.SelectionBackColor = Color.FromArgb(CInt(CByte(242)), CInt(CByte(242)), CInt(CByte(242)))
        DataGridViewCellStyle6.SelectionForeColor = Color.FromArgb(CInt(CByte(14)), CInt(CByte(149)), CInt(CByte(195)))
        DataGridViewCellStyle6.WrapMode = DataGridViewTriState.True
        grdEstoque.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        grdEstoque.ColumnHeadersHeight = 35
        grdEstoque.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        grdEstoque.ColumnHeadersVisible = False
        grdEstoque.Columns.AddRange(New DataGridViewColumn() {colLocal, colQuantidade})
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = Color.White
        DataGridViewCellStyle7.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = Color.FromArgb(CInt(CByte(64)), CInt(CByte(64)), CInt(CByte(64)))
        DataGridViewCellStyle7.SelectionBackColor = Color.FromArgb(CInt(CByte(242)), CInt(CByte(184)), CInt(CByte(102)))
        DataGridViewCellStyle7.SelectionForeColor = Color.Black
        DataGridViewCellStyle7.WrapMode = DataGridViewTriState.False
        grdEstoque.DefaultCellStyle = DataGridViewCellStyle7
        grdEstoque.EnableHeadersVisualStyles = False
        grdEstoque.GridColor = Color.FromArgb(CInt(CByte(142)), CInt(CByte(217)), CInt(CByte(243)))
        grdEstoque.Location = New Point(577, 171)
        grdEstoque.MultiSelect = False
        grdEstoque.Name = "grdEstoque"
        grdEstoque.ReadOnly = True
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = Color.White
        DataGridViewCellStyle8.Font = New Font("Microsoft Sans Serif", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = Color.Black
        DataGridViewCellStyle8.SelectionForeColor = Color.Black
        DataGridViewCellStyle8.WrapMode = DataGridViewTriState.True
        grdEstoque.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        grdEstoque.RowHeadersVisible = False
        grdEstoque.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle9.BackColor = Color.White
        DataGridViewCellStyle9.Font = New Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle9.ForeColor = Color.Black
        DataGridViewCellStyle9.SelectionBackColor = Color.FromArgb(CInt(CByte(190)), CInt(CByte(233)), CInt(CByte(248)))
        DataGridViewCellStyle9.SelectionForeColor = Color.Black
        grdEstoque.RowsDefaultCellStyle = DataGridViewCellStyle9
        grdEstoque.RowTemplate.DefaultCellStyle.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        grdEstoque.RowTemplate.Height = 28
        grdEstoque.ScrollBars = ScrollBars.Vertical
        grdEstoque.SelectionMode = DataGridViewSelectionMode.CellSelect
        grdEstoque.ShowEditingIcon = False
        grdEstoque.Size = New Size(199, 60)
        grdEstoque.TabIndex = 4656
        grdEstoque.TabStop = False
        colLocal.HeaderText = "Local"
        colLocal.Name = "colLocal"
        colLocal.ReadOnly = True
        colLocal.Resizable = DataGridViewTriState.False
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleRight
        colQuantidade.DefaultCellStyle = DataGridViewCellStyle10
        colQuantidade.HeaderText = "Quantidade"
        colQuantidade.Name = "colQuantidade"
        colQuantidade.ReadOnly = True
        colQuantidade.Resizable = DataGridViewTriState.False
        colQuantidade.Width = 80
        lblCustoMed.BackColor = Color.FromArgb(CInt(CByte(234)), CInt(CByte(234)), CInt(CByte(234)))
        lblCustoMed.FlatStyle = FlatStyle.Flat
        lblCustoMed.Font = New Font("Segoe UI", 11.25!)
        lblCustoMed.ForeColor = Color.Black
        lblCustoMed.Location = New Point(598, 96)
        lblCustoMed.Name = "lblCustoMed"
        lblCustoMed.Size = New Size(83, 24)
        lblCustoMed.TabIndex = 333
        lblCustoMed.TextAlign = ContentAlignment.MiddleRight
        lblCustoUlt.BackColor = Color.FromArgb(CInt(CByte(234)), CInt(CByte(234)), CInt(CByte(234)))
        lblCustoUlt.FlatStyle = FlatStyle.Flat
        lblCustoUlt.Font = New Font("Segoe UI", 11.25!)
        lblCustoUlt.ForeColor = Color.Black
        lblCustoUlt.Location = New Point(693, 97)
        lblCustoUlt.Name = "lblCustoUlt"
        lblCustoUlt.Size = New Size(83, 24)
        lblCustoUlt.TabIndex = 331
        lblCustoUlt.TextAlign = ContentAlignment.MiddleRight
        Label25.AutoSize = True
        Label25.BackColor = Color.Transparent
        Label25.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label25.ForeColor = Color.DarkGray
        Label25.Location = New Point(598, 81)
        Label25.Margin = New Padding(2, 0, 2, 0)
        Label25.Name = "Label25"
        Label25.Size = New Size(75, 15)
        Label25.TabIndex = 332
        Label25.Text = "Custo Médio"
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = Color.DarkGray
        Label21.Location = New Point(693, 81)
        Label21.Margin = New Padding(2, 0, 2, 0)
        Label21.Name = "Label21"
        Label21.Size = New Size(77, 15)
        Label21.TabIndex = 330
        Label21.Text = "Último Custo"
        txtMargem.BackColor = Color.Gainsboro
        txtMargem.Font = New Font("Segoe UI", 11.25!)
        txtMargem.Location = New Point(726, 30)
        txtMargem.Margin = New Padding(6)
        txtMargem.MaxLength = 32767
        txtMargem.MultiLineScroll = False
        txtMargem.Name = "txtMargem"
        txtMargem.Password = False
        txtMargem.PN_BackColorText = SystemColors.Window
        txtMargem.PN_BorderColorOn = Color.MediumTurquoise
        txtMargem.PNFormato = PN_Text.TextFormato.PString
        txtMargem.Size = New Size(50, 24)
        txtMargem.TabIndex = 328
        txtMargem.TextAlign = HorizontalAlignment.Right
        Label13.AutoSize = True
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = Color.DarkGray
        Label13.Location = New Point(724, 13)
        Label13.Margin = New Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New Size(52, 15)
        Label13.TabIndex = 329
        Label13.Text = "Margem"
        txtGrupoInterno.BackColor = Color.Gainsboro
        txtGrupoInterno.Font = New Font("Segoe UI", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtGrupoInterno.Location = New Point(40, 29)
        txtGrupoInterno.Margin = New Padding(6)
        txtGrupoInterno.MaxLength = 32767
        txtGrupoInterno.MultiLineScroll = False
        txtGrupoInterno.Name = "txtGrupoInterno"
        txtGrupoInterno.Password = False
        txtGrupoInterno.PN_BackColorText = SystemColors.Window
        txtGrupoInterno.PN_BorderColorOn = Color.MediumTurquoise
        txtGrupoInterno.PNFormato = PN_Text.TextFormato.PString
        txtGrupoInterno.Size = New Size(78, 24)
        txtGrupoInterno.TabIndex = 5
        txtGrupoInterno.TextAlign = HorizontalAlignment.Right
        PN_BtnFA1.BackColor = Color.Transparent
        PN_BtnFA1.FlatAppearance.BorderColor = SystemColors.Control
        PN_BtnFA1.FlatAppearance.BorderSize = 0
        PN_BtnFA1.FlatAppearance.MouseDownBackColor = Color.Transparent
        PN_BtnFA1.FlatAppearance.MouseOverBackColor = Color.Transparent
        PN_BtnFA1.FlatStyle = FlatStyle.Flat
        PN_BtnFA1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        PN_BtnFA1.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        PN_BtnFA1.ForeColor = SystemColors.Control
        PN_BtnFA1.IconChar = FontAwesome.Sharp.IconChar.Plus
        PN_BtnFA1.IconColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        PN_BtnFA1.IconSize = 24
        PN_BtnFA1.Location = New Point(368, 23)
        PN_BtnFA1.Margin = New Padding(0)
        PN_BtnFA1.Name = "PN_BtnFA1"
        PN_BtnFA1.Padding = New Padding(0, 5, 0, 0)
        PN_BtnFA1.PN_BorderBackColor = Color.Transparent
        PN_BtnFA1.PN_BorderRadius = 0
        PN_BtnFA1.PN_BorderSize = 0
        PN_BtnFA1.PN_Checked = False
        PN_BtnFA1.PN_ColorChecked = Color.Empty
        PN_BtnFA1.PN_ColorCheckedHover = Color.Empty
        PN_BtnFA1.PN_IconColorHover = Color.DarkOrange
        PN_BtnFA1.PN_IsCheck = False
        PN_BtnFA1.PN_Style = Nothing
        PN_BtnFA1.Rotation = 0.0R
        PN_BtnFA1.Size = New Size(30, 30)
        PN_BtnFA1.TabIndex = 327
        PN_BtnFA1.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(PN_BtnFA1, "{F1}")
        PN_BtnFA1.UseVisualStyleBackColor = False
        btnDesfazer.BackColor = Color.FromArgb(CInt(CByte(234)), CInt(CByte(158)), CInt(CByte(72)))
        btnDesfazer.FlatAppearance.BorderColor = Color.FromArgb(CInt(CByte(192)), CInt(CByte(132)), CInt(CByte(82)))
        btnDesfazer.FlatAppearance.BorderSize = 0
        btnDesfazer.FlatAppearance.MouseDownBackColor = Color.FromArgb(CInt(CByte(206)), CInt(CByte(135)), CInt(CByte(53)))
        btnDesfazer.FlatAppearance.MouseOverBackColor = Color.FromArgb(CInt(CByte(237)), CInt(CByte(178)), CInt(CByte(110)))
        btnDesfazer.FlatStyle = FlatStyle.Flat
        btnDesfazer.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnDesfazer.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnDesfazer.ForeColor = Color.White
        btnDesfazer.IconChar = FontAwesome.Sharp.IconChar.Undo
        btnDesfazer.IconColor = Color.White
        btnDesfazer.IconSize = 24
        btnDesfazer.ImageAlign = ContentAlignment.MiddleRight
        btnDesfazer.Location = New Point(400, 253)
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
        btnDesfazer.PN_Style = Nothing
        btnDesfazer.Rotation = 0.0R
        btnDesfazer.Size = New Size(132, 38)
        btnDesfazer.TabIndex = 198
        btnDesfazer.Text = "Limpar"
        btnDesfazer.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnDesfazer, "{Esc}")
        btnDesfazer.UseVisualStyleBackColor = False
        Label8.AutoSize = True
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = Color.DarkGray
        Label8.Location = New Point(38, 80)
        Label8.Margin = New Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(62, 15)
        Label8.TabIndex = 179
        Label8.Text = "Tributação"
        btnAddM.BackColor = Color.Transparent
        btnAddM.FlatAppearance.BorderColor = SystemColors.Control
        btnAddM.FlatAppearance.BorderSize = 0
        btnAddM.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAddM.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnAddM.FlatStyle = FlatStyle.Flat
        btnAddM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAddM.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnAddM.ForeColor = SystemColors.Control
        btnAddM.IconChar = FontAwesome.Sharp.IconChar.Plus
        btnAddM.IconColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        btnAddM.IconSize = 24
        btnAddM.Location = New Point(676, 23)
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
        btnAddM.PN_Style = Nothing
        btnAddM.Rotation = 0.0R
        btnAddM.Size = New Size(30, 30)
        btnAddM.TabIndex = 326
        btnAddM.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnAddM, "{F1}")
        btnAddM.UseVisualStyleBackColor = False
        btnGravar.BackColor = Color.FromArgb(CInt(CByte(40)), CInt(CByte(172)), CInt(CByte(100)))
        btnGravar.FlatAppearance.BorderColor = Color.SeaGreen
        btnGravar.FlatAppearance.BorderSize = 0
        btnGravar.FlatAppearance.MouseDownBackColor = Color.FromArgb(CInt(CByte(36)), CInt(CByte(155)), CInt(CByte(89)))
        btnGravar.FlatAppearance.MouseOverBackColor = Color.FromArgb(CInt(CByte(86)), CInt(CByte(186)), CInt(CByte(131)))
        btnGravar.FlatStyle = FlatStyle.Flat
        btnGravar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnGravar.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnGravar.ForeColor = Color.White
        btnGravar.IconChar = FontAwesome.Sharp.IconChar.Check
        btnGravar.IconColor = Color.White
        btnGravar.IconSize = 24
        btnGravar.ImageAlign = ContentAlignment.MiddleRight
        btnGravar.Location = New Point(243, 253)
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
        btnGravar.PN_Style = Nothing
        btnGravar.Rotation = 0.0R
        btnGravar.Size = New Size(132, 38)
        btnGravar.TabIndex = 193
        btnGravar.Text = "Salvar"
        btnGravar.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnGravar, "{F5}")
        btnGravar.UseVisualStyleBackColor = False
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = Color.DarkGray
        Label7.Location = New Point(222, 80)
        Label7.Margin = New Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(35, 15)
        Label7.TabIndex = 180
        Label7.Text = "NCM"
        txtNCM.BackColor = Color.Gainsboro
        txtNCM.Font = New Font("Segoe UI", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtNCM.Location = New Point(224, 98)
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
        lblNCM.BackColor = Color.FromArgb(CInt(CByte(234)), CInt(CByte(234)), CInt(CByte(234)))
        lblNCM.FlatStyle = FlatStyle.Flat
        lblNCM.Font = New Font("Segoe UI", 11.25!)
        lblNCM.ForeColor = Color.Black
        lblNCM.Location = New Point(307, 98)
        lblNCM.Name = "lblNCM"
        lblNCM.Size = New Size(248, 24)
        lblNCM.TabIndex = 181
        lblNCM.TextAlign = ContentAlignment.MiddleLeft
        cboTributacao.BackColor = Color.White
        cboTributacao.DropDownStyle = ComboBoxStyle.DropDownList
        cboTributacao.FlatStyle = FlatStyle.Popup
        cboTributacao.Font = New Font("Segoe UI", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cboTributacao.ForeColor = Color.FromArgb(CInt(CByte(64)), CInt(CByte(64)), CInt(CByte(64)))
        cboTributacao.FormattingEnabled = True
        cboTributacao.Location = New Point(40, 98)
        cboTributacao.Margin = New Padding(2)
        cboTributacao.Name = "cboTributacao"
        cboTributacao.Size = New Size(170, 25)
        cboTributacao.TabIndex = 7
        btnFindNCM.BackColor = Color.Transparent
        btnFindNCM.FlatAppearance.BorderColor = SystemColors.Control
        btnFindNCM.FlatAppearance.BorderSize = 0
        btnFindNCM.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnFindNCM.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnFindNCM.FlatStyle = FlatStyle.Flat
        btnFindNCM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnFindNCM.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnFindNCM.ForeColor = SystemColors.Control
        btnFindNCM.IconChar = FontAwesome.Sharp.IconChar.Search
        btnFindNCM.IconColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        btnFindNCM.IconSize = 24
        btnFindNCM.Location = New Point(555, 92)
        btnFindNCM.Margin = New Padding(0)
        btnFindNCM.Name = "btnFindNCM"
        btnFindNCM.Padding = New Padding(0, 5, 0, 0)
        btnFindNCM.PN_BorderBackColor = Color.Transparent
        btnFindNCM.PN_BorderRadius = 0
        btnFindNCM.PN_BorderSize = 0
        btnFindNCM.PN_Checked = False
        btnFindNCM.PN_ColorChecked = Color.Empty
        btnFindNCM.PN_ColorCheckedHover = Color.Empty
        btnFindNCM.PN_IconColorHover = Color.DarkOrange
        btnFindNCM.PN_IsCheck = False
        btnFindNCM.PN_Style = Nothing
        btnFindNCM.Rotation = 0.0R
        btnFindNCM.Size = New Size(30, 30)
        btnFindNCM.TabIndex = 182
        btnFindNCM.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnFindNCM, "{F1}")
        btnFindNCM.UseVisualStyleBackColor = False
        Label6.AutoSize = True
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = Color.DarkGray
        Label6.Location = New Point(38, 150)
        Label6.Margin = New Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(69, 15)
        Label6.TabIndex = 176
        Label6.Text = "Observação"
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = Color.DarkGray
        Label10.Location = New Point(38, 13)
        Label10.Margin = New Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New Size(81, 15)
        Label10.TabIndex = 185
        Label10.Text = "Grupo Interno"
        txtObservacao.BackColor = Color.Gainsboro
        txtObservacao.Font = New Font("Segoe UI", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtObservacao.Location = New Point(40, 168)
        txtObservacao.Margin = New Padding(6)
        txtObservacao.MaxLength = 32767
        txtObservacao.MultiLineScroll = True
        txtObservacao.Name = "txtObservacao"
        txtObservacao.Password = False
        txtObservacao.PN_BackColorText = SystemColors.Window
        txtObservacao.PN_BorderColorOn = Color.MediumTurquoise
        txtObservacao.PNFormato = PN_Text.TextFormato.PString
        txtObservacao.Size = New Size(335, 60)
        txtObservacao.TabIndex = 9
        txtObservacao.TextAlign = HorizontalAlignment.Left
        btnFindM.BackColor = Color.Transparent
        btnFindM.FlatAppearance.BorderColor = SystemColors.Control
        btnFindM.FlatAppearance.BorderSize = 0
        btnFindM.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnFindM.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnFindM.FlatStyle = FlatStyle.Flat
        btnFindM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnFindM.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnFindM.ForeColor = SystemColors.Control
        btnFindM.IconChar = FontAwesome.Sharp.IconChar.Search
        btnFindM.IconColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        btnFindM.IconSize = 24
        btnFindM.Location = New Point(646, 23)
        btnFindM.Margin = New Padding(0)
        btnFindM.Name = "btnFindM"
        btnFindM.Padding = New Padding(0, 5, 0, 0)
        btnFindM.PN_BorderBackColor = Color.Transparent
        btnFindM.PN_BorderRadius = 0
        btnFindM.PN_BorderSize = 0
        btnFindM.PN_Checked = False
        btnFindM.PN_ColorChecked = Color.Empty
        btnFindM.PN_ColorCheckedHover = Color.Empty
        btnFindM.PN_IconColorHover = Color.DarkOrange
        btnFindM.PN_IsCheck = False
        btnFindM.PN_Style = Nothing
        btnFindM.Rotation = 0.0R
        btnFindM.Size = New Size(30, 30)
        btnFindM.TabIndex = 191
        btnFindM.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnFindM, "{F1}")
        btnFindM.UseVisualStyleBackColor = False
        lblGrupo.BackColor = Color.FromArgb(CInt(CByte(234)), CInt(CByte(234)), CInt(CByte(234)))
        lblGrupo.FlatStyle = FlatStyle.Flat
        lblGrupo.Font = New Font("Segoe UI", 11.25!)
        lblGrupo.ForeColor = Color.Black
        lblGrupo.Location = New Point(119, 29)
        lblGrupo.Name = "lblGrupo"
        lblGrupo.Size = New Size(217, 24)
        lblGrupo.TabIndex = 186
        lblGrupo.TextAlign = ContentAlignment.MiddleLeft
        btnFindGI.BackColor = Color.Transparent
        btnFindGI.FlatAppearance.BorderColor = SystemColors.Control
        btnFindGI.FlatAppearance.BorderSize = 0
        btnFindGI.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnFindGI.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnFindGI.FlatStyle = FlatStyle.Flat
        btnFindGI.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnFindGI.Font = New Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnFindGI.ForeColor = SystemColors.Control
        btnFindGI.IconChar = FontAwesome.Sharp.IconChar.Search
        btnFindGI.IconColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        btnFindGI.IconSize = 24
        btnFindGI.Location = New Point(339, 23)
        btnFindGI.Margin = New Padding(0)
        btnFindGI.Name = "btnFindGI"
        btnFindGI.Padding = New Padding(0, 5, 0, 0)
        btnFindGI.PN_BorderBackColor = Color.Transparent
        btnFindGI.PN_BorderRadius = 0
        btnFindGI.PN_BorderSize = 0
        btnFindGI.PN_Checked = False
        btnFindGI.PN_ColorChecked = Color.Empty
        btnFindGI.PN_ColorCheckedHover = Color.Empty
        btnFindGI.PN_IconColorHover = Color.DarkOrange
        btnFindGI.PN_IsCheck = False
        btnFindGI.PN_Style = Nothing
        btnFindGI.Rotation = 0.0R
        btnFindGI.Size = New Size(30, 30)
        btnFindGI.TabIndex = 187
        btnFindGI.TextImageRelation = TextImageRelation.ImageBeforeText
        tTip.SetToolTip(btnFindGI, "{F1}")
        btnFindGI.UseVisualStyleBackColor = False
        lblFabricante.BackColor = Color.FromArgb(CInt(CByte(234)), CInt(CByte(234)), CInt(CByte(234)))
        lblFabricante.FlatStyle = FlatStyle.Flat
        lblFabricante.Font = New Font("Segoe UI", 11.25!)
        lblFabricante.ForeColor = Color.Black
        lblFabricante.Location = New Point(473, 28)
        lblFabricante.Name = "lblFabricante"
        lblFabricante.Size = New Size(169, 24)
        lblFabricante.TabIndex = 190
        lblFabricante.TextAlign = ContentAlignment.MiddleLeft
        txtFabricante.BackColor = Color.Gainsboro
        txtFabricante.Font = New Font("Segoe UI", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtFabricante.Location = New Point(413, 28)
        txtFabricante.Margin = New Padding(6)
        txtFabricante.MaxLength = 32767
        txtFabricante.MultiLineScroll = False
        txtFabricante.Name = "txtFabricante"
        txtFabricante.Password = False
        txtFabricante.PN_BackColorText = SystemColors.Window
        txtFabricante.PN_BorderColorOn = Color.MediumTurquoise
        txtFabricante.PNFormato = PN_Text.TextFormato.PString
        txtFabricante.Size = New Size(59, 24)
        txtFabricante.TabIndex = 6
        txtFabricante.TextAlign = HorizontalAlignment.Right
        Label12.AutoSize = True
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = Color.DarkGray
        Label12.Location = New Point(411, 12)
        Label12.Margin = New Padding(2, 0, 2, 0)
        Label12.Name = "Label12"
        Label12.Size = New Size(106, 15)
        Label12.TabIndex = 189
        Label12.Text = "Fabricante / Marca"
        TabPage2.BackColor = Color.WhiteSmoke
        TabPage2.Controls.Add(btnDetEstoque)
        TabPage2.Controls.Add(btnBaixar)
        TabPage2.Controls.Add(btnETransferir)
        TabPage2.Controls.Add(btnEAlteracao)
        TabPage2.Controls.Add(Label9)
        TabPage2.Controls.Add(tabEstoque)
        TabPage2.Location = New Point(0, -4)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New Padding(3)
        TabPage2.Size = New Size(804, 304)
        TabPage2.TabIndex = 1
        TabPage2.Text = "TabPage2"
        btnDetEstoque.BackColor = Color.FromArgb(CInt(CByte(32)), CInt(CByte(168)), CInt(CByte(183)))
        btnDetEstoque.FlatAppearance.BorderColor = Color.FromArgb(CInt(CByte(30)), CInt(CByte(158)), CInt(CByte(172)))
        btnDetEstoque.FlatAppearance.BorderSize = 0
        btnDetEstoque.FlatAppearance.MouseDownBackColor = Color.FromArgb(CInt(CByte(43)), CInt(CByte(219)), CInt(CByte(242)))
        btnDetEstoque.FlatAppearance.MouseOverBackColor = Color.FromArgb(CInt(CByte(12)), CInt(CByte(159)), CInt(CByte(179)))
        btnDetEstoque.FlatStyle = FlatStyle.Flat
        btnDetEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnDetEstoque.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnDetEstoque.ForeColor = Color.White
        btnDetEstoque.IconChar = FontAwesome.Sharp.IconChar.List
        btnDetEstoque.IconColor = Color.White
        btnDetEstoque.IconSize = 24
        btnDetEstoque.ImageAlign = ContentAlignment.MiddleRight
    End Sub
End Class
