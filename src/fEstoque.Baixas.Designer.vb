Partial Class fEstoque
    Inherits System.Windows.Forms.Form

    'OBSERVAÇĂO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Năo o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentBaixas()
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
        colmSaldo.ReadOnly = True
        colmSaldo.Width = 140
        colmCodProduto.DataPropertyName = "CodigoProduto"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colmCodProduto.DefaultCellStyle = DataGridViewCellStyle2
        colmCodProduto.HeaderText = "Código"
        colmCodProduto.Name = "colmCodProduto"
        colmCodProduto.ReadOnly = True
        colmCodProduto.Width = 120
        colmCusto.DataPropertyName = "CustoFiscal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        colmCusto.DefaultCellStyle = DataGridViewCellStyle3
        colmCusto.HeaderText = "Custo"
        colmCusto.Name = "colmCusto"
        colmCusto.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        colmTotCusto.DefaultCellStyle = DataGridViewCellStyle4
        colmTotCusto.HeaderText = "Total Custo"
        colmTotCusto.Name = "colmTotCusto"
        colmTotCusto.ReadOnly = True
        colmTotCusto.Visible = False
        TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        TabPage4.Controls.Add(Me.btnImprimir)
        TabPage4.Controls.Add(Me.btnAtuPromocoes)
        TabPage4.Controls.Add(Me.grdPromocoes)
        TabPage4.Controls.Add(Me.Label17)
        TabPage4.Location = New System.Drawing.Point(0, -4)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(995, 565)
        TabPage4.TabIndex = 3
        TabPage4.Text = "TabPage4"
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
        Me.btnImprimir.Location = New System.Drawing.Point(431, 520)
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
        Me.btnImprimir.TabIndex = 4653
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'btnAtuPromocoes
        '
        Me.btnAtuPromocoes.BackColor = System.Drawing.Color.Transparent
        Me.btnAtuPromocoes.FlatAppearance.BorderSize = 0
        Me.btnAtuPromocoes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtuPromocoes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtuPromocoes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtuPromocoes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtuPromocoes.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtuPromocoes.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuPromocoes.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtuPromocoes.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAtuPromocoes.IconSize = 35
        Me.btnAtuPromocoes.Location = New System.Drawing.Point(904, 66)
        Me.btnAtuPromocoes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtuPromocoes.Name = "btnAtuPromocoes"
        Me.btnAtuPromocoes.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuPromocoes.PN_BorderRadius = 0
        Me.btnAtuPromocoes.PN_BorderSize = 0
        Me.btnAtuPromocoes.PN_Checked = False
        Me.btnAtuPromocoes.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtuPromocoes.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtuPromocoes.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtuPromocoes.PN_IsCheck = False
        Me.btnAtuPromocoes.PN_Style = Nothing
        Me.btnAtuPromocoes.Rotation = 0R
        Me.btnAtuPromocoes.Size = New System.Drawing.Size(42, 42)
        Me.btnAtuPromocoes.TabIndex = 4652
        Me.btnAtuPromocoes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtuPromocoes.UseVisualStyleBackColor = False
        '
        'grdPromocoes
        '
        Me.grdPromocoes.AllowUserToAddRows = False
        Me.grdPromocoes.AllowUserToOrderColumns = True
        Me.grdPromocoes.AllowUserToResizeRows = False
        Me.grdPromocoes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdPromocoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPromocoes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPromocoes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPromocoes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdPromocoes.ColumnHeadersHeight = 35
        Me.grdPromocoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPromocoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPCodigo, Me.colPDescricao, Me.colPPrecoVenda, Me.colPPromocao, Me.colPEntrada, Me.colPSaida, Me.colPStatus})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPromocoes.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdPromocoes.EnableHeadersVisualStyles = False
        Me.grdPromocoes.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPromocoes.Location = New System.Drawing.Point(31, 196)
        Me.grdPromocoes.MultiSelect = False
        Me.grdPromocoes.Name = "grdPromocoes"
        Me.grdPromocoes.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPromocoes.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grdPromocoes.RowHeadersVisible = False
        Me.grdPromocoes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPromocoes.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.grdPromocoes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPromocoes.RowTemplate.Height = 28
        Me.grdPromocoes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdPromocoes.ShowEditingIcon = False
        Me.grdPromocoes.Size = New System.Drawing.Size(933, 304)
        Me.grdPromocoes.TabIndex = 4651
        '
        'colPCodigo
        '
        Me.colPCodigo.DataPropertyName = "CodigoProduto"
        Me.colPCodigo.HeaderText = "Código"
        Me.colPCodigo.Name = "colPCodigo"
        Me.colPCodigo.ReadOnly = True
        '
        'colPDescricao
        '
        Me.colPDescricao.DataPropertyName = "Descricao"
        Me.colPDescricao.HeaderText = "Descrição"
        Me.colPDescricao.Name = "colPDescricao"
        Me.colPDescricao.ReadOnly = True
        Me.colPDescricao.Width = 250
        '
        'colPPrecoVenda
        '
        Me.colPPrecoVenda.DataPropertyName = "PrecoVenda"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.colPPrecoVenda.DefaultCellStyle = DataGridViewCellStyle9
        Me.colPPrecoVenda.HeaderText = "Preço Venda"
        Me.colPPrecoVenda.Name = "colPPrecoVenda"
        Me.colPPrecoVenda.ReadOnly = True
        Me.colPPrecoVenda.Width = 120
        '
        'colPPromocao
        '
        Me.colPPromocao.DataPropertyName = "PrecoPromocao"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.colPPromocao.DefaultCellStyle = DataGridViewCellStyle10
        Me.colPPromocao.HeaderText = "Promoção"
        Me.colPPromocao.Name = "colPPromocao"
        Me.colPPromocao.ReadOnly = True
        Me.colPPromocao.Width = 120
        '
        'colPEntrada
        '
        Me.colPEntrada.DataPropertyName = "DataEntradaPromocao"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "d"
        Me.colPEntrada.DefaultCellStyle = DataGridViewCellStyle11
        Me.colPEntrada.HeaderText = "Entrada"
        Me.colPEntrada.Name = "colPEntrada"
        Me.colPEntrada.ReadOnly = True
        '
        'colPSaida
        '
        Me.colPSaida.DataPropertyName = "DataFimPromocao"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "d"
        Me.colPSaida.DefaultCellStyle = DataGridViewCellStyle12
        Me.colPSaida.HeaderText = "Saída"
        Me.colPSaida.Name = "colPSaida"
        Me.colPSaida.ReadOnly = True
        '
        'colPStatus
        '
        Me.colPStatus.DataPropertyName = "TipoES"
        Me.colPStatus.HeaderText = "Status"
        Me.colPStatus.Name = "colPStatus"
        Me.colPStatus.ReadOnly = True
        Me.colPStatus.Width = 120
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(24, 28)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label17.Size = New System.Drawing.Size(116, 34)
        Me.Label17.TabIndex = 4636
        Me.Label17.Text = "Promoções"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage10.Controls.Add(Me.btnImpNegativos)
        Me.TabPage10.Controls.Add(Me.btnAtuNegativos)
        Me.TabPage10.Controls.Add(Me.grdNegativos)
        Me.TabPage10.Controls.Add(Me.Label19)
        Me.TabPage10.Location = New System.Drawing.Point(0, -4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(995, 565)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "TabPage10"
        '
        'btnImpNegativos
        '
        Me.btnImpNegativos.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImpNegativos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpNegativos.FlatAppearance.BorderSize = 0
        Me.btnImpNegativos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpNegativos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImpNegativos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpNegativos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImpNegativos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpNegativos.ForeColor = System.Drawing.Color.White
        Me.btnImpNegativos.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImpNegativos.IconColor = System.Drawing.Color.White
        Me.btnImpNegativos.IconSize = 24
        Me.btnImpNegativos.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImpNegativos.Location = New System.Drawing.Point(399, 524)
        Me.btnImpNegativos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImpNegativos.Name = "btnImpNegativos"
        Me.btnImpNegativos.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImpNegativos.PN_BorderRadius = 4
        Me.btnImpNegativos.PN_BorderSize = 1
        Me.btnImpNegativos.PN_Checked = False
        Me.btnImpNegativos.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImpNegativos.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImpNegativos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImpNegativos.PN_IsCheck = False
        Me.btnImpNegativos.PN_Style = "Primary"
        Me.btnImpNegativos.Rotation = 0R
        Me.btnImpNegativos.Size = New System.Drawing.Size(132, 38)
        Me.btnImpNegativos.TabIndex = 4656
        Me.btnImpNegativos.Text = "Imprimir"
        Me.btnImpNegativos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpNegativos.UseVisualStyleBackColor = False
        '
        'btnAtuNegativos
        '
        Me.btnAtuNegativos.BackColor = System.Drawing.Color.Transparent
        Me.btnAtuNegativos.FlatAppearance.BorderSize = 0
        Me.btnAtuNegativos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtuNegativos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtuNegativos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtuNegativos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtuNegativos.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtuNegativos.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuNegativos.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtuNegativos.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAtuNegativos.IconSize = 35
        Me.btnAtuNegativos.Location = New System.Drawing.Point(904, 66)
        Me.btnAtuNegativos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtuNegativos.Name = "btnAtuNegativos"
        Me.btnAtuNegativos.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuNegativos.PN_BorderRadius = 0
        Me.btnAtuNegativos.PN_BorderSize = 0
        Me.btnAtuNegativos.PN_Checked = False
        Me.btnAtuNegativos.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtuNegativos.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtuNegativos.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtuNegativos.PN_IsCheck = False
        Me.btnAtuNegativos.PN_Style = Nothing
        Me.btnAtuNegativos.Rotation = 0R
        Me.btnAtuNegativos.Size = New System.Drawing.Size(42, 42)
        Me.btnAtuNegativos.TabIndex = 4655
        Me.btnAtuNegativos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtuNegativos.UseVisualStyleBackColor = False
        '
        'grdNegativos
        '
        Me.grdNegativos.AllowUserToAddRows = False
        Me.grdNegativos.AllowUserToOrderColumns = True
        Me.grdNegativos.AllowUserToResizeRows = False
        Me.grdNegativos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdNegativos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdNegativos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdNegativos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNegativos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdNegativos.ColumnHeadersHeight = 35
        Me.grdNegativos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdNegativos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.colNEstoque000001, Me.colNEstoque000002, Me.DataGridViewTextBoxColumn6})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdNegativos.DefaultCellStyle = DataGridViewCellStyle14
        Me.grdNegativos.EnableHeadersVisualStyles = False
        Me.grdNegativos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdNegativos.Location = New System.Drawing.Point(35, 131)
        Me.grdNegativos.MultiSelect = False
        Me.grdNegativos.Name = "grdNegativos"
        Me.grdNegativos.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNegativos.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grdNegativos.RowHeadersVisible = False
        Me.grdNegativos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.grdNegativos.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.grdNegativos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdNegativos.RowTemplate.Height = 28
        Me.grdNegativos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdNegativos.ShowEditingIcon = False
        Me.grdNegativos.Size = New System.Drawing.Size(917, 369)
        Me.grdNegativos.TabIndex = 4654
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CodigoProduto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Descricao"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 350
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PrecoVenda"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn3.HeaderText = "Preço Venda"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'colNEstoque000001
        '
        Me.colNEstoque000001.DataPropertyName = "EstQuantidade_000001"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colNEstoque000001.DefaultCellStyle = DataGridViewCellStyle18
        Me.colNEstoque000001.HeaderText = "Loja"
        Me.colNEstoque000001.Name = "colNEstoque000001"
        Me.colNEstoque000001.ReadOnly = True
        '
        'colNEstoque000002
        '
        Me.colNEstoque000002.DataPropertyName = "EstQuantidade_000002"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colNEstoque000002.DefaultCellStyle = DataGridViewCellStyle19
        Me.colNEstoque000002.HeaderText = "Depósito"
        Me.colNEstoque000002.Name = "colNEstoque000002"
        Me.colNEstoque000002.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "EstoqueTotal"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn6.HeaderText = "Estoque Total"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(24, 28)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label19.Size = New System.Drawing.Size(106, 34)
        Me.Label19.TabIndex = 4653
        Me.Label19.Text = "Negativos"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage11.Controls.Add(Me.Label44)
        Me.TabPage11.Controls.Add(Me.txtCodigoCliente)
        Me.TabPage11.Controls.Add(Me.btnFindCliente)
        Me.TabPage11.Controls.Add(Me.lblCliente)
        Me.TabPage11.Controls.Add(Me.btnCancelar)
        Me.TabPage11.Controls.Add(Me.Label22)
        Me.TabPage11.Controls.Add(Me.Label25)
        Me.TabPage11.Controls.Add(Me.lblCustoBaixa)
        Me.TabPage11.Controls.Add(Me.Label27)
        Me.TabPage11.Controls.Add(Me.btnFindEBCC)
        Me.TabPage11.Controls.Add(Me.lblEBCentroCusto)
        Me.TabPage11.Controls.Add(Me.Label33)
        Me.TabPage11.Controls.Add(Me.txtEBCentroCusto)
        Me.TabPage11.Controls.Add(Me.btnFindEBPC)
        Me.TabPage11.Controls.Add(Me.lblEBPlanoContas)
        Me.TabPage11.Controls.Add(Me.Label34)
        Me.TabPage11.Controls.Add(Me.txtEBPlanoContas)
        Me.TabPage11.Controls.Add(Me.Label20)
        Me.TabPage11.Controls.Add(Me.txtBxComplemento)
        Me.TabPage11.Controls.Add(Me.PN_Text2)
        Me.TabPage11.Controls.Add(Me.Label23)
        Me.TabPage11.Controls.Add(Me.Label24)
        Me.TabPage11.Controls.Add(Me.PN_BtnFA2)
        Me.TabPage11.Controls.Add(Me.btnAtuBaixas)
        Me.TabPage11.Controls.Add(Me.dtBxDataFinal)
        Me.TabPage11.Controls.Add(Me.Label29)
        Me.TabPage11.Controls.Add(Me.dtBxDataInicio)
        Me.TabPage11.Controls.Add(Me.Label30)
        Me.TabPage11.Controls.Add(Me.grdBaixas)
        Me.TabPage11.Location = New System.Drawing.Point(0, -4)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(995, 565)
        Me.TabPage11.TabIndex = 5
        Me.TabPage11.Text = "TabPage11"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DarkGray
        Me.Label44.Location = New System.Drawing.Point(439, 132)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 15)
        Me.Label44.TabIndex = 4734
        Me.Label44.Text = "Cliente"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(443, 149)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 4731
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.btnFindCliente.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindCliente.IconSize = 24
        Me.btnFindCliente.Location = New System.Drawing.Point(699, 143)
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
        Me.btnFindCliente.TabIndex = 4732
        Me.btnFindCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCliente.UseVisualStyleBackColor = False
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Black
        Me.lblCliente.Location = New System.Drawing.Point(509, 149)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(182, 24)
        Me.lblCliente.TabIndex = 4733
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnCancelar.IconChar = FontAwesome.Sharp.IconChar.Undo
        Me.btnCancelar.IconColor = System.Drawing.Color.White
        Me.btnCancelar.IconSize = 24
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.Location = New System.Drawing.Point(51, 517)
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
        Me.btnCancelar.TabIndex = 4730
        Me.btnCancelar.Text = "Estornar"
        Me.btnCancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancelar.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(399, 517)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 15)
        Me.Label22.TabIndex = 4684
        Me.Label22.Text = "Estoque, total Venda"
        Me.Label22.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(774, 508)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 15)
        Me.Label25.TabIndex = 4683
        Me.Label25.Text = "Total Custo"
        '
        'lblCustoBaixa
        '
        Me.lblCustoBaixa.BackColor = System.Drawing.Color.Transparent
        Me.lblCustoBaixa.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustoBaixa.ForeColor = System.Drawing.Color.Black
        Me.lblCustoBaixa.Location = New System.Drawing.Point(700, 522)
        Me.lblCustoBaixa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCustoBaixa.Name = "lblCustoBaixa"
        Me.lblCustoBaixa.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblCustoBaixa.Size = New System.Drawing.Size(140, 26)
        Me.lblCustoBaixa.TabIndex = 4682
        Me.lblCustoBaixa.Text = "0,00"
        Me.lblCustoBaixa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(373, 531)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label27.Size = New System.Drawing.Size(140, 26)
        Me.Label27.TabIndex = 4681
        Me.Label27.Text = "0,00"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Visible = False
        '
        'btnFindEBCC
        '
        Me.btnFindEBCC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindEBCC.FlatAppearance.BorderSize = 0
        Me.btnFindEBCC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindEBCC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindEBCC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindEBCC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindEBCC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindEBCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindEBCC.IconSize = 24
        Me.btnFindEBCC.Location = New System.Drawing.Point(848, 86)
        Me.btnFindEBCC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindEBCC.Name = "btnFindEBCC"
        Me.btnFindEBCC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindEBCC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCC.PN_BorderRadius = 0
        Me.btnFindEBCC.PN_BorderSize = 0
        Me.btnFindEBCC.PN_Checked = False
        Me.btnFindEBCC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindEBCC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindEBCC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindEBCC.PN_IsCheck = False
        Me.btnFindEBCC.PN_Style = Nothing
        Me.btnFindEBCC.Rotation = 0R
        Me.btnFindEBCC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindEBCC.TabIndex = 4680
        Me.btnFindEBCC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindEBCC.UseVisualStyleBackColor = False
        '
        'lblEBCentroCusto
        '
        Me.lblEBCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblEBCentroCusto.Location = New System.Drawing.Point(600, 92)
        Me.lblEBCentroCusto.Name = "lblEBCentroCusto"
        Me.lblEBCentroCusto.Size = New System.Drawing.Size(240, 24)
        Me.lblEBCentroCusto.TabIndex = 4679
        Me.lblEBCentroCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGray
        Me.Label33.Location = New System.Drawing.Point(537, 77)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 15)
        Me.Label33.TabIndex = 4678
        Me.Label33.Text = "Centro de Custo"
        '
        'txtEBCentroCusto
        '
        Me.txtEBCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBCentroCusto.Location = New System.Drawing.Point(540, 92)
        Me.txtEBCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBCentroCusto.MaxLength = 32767
        Me.txtEBCentroCusto.MultiLineScroll = False
        Me.txtEBCentroCusto.Name = "txtEBCentroCusto"
        Me.txtEBCentroCusto.Password = False
        Me.txtEBCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBCentroCusto.PNFormato = PN_Text.TextFormato.PString
        Me.txtEBCentroCusto.Size = New System.Drawing.Size(59, 24)
        Me.txtEBCentroCusto.TabIndex = 4677
        Me.txtEBCentroCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindEBPC
        '
        Me.btnFindEBPC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindEBPC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindEBPC.FlatAppearance.BorderSize = 0
        Me.btnFindEBPC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBPC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindEBPC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindEBPC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindEBPC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindEBPC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindEBPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindEBPC.IconSize = 24
        Me.btnFindEBPC.Location = New System.Drawing.Point(497, 88)
        Me.btnFindEBPC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindEBPC.Name = "btnFindEBPC"
        Me.btnFindEBPC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindEBPC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBPC.PN_BorderRadius = 0
        Me.btnFindEBPC.PN_BorderSize = 0
        Me.btnFindEBPC.PN_Checked = False
        Me.btnFindEBPC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindEBPC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindEBPC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindEBPC.PN_IsCheck = False
        Me.btnFindEBPC.PN_Style = Nothing
        Me.btnFindEBPC.Rotation = 0R
        Me.btnFindEBPC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindEBPC.TabIndex = 4676
        Me.btnFindEBPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindEBPC.UseVisualStyleBackColor = False
        '
        'lblEBPlanoContas
        '
        Me.lblEBPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblEBPlanoContas.Location = New System.Drawing.Point(254, 94)
        Me.lblEBPlanoContas.Name = "lblEBPlanoContas"
        Me.lblEBPlanoContas.Size = New System.Drawing.Size(240, 24)
        Me.lblEBPlanoContas.TabIndex = 4675
        Me.lblEBPlanoContas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DarkGray
        Me.Label34.Location = New System.Drawing.Point(191, 79)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(93, 15)
        Me.Label34.TabIndex = 4674
        Me.Label34.Text = "Plano de Contas"
        '
        'txtEBPlanoContas
        '
        Me.txtEBPlanoContas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBPlanoContas.Location = New System.Drawing.Point(194, 94)
        Me.txtEBPlanoContas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBPlanoContas.MaxLength = 32767
        Me.txtEBPlanoContas.MultiLineScroll = False
        Me.txtEBPlanoContas.Name = "txtEBPlanoContas"
        Me.txtEBPlanoContas.Password = False
        Me.txtEBPlanoContas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBPlanoContas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBPlanoContas.PNFormato = PN_Text.TextFormato.PString
        Me.txtEBPlanoContas.Size = New System.Drawing.Size(59, 24)
        Me.txtEBPlanoContas.TabIndex = 4673
        Me.txtEBPlanoContas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(744, 132)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 15)
        Me.Label20.TabIndex = 4672
        Me.Label20.Text = "Complemento"
        '
        'txtBxComplemento
        '
        Me.txtBxComplemento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtBxComplemento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBxComplemento.Location = New System.Drawing.Point(747, 149)
        Me.txtBxComplemento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtBxComplemento.MaxLength = 32767
        Me.txtBxComplemento.MultiLineScroll = False
        Me.txtBxComplemento.Name = "txtBxComplemento"
        Me.txtBxComplemento.Password = False
        Me.txtBxComplemento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtBxComplemento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtBxComplemento.PNFormato = PN_Text.TextFormato.PString
        Me.txtBxComplemento.Size = New System.Drawing.Size(131, 24)
        Me.txtBxComplemento.TabIndex = 4670
        Me.txtBxComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'PN_Text2
        '
        Me.PN_Text2.BackColor = System.Drawing.Color.Gainsboro
        Me.PN_Text2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_Text2.Location = New System.Drawing.Point(194, 149)
        Me.PN_Text2.Margin = New System.Windows.Forms.Padding(6)
        Me.PN_Text2.MaxLength = 32767
        Me.PN_Text2.MultiLineScroll = False
        Me.PN_Text2.Name = "PN_Text2"
        Me.PN_Text2.Password = False
        Me.PN_Text2.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.PN_Text2.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.PN_Text2.PNFormato = PN_Text.TextFormato.PInteiro
        Me.PN_Text2.Size = New System.Drawing.Size(58, 24)
        Me.PN_Text2.TabIndex = 4666
        Me.PN_Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(191, 132)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 15)
        Me.Label23.TabIndex = 4664
        Me.Label23.Text = "Local"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(253, 149)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 24)
        Me.Label24.TabIndex = 4665
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PN_BtnFA2
        '
        Me.PN_BtnFA2.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA2.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA2.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
    End Sub

End Class
