Partial Class fEstoque
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentEstoqueAtual()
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
        '
        'btnExcluir
        '
        Me.btnExcluir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcluir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExcluir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluir.ForeColor = System.Drawing.Color.White
        Me.btnExcluir.IconChar = FontAwesome.Sharp.IconChar.ExclamationTriangle
        Me.btnExcluir.IconColor = System.Drawing.Color.PaleGoldenrod
        Me.btnExcluir.IconSize = 24
        Me.btnExcluir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExcluir.Location = New System.Drawing.Point(172, 413)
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
        Me.btnExcluir.PN_Style = "Danger"
        Me.btnExcluir.Rotation = 0R
        Me.btnExcluir.Size = New System.Drawing.Size(132, 38)
        Me.btnExcluir.TabIndex = 4659
        Me.btnExcluir.Text = """Zerar"" estoque"
        Me.btnExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluir.UseVisualStyleBackColor = False
        '
        'btnImpEstDetalhado
        '
        Me.btnImpEstDetalhado.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImpEstDetalhado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpEstDetalhado.FlatAppearance.BorderSize = 0
        Me.btnImpEstDetalhado.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpEstDetalhado.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImpEstDetalhado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpEstDetalhado.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImpEstDetalhado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpEstDetalhado.ForeColor = System.Drawing.Color.White
        Me.btnImpEstDetalhado.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImpEstDetalhado.IconColor = System.Drawing.Color.White
        Me.btnImpEstDetalhado.IconSize = 24
        Me.btnImpEstDetalhado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImpEstDetalhado.Location = New System.Drawing.Point(729, 413)
        Me.btnImpEstDetalhado.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImpEstDetalhado.Name = "btnImpEstDetalhado"
        Me.btnImpEstDetalhado.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImpEstDetalhado.PN_BorderRadius = 4
        Me.btnImpEstDetalhado.PN_BorderSize = 1
        Me.btnImpEstDetalhado.PN_Checked = False
        Me.btnImpEstDetalhado.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImpEstDetalhado.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImpEstDetalhado.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImpEstDetalhado.PN_IsCheck = False
        Me.btnImpEstDetalhado.PN_Style = "Primary"
        Me.btnImpEstDetalhado.Rotation = 0R
        Me.btnImpEstDetalhado.Size = New System.Drawing.Size(132, 38)
        Me.btnImpEstDetalhado.TabIndex = 4657
        Me.btnImpEstDetalhado.Text = "Imprimir"
        Me.btnImpEstDetalhado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpEstDetalhado.UseVisualStyleBackColor = False
        '
        'btnEVoltar
        '
        Me.btnEVoltar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEVoltar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEVoltar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEVoltar.FlatAppearance.BorderSize = 0
        Me.btnEVoltar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEVoltar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnEVoltar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEVoltar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEVoltar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEVoltar.ForeColor = System.Drawing.Color.White
        Me.btnEVoltar.IconChar = FontAwesome.Sharp.IconChar.ArrowLeft
        Me.btnEVoltar.IconColor = System.Drawing.Color.White
        Me.btnEVoltar.IconSize = 24
        Me.btnEVoltar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEVoltar.Location = New System.Drawing.Point(26, 413)
        Me.btnEVoltar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEVoltar.Name = "btnEVoltar"
        Me.btnEVoltar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEVoltar.PN_BorderRadius = 4
        Me.btnEVoltar.PN_BorderSize = 1
        Me.btnEVoltar.PN_Checked = False
        Me.btnEVoltar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEVoltar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEVoltar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEVoltar.PN_IsCheck = False
        Me.btnEVoltar.PN_Style = "Info"
        Me.btnEVoltar.Rotation = 0R
        Me.btnEVoltar.Size = New System.Drawing.Size(132, 38)
        Me.btnEVoltar.TabIndex = 4639
        Me.btnEVoltar.Text = "Voltar"
        Me.btnEVoltar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEVoltar.UseVisualStyleBackColor = False
        '
        'grdEDetalhado
        '
        Me.grdEDetalhado.AllowUserToAddRows = False
        Me.grdEDetalhado.AllowUserToOrderColumns = True
        Me.grdEDetalhado.AllowUserToResizeRows = False
        Me.grdEDetalhado.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdEDetalhado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdEDetalhado.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdEDetalhado.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEDetalhado.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdEDetalhado.ColumnHeadersHeight = 35
        Me.grdEDetalhado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdEDetalhado.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coldCodProd, Me.coldDescricaoProd, Me.coldProdEstoque, Me.coldValorCusto, Me.coldValorVenda})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEDetalhado.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdEDetalhado.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdEDetalhado.EnableHeadersVisualStyles = False
        Me.grdEDetalhado.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdEDetalhado.Location = New System.Drawing.Point(3, 3)
        Me.grdEDetalhado.MultiSelect = False
        Me.grdEDetalhado.Name = "grdEDetalhado"
        Me.grdEDetalhado.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEDetalhado.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdEDetalhado.RowHeadersVisible = False
        Me.grdEDetalhado.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grdEDetalhado.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdEDetalhado.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEDetalhado.RowTemplate.Height = 28
        Me.grdEDetalhado.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdEDetalhado.ShowEditingIcon = False
        Me.grdEDetalhado.Size = New System.Drawing.Size(983, 395)
        Me.grdEDetalhado.TabIndex = 4637
        '
        'coldCodProd
        '
        Me.coldCodProd.DataPropertyName = "CodigoProduto"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coldCodProd.DefaultCellStyle = DataGridViewCellStyle5
        Me.coldCodProd.HeaderText = "Código"
        Me.coldCodProd.Name = "coldCodProd"
        Me.coldCodProd.ReadOnly = True
        '
        'coldDescricaoProd
        '
        Me.coldDescricaoProd.DataPropertyName = "Descricao"
        Me.coldDescricaoProd.HeaderText = "Descrição"
        Me.coldDescricaoProd.Name = "coldDescricaoProd"
        Me.coldDescricaoProd.ReadOnly = True
        Me.coldDescricaoProd.Width = 474
        '
        'coldProdEstoque
        '
        Me.coldProdEstoque.DataPropertyName = "EstoqueTotal"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "####.####"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.coldProdEstoque.DefaultCellStyle = DataGridViewCellStyle6
        Me.coldProdEstoque.HeaderText = "Estoque"
        Me.coldProdEstoque.Name = "coldProdEstoque"
        Me.coldProdEstoque.ReadOnly = True
        Me.coldProdEstoque.Width = 140
        '
        'coldValorCusto
        '
        Me.coldValorCusto.DataPropertyName = "MCusto_NotaFiscalGeral"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.coldValorCusto.DefaultCellStyle = DataGridViewCellStyle7
        Me.coldValorCusto.HeaderText = "Valor Custo"
        Me.coldValorCusto.Name = "coldValorCusto"
        Me.coldValorCusto.ReadOnly = True
        '
        'coldValorVenda
        '
        Me.coldValorVenda.DataPropertyName = "PrecoVenda"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.coldValorVenda.DefaultCellStyle = DataGridViewCellStyle8
        Me.coldValorVenda.HeaderText = "Valor Venda"
        Me.coldValorVenda.Name = "coldValorVenda"
        Me.coldValorVenda.ReadOnly = True
        Me.coldValorVenda.Width = 140
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage9.Controls.Add(Me.chkEstoqueSubgrupos)
        Me.TabPage9.Controls.Add(Me.Label45)
        Me.TabPage9.Controls.Add(Me.cboAtivos)
        Me.TabPage9.Controls.Add(Me.chkSomar)
        Me.TabPage9.Controls.Add(Me.Label43)
        Me.TabPage9.Controls.Add(Me.cboCusto)
        Me.TabPage9.Controls.Add(Me.Label41)
        Me.TabPage9.Controls.Add(Me.cboQuantidade)
        Me.TabPage9.Controls.Add(Me.txtECLocal)
        Me.TabPage9.Controls.Add(Me.Label40)
        Me.TabPage9.Controls.Add(Me.lblECLocal)
        Me.TabPage9.Controls.Add(Me.btnFindECLocal)
        Me.TabPage9.Controls.Add(Me.btnFindEGrupo)
        Me.TabPage9.Controls.Add(Me.lblEGrupo)
        Me.TabPage9.Controls.Add(Me.Label18)
        Me.TabPage9.Controls.Add(Me.txtECodGrupo)
        Me.TabPage9.Controls.Add(Me.Label9)
        Me.TabPage9.Location = New System.Drawing.Point(0, -4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(989, 454)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "TabPage9"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DarkGray
        Me.Label45.Location = New System.Drawing.Point(648, 77)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(86, 15)
        Me.Label45.TabIndex = 4666
        Me.Label45.Text = "Ativos/Inativos"
        '
        'cboAtivos
        '
        Me.cboAtivos.BackColor = System.Drawing.Color.White
        Me.cboAtivos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAtivos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboAtivos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAtivos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboAtivos.FormattingEnabled = True
        Me.cboAtivos.Items.AddRange(New Object() {"(Todos)", "Somente Positivos", "Somente Negativos", "Somente Zerados"})
        Me.cboAtivos.Location = New System.Drawing.Point(651, 95)
        Me.cboAtivos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboAtivos.Name = "cboAtivos"
        Me.cboAtivos.Size = New System.Drawing.Size(121, 25)
        Me.cboAtivos.TabIndex = 4665
        '
        'chkSomar
        '
        Me.chkSomar.AutoSize = True
        Me.chkSomar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkSomar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSomar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.chkSomar.Location = New System.Drawing.Point(49, 220)
        Me.chkSomar.Margin = New System.Windows.Forms.Padding(2)
        Me.chkSomar.Name = "chkSomar"
        Me.chkSomar.Size = New System.Drawing.Size(411, 25)
        Me.chkSomar.TabIndex = 4664
        Me.chkSomar.Text = "Somar todos os grupos para detalhamento de produtos"
        Me.chkSomar.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkGray
        Me.Label43.Location = New System.Drawing.Point(472, 145)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 15)
        Me.Label43.TabIndex = 4663
        Me.Label43.Text = "Quanto ao custo"
        '
        'cboCusto
        '
        Me.cboCusto.BackColor = System.Drawing.Color.White
        Me.cboCusto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCusto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboCusto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCusto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboCusto.FormattingEnabled = True
        Me.cboCusto.Location = New System.Drawing.Point(475, 163)
        Me.cboCusto.Margin = New System.Windows.Forms.Padding(2)
        Me.cboCusto.Name = "cboCusto"
        Me.cboCusto.Size = New System.Drawing.Size(139, 25)
        Me.cboCusto.TabIndex = 4662
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DarkGray
        Me.Label41.Location = New System.Drawing.Point(472, 75)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(119, 15)
        Me.Label41.TabIndex = 4661
        Me.Label41.Text = "Quanto a quantidade"
        '
        'cboQuantidade
        '
        Me.cboQuantidade.BackColor = System.Drawing.Color.White
        Me.cboQuantidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQuantidade.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboQuantidade.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQuantidade.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboQuantidade.FormattingEnabled = True
        Me.cboQuantidade.Items.AddRange(New Object() {"(Todos)", "Somente Positivos", "Somente Negativos", "Somente Zerados"})
        Me.cboQuantidade.Location = New System.Drawing.Point(475, 93)
        Me.cboQuantidade.Margin = New System.Windows.Forms.Padding(2)
        Me.cboQuantidade.Name = "cboQuantidade"
        Me.cboQuantidade.Size = New System.Drawing.Size(139, 25)
        Me.cboQuantidade.TabIndex = 4660
        '
        'txtECLocal
        '
        Me.txtECLocal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtECLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECLocal.Location = New System.Drawing.Point(49, 92)
        Me.txtECLocal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtECLocal.MaxLength = 32767
        Me.txtECLocal.MultiLineScroll = False
        Me.txtECLocal.Name = "txtECLocal"
        Me.txtECLocal.Password = False
        Me.txtECLocal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtECLocal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtECLocal.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtECLocal.Size = New System.Drawing.Size(58, 24)
        Me.txtECLocal.TabIndex = 4641
        Me.txtECLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkGray
        Me.Label40.Location = New System.Drawing.Point(46, 75)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 15)
        Me.Label40.TabIndex = 4638
        Me.Label40.Text = "Local"
        '
        'lblECLocal
        '
        Me.lblECLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblECLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblECLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblECLocal.ForeColor = System.Drawing.Color.Black
        Me.lblECLocal.Location = New System.Drawing.Point(108, 92)
        Me.lblECLocal.Name = "lblECLocal"
        Me.lblECLocal.Size = New System.Drawing.Size(271, 24)
        Me.lblECLocal.TabIndex = 4639
        Me.lblECLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnFindECLocal.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnFindECLocal.IconSize = 24
        Me.btnFindECLocal.Location = New System.Drawing.Point(382, 86)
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
        Me.btnFindECLocal.TabIndex = 4640
        Me.btnFindECLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindECLocal.UseVisualStyleBackColor = False
        '
        'btnFindEGrupo
        '
        Me.btnFindEGrupo.BackColor = System.Drawing.Color.Transparent
        Me.btnFindEGrupo.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindEGrupo.FlatAppearance.BorderSize = 0
        Me.btnFindEGrupo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindEGrupo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindEGrupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindEGrupo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindEGrupo.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindEGrupo.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindEGrupo.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindEGrupo.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnFindEGrupo.IconSize = 24
        Me.btnFindEGrupo.Location = New System.Drawing.Point(388, 154)
        Me.btnFindEGrupo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindEGrupo.Name = "btnFindEGrupo"
        Me.btnFindEGrupo.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindEGrupo.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindEGrupo.PN_BorderRadius = 0
        Me.btnFindEGrupo.PN_BorderSize = 0
        Me.btnFindEGrupo.PN_Checked = False
        Me.btnFindEGrupo.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindEGrupo.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindEGrupo.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindEGrupo.PN_IsCheck = False
        Me.btnFindEGrupo.PN_Style = Nothing
        Me.btnFindEGrupo.Rotation = 0R
        Me.btnFindEGrupo.Size = New System.Drawing.Size(30, 30)
        Me.btnFindEGrupo.TabIndex = 340
        Me.btnFindEGrupo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindEGrupo.UseVisualStyleBackColor = False
        Me.btnFindEGrupo.Visible = False
        '
        'lblEGrupo
        '
        Me.lblEGrupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEGrupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEGrupo.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEGrupo.ForeColor = System.Drawing.Color.Black
        Me.lblEGrupo.Location = New System.Drawing.Point(134, 160)
        Me.lblEGrupo.Name = "lblEGrupo"
        Me.lblEGrupo.Size = New System.Drawing.Size(251, 24)
        Me.lblEGrupo.TabIndex = 339
        Me.lblEGrupo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEGrupo.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(45, 143)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 15)
        Me.Label18.TabIndex = 338
        Me.Label18.Text = "Grupo Interno"
        Me.Label18.Visible = False
        '
        'txtECodGrupo
        '
        Me.txtECodGrupo.BackColor = System.Drawing.Color.Gainsboro
        Me.txtECodGrupo.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECodGrupo.Location = New System.Drawing.Point(49, 160)
        Me.txtECodGrupo.Margin = New System.Windows.Forms.Padding(6)
        Me.txtECodGrupo.MaxLength = 32767
        Me.txtECodGrupo.MultiLineScroll = False
        Me.txtECodGrupo.Name = "txtECodGrupo"
        Me.txtECodGrupo.Password = False
        Me.txtECodGrupo.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtECodGrupo.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtECodGrupo.PNFormato = PN_Text.TextFormato.PString
        Me.txtECodGrupo.Size = New System.Drawing.Size(81, 24)
        Me.txtECodGrupo.TabIndex = 337
        Me.txtECodGrupo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtECodGrupo.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(19, 13)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(89, 41)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Filtros"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(651, 48)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 15)
        Me.Label12.TabIndex = 4645
        Me.Label12.Text = "Estoque, total Venda"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(454, 48)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 15)
        Me.Label10.TabIndex = 4644
        Me.Label10.Text = "Estoque, total Custo"
        '
        'lblETotCusto
        '
        Me.lblETotCusto.BackColor = System.Drawing.Color.Transparent
        Me.lblETotCusto.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETotCusto.ForeColor = System.Drawing.Color.Black
        Me.lblETotCusto.Location = New System.Drawing.Point(427, 62)
        Me.lblETotCusto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblETotCusto.Name = "lblETotCusto"
        Me.lblETotCusto.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblETotCusto.Size = New System.Drawing.Size(140, 26)
        Me.lblETotCusto.TabIndex = 4638
        Me.lblETotCusto.Text = "0,00"
        Me.lblETotCusto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblETotVenda
        '
        Me.lblETotVenda.BackColor = System.Drawing.Color.Transparent
        Me.lblETotVenda.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETotVenda.ForeColor = System.Drawing.Color.Black
        Me.lblETotVenda.Location = New System.Drawing.Point(625, 62)
        Me.lblETotVenda.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblETotVenda.Name = "lblETotVenda"
        Me.lblETotVenda.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblETotVenda.Size = New System.Drawing.Size(140, 26)
        Me.lblETotVenda.TabIndex = 4637
        Me.lblETotVenda.Text = "0,00"
        Me.lblETotVenda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(24, 28)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label8.Size = New System.Drawing.Size(142, 34)
        Me.Label8.TabIndex = 4635
        Me.Label8.Text = "Estoque Atual"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.chkMinimos)
        Me.TabPage2.Controls.Add(Me.btnAtualizarMin)
        Me.TabPage2.Controls.Add(Me.tabMin)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtGrupoInterno)
        Me.TabPage2.Controls.Add(Me.lblGrupo)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.btnFindGI)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(995, 565)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'chkMinimos
        '
        Me.chkMinimos.AutoSize = True
        Me.chkMinimos.Checked = True
        Me.chkMinimos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMinimos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMinimos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMinimos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.chkMinimos.Location = New System.Drawing.Point(623, 50)
        Me.chkMinimos.Margin = New System.Windows.Forms.Padding(2)
        Me.chkMinimos.Name = "chkMinimos"
        Me.chkMinimos.Size = New System.Drawing.Size(210, 25)
        Me.chkMinimos.TabIndex = 4641
        Me.chkMinimos.Text = "Mostrar somente mínimos"
        Me.chkMinimos.UseVisualStyleBackColor = True
        '
        'btnAtualizarMin
        '
        Me.btnAtualizarMin.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizarMin.FlatAppearance.BorderSize = 0
        Me.btnAtualizarMin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizarMin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizarMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizarMin.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizarMin.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizarMin.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizarMin.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizarMin.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAtualizarMin.IconSize = 35
        Me.btnAtualizarMin.Location = New System.Drawing.Point(870, 38)
        Me.btnAtualizarMin.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizarMin.Name = "btnAtualizarMin"
        Me.btnAtualizarMin.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizarMin.PN_BorderRadius = 0
        Me.btnAtualizarMin.PN_BorderSize = 0
        Me.btnAtualizarMin.PN_Checked = False
        Me.btnAtualizarMin.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizarMin.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizarMin.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtualizarMin.PN_IsCheck = False
        Me.btnAtualizarMin.PN_Style = Nothing
        Me.btnAtualizarMin.Rotation = 0R
        Me.btnAtualizarMin.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizarMin.TabIndex = 4635
        Me.btnAtualizarMin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizarMin.UseVisualStyleBackColor = False
        '
        'tabMin
        '
        Me.tabMin.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabMin.Controls.Add(Me.TabPage5)
        Me.tabMin.Controls.Add(Me.TabPage6)
        Me.tabMin.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabMin.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabMin.Location = New System.Drawing.Point(3, 85)
        Me.tabMin.Name = "tabMin"
        Me.tabMin.PN_MostraAbas = True
        Me.tabMin.SelectedIndex = 0
        Me.tabMin.Size = New System.Drawing.Size(989, 477)
        Me.tabMin.TabIndex = 4637
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.btnRelMinimo)
        Me.TabPage5.Controls.Add(Me.btnAbaRecalcular)
        Me.TabPage5.Controls.Add(Me.btnGravar)
        Me.TabPage5.Controls.Add(Me.grdMinimos)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(989, 462)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "TabPage5"
        '
        'btnRelMinimo
        '
        Me.btnRelMinimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRelMinimo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRelMinimo.FlatAppearance.BorderSize = 0
        Me.btnRelMinimo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRelMinimo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnRelMinimo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRelMinimo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRelMinimo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelMinimo.ForeColor = System.Drawing.Color.White
        Me.btnRelMinimo.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnRelMinimo.IconColor = System.Drawing.Color.White
        Me.btnRelMinimo.IconSize = 24
        Me.btnRelMinimo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRelMinimo.Location = New System.Drawing.Point(507, 409)
        Me.btnRelMinimo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRelMinimo.Name = "btnRelMinimo"
        Me.btnRelMinimo.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnRelMinimo.PN_BorderRadius = 4
        Me.btnRelMinimo.PN_BorderSize = 1
        Me.btnRelMinimo.PN_Checked = False
        Me.btnRelMinimo.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnRelMinimo.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnRelMinimo.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRelMinimo.PN_IsCheck = False
        Me.btnRelMinimo.PN_Style = "Primary"
        Me.btnRelMinimo.Rotation = 0R
        Me.btnRelMinimo.Size = New System.Drawing.Size(132, 38)
        Me.btnRelMinimo.TabIndex = 4647
        Me.btnRelMinimo.Text = "Imprimir"
        Me.btnRelMinimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRelMinimo.UseVisualStyleBackColor = False
        '
        'btnAbaRecalcular
        '
        Me.btnAbaRecalcular.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAbaRecalcular.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAbaRecalcular.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnAbaRecalcular.FlatAppearance.BorderSize = 0
        Me.btnAbaRecalcular.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnAbaRecalcular.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnAbaRecalcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbaRecalcular.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAbaRecalcular.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbaRecalcular.ForeColor = System.Drawing.Color.White
        Me.btnAbaRecalcular.IconChar = FontAwesome.Sharp.IconChar.Calculator
        Me.btnAbaRecalcular.IconColor = System.Drawing.Color.White
        Me.btnAbaRecalcular.IconSize = 24
        Me.btnAbaRecalcular.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbaRecalcular.Location = New System.Drawing.Point(836, 20)
        Me.btnAbaRecalcular.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbaRecalcular.Name = "btnAbaRecalcular"
        Me.btnAbaRecalcular.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnAbaRecalcular.PN_BorderRadius = 4
        Me.btnAbaRecalcular.PN_BorderSize = 1
        Me.btnAbaRecalcular.PN_Checked = False
        Me.btnAbaRecalcular.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAbaRecalcular.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAbaRecalcular.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAbaRecalcular.PN_IsCheck = False
        Me.btnAbaRecalcular.PN_Style = "Info"
        Me.btnAbaRecalcular.Rotation = 0R
        Me.btnAbaRecalcular.Size = New System.Drawing.Size(132, 38)
        Me.btnAbaRecalcular.TabIndex = 4646
        Me.btnAbaRecalcular.Text = "Recalcular..."
        Me.btnAbaRecalcular.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAbaRecalcular.UseVisualStyleBackColor = False
        '
        'btnGravar
        '
        Me.btnGravar.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.btnGravar.Location = New System.Drawing.Point(353, 409)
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
        Me.btnGravar.TabIndex = 4637
        Me.btnGravar.Text = "Salvar"
        Me.btnGravar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGravar.UseVisualStyleBackColor = False
        '
        'grdMinimos
        '
        Me.grdMinimos.AllowUserToAddRows = False
        Me.grdMinimos.AllowUserToDeleteRows = False
        Me.grdMinimos.AllowUserToResizeRows = False
        Me.grdMinimos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdMinimos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdMinimos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdMinimos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMinimos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.grdMinimos.ColumnHeadersHeight = 35
        Me.grdMinimos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdMinimos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colbId, Me.colbCodigoProduto, Me.colbDescricao, Me.colbUnidade, Me.colbEstoqueTotal, Me.colbEstoqueMinimo, Me.colbFalta, Me.colbTotalVendasQ, Me.colbGravar})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdMinimos.DefaultCellStyle = DataGridViewCellStyle10
        Me.grdMinimos.EnableHeadersVisualStyles = False
        Me.grdMinimos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdMinimos.Location = New System.Drawing.Point(24, 24)
        Me.grdMinimos.MultiSelect = False
        Me.grdMinimos.Name = "grdMinimos"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMinimos.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdMinimos.RowHeadersVisible = False
        Me.grdMinimos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        Me.grdMinimos.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.grdMinimos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMinimos.RowTemplate.Height = 28
        Me.grdMinimos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdMinimos.ShowEditingIcon = False
        Me.grdMinimos.Size = New System.Drawing.Size(791, 355)
        Me.grdMinimos.TabIndex = 4636
        '
        'colbId
        '
        Me.colbId.DataPropertyName = "Id"
        Me.colbId.HeaderText = "Id"
        Me.colbId.Name = "colbId"
        Me.colbId.Visible = False
        '
        'colbCodigoProduto
        '
        Me.colbCodigoProduto.DataPropertyName = "CodigoProduto"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbCodigoProduto.DefaultCellStyle = DataGridViewCellStyle13
        Me.colbCodigoProduto.HeaderText = "Código"
        Me.colbCodigoProduto.Name = "colbCodigoProduto"
        Me.colbCodigoProduto.ReadOnly = True
        Me.colbCodigoProduto.Width = 90
        '
        'colbDescricao
        '
        Me.colbDescricao.DataPropertyName = "Descricao"
        Me.colbDescricao.HeaderText = "Descrição"
        Me.colbDescricao.Name = "colbDescricao"
        Me.colbDescricao.ReadOnly = True
        Me.colbDescricao.Width = 320
        '
        'colbUnidade
        '
        Me.colbUnidade.DataPropertyName = "Unidade"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colbUnidade.DefaultCellStyle = DataGridViewCellStyle14
        Me.colbUnidade.HeaderText = "Unid."
        Me.colbUnidade.Name = "colbUnidade"
        Me.colbUnidade.ReadOnly = True
        Me.colbUnidade.Width = 50
        '
        'colbEstoqueTotal
        '
        Me.colbEstoqueTotal.DataPropertyName = "EstoqueTotal"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colbEstoqueTotal.DefaultCellStyle = DataGridViewCellStyle15
        Me.colbEstoqueTotal.HeaderText = "Estoque"
        Me.colbEstoqueTotal.Name = "colbEstoqueTotal"
        Me.colbEstoqueTotal.ReadOnly = True
    End Sub
End Class
