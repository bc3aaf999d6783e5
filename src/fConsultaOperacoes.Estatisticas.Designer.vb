Partial Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentEstatisticas()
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
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.grdProdutos.RowHeadersVisible = False
        Me.grdProdutos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.grdProdutos.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.grdProdutos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdProdutos.RowTemplate.Height = 28
        Me.grdProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdProdutos.ShowEditingIcon = False
        Me.grdProdutos.Size = New System.Drawing.Size(751, 304)
        Me.grdProdutos.TabIndex = 4630
        '
        'pCodigoProduto
        '
        Me.pCodigoProduto.DataPropertyName = "CodigoProduto"
        Me.pCodigoProduto.HeaderText = "Código"
        Me.pCodigoProduto.Name = "pCodigoProduto"
        Me.pCodigoProduto.ReadOnly = True
        '
        'pDescricaoProduto
        '
        Me.pDescricaoProduto.DataPropertyName = "DescricaoProduto"
        Me.pDescricaoProduto.HeaderText = "Descrição"
        Me.pDescricaoProduto.Name = "pDescricaoProduto"
        Me.pDescricaoProduto.ReadOnly = True
        Me.pDescricaoProduto.Width = 306
        '
        'pQtdProd
        '
        Me.pQtdProd.DataPropertyName = "QtdVendasP"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pQtdProd.DefaultCellStyle = DataGridViewCellStyle16
        Me.pQtdProd.HeaderText = "Quantidade"
        Me.pQtdProd.Name = "pQtdProd"
        Me.pQtdProd.ReadOnly = True
        Me.pQtdProd.Width = 80
        '
        'pCMV
        '
        Me.pCMV.DataPropertyName = "TotalCMVP"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.pCMV.DefaultCellStyle = DataGridViewCellStyle17
        Me.pCMV.HeaderText = "C.M.V."
        Me.pCMV.Name = "pCMV"
        Me.pCMV.ReadOnly = True
        Me.pCMV.Width = 120
        '
        'pValorTotal
        '
        Me.pValorTotal.DataPropertyName = "TotalVendasP"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.pValorTotal.DefaultCellStyle = DataGridViewCellStyle18
        Me.pValorTotal.HeaderText = "Valor Total"
        Me.pValorTotal.Name = "pValorTotal"
        Me.pValorTotal.ReadOnly = True
        Me.pValorTotal.Width = 120
        '
        'lblCMVTotal
        '
        Me.lblCMVTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblCMVTotal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCMVTotal.ForeColor = System.Drawing.Color.DimGray
        Me.lblCMVTotal.Location = New System.Drawing.Point(478, 418)
        Me.lblCMVTotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCMVTotal.Name = "lblCMVTotal"
        Me.lblCMVTotal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblCMVTotal.Size = New System.Drawing.Size(245, 21)
        Me.lblCMVTotal.TabIndex = 4659
        Me.lblCMVTotal.Text = "0,00"
        Me.lblCMVTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.btnGruposVd)
        Me.TabPage5.Controls.Add(Me.btnProdutosVd)
        Me.TabPage5.Controls.Add(Me.Panel3)
        Me.TabPage5.Controls.Add(Me.LblTituloAba)
        Me.TabPage5.Controls.Add(Me.grdVendedores)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(938, 429)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "TabPage5"
        '
        'btnGruposVd
        '
        Me.btnGruposVd.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGruposVd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGruposVd.FlatAppearance.BorderSize = 0
        Me.btnGruposVd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGruposVd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnGruposVd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGruposVd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGruposVd.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGruposVd.ForeColor = System.Drawing.Color.White
        Me.btnGruposVd.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnGruposVd.IconColor = System.Drawing.Color.White
        Me.btnGruposVd.IconSize = 24
        Me.btnGruposVd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGruposVd.Location = New System.Drawing.Point(788, 128)
        Me.btnGruposVd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGruposVd.Name = "btnGruposVd"
        Me.btnGruposVd.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnGruposVd.PN_BorderRadius = 4
        Me.btnGruposVd.PN_BorderSize = 1
        Me.btnGruposVd.PN_Checked = False
        Me.btnGruposVd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnGruposVd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnGruposVd.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnGruposVd.PN_IsCheck = False
        Me.btnGruposVd.PN_Style = Nothing
        Me.btnGruposVd.Rotation = 0R
        Me.btnGruposVd.Size = New System.Drawing.Size(132, 38)
        Me.btnGruposVd.TabIndex = 4643
        Me.btnGruposVd.Text = "Grupos"
        Me.btnGruposVd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGruposVd.UseVisualStyleBackColor = False
        '
        'btnProdutosVd
        '
        Me.btnProdutosVd.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProdutosVd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProdutosVd.FlatAppearance.BorderSize = 0
        Me.btnProdutosVd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProdutosVd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnProdutosVd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProdutosVd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProdutosVd.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnProdutosVd.ForeColor = System.Drawing.Color.White
        Me.btnProdutosVd.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnProdutosVd.IconColor = System.Drawing.Color.White
        Me.btnProdutosVd.IconSize = 24
        Me.btnProdutosVd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProdutosVd.Location = New System.Drawing.Point(788, 78)
        Me.btnProdutosVd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProdutosVd.Name = "btnProdutosVd"
        Me.btnProdutosVd.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnProdutosVd.PN_BorderRadius = 4
        Me.btnProdutosVd.PN_BorderSize = 1
        Me.btnProdutosVd.PN_Checked = False
        Me.btnProdutosVd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnProdutosVd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnProdutosVd.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnProdutosVd.PN_IsCheck = False
        Me.btnProdutosVd.PN_Style = Nothing
        Me.btnProdutosVd.Rotation = 0R
        Me.btnProdutosVd.Size = New System.Drawing.Size(132, 38)
        Me.btnProdutosVd.TabIndex = 4642
        Me.btnProdutosVd.Text = "Produtos"
        Me.btnProdutosVd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdutosVd.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblQtdVendedor)
        Me.Panel3.Controls.Add(Me.lblValorTotalV)
        Me.Panel3.Location = New System.Drawing.Point(340, 388)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(396, 32)
        Me.Panel3.TabIndex = 4639
        '
        'lblQtdVendedor
        '
        Me.lblQtdVendedor.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdVendedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdVendedor.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdVendedor.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdVendedor.Location = New System.Drawing.Point(0, 0)
        Me.lblQtdVendedor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdVendedor.Name = "lblQtdVendedor"
        Me.lblQtdVendedor.Size = New System.Drawing.Size(355, 32)
        Me.lblQtdVendedor.TabIndex = 4629
        Me.lblQtdVendedor.Text = ".."
        Me.lblQtdVendedor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorTotalV
        '
        Me.lblValorTotalV.AutoSize = True
        Me.lblValorTotalV.BackColor = System.Drawing.Color.Transparent
        Me.lblValorTotalV.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblValorTotalV.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorTotalV.ForeColor = System.Drawing.Color.Black
        Me.lblValorTotalV.Location = New System.Drawing.Point(355, 0)
        Me.lblValorTotalV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorTotalV.Name = "lblValorTotalV"
        Me.lblValorTotalV.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorTotalV.Size = New System.Drawing.Size(41, 26)
        Me.lblValorTotalV.TabIndex = 4628
        Me.lblValorTotalV.Text = "0,00"
        Me.lblValorTotalV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTituloAba
        '
        Me.LblTituloAba.AutoSize = True
        Me.LblTituloAba.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTituloAba.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LblTituloAba.Location = New System.Drawing.Point(21, 27)
        Me.LblTituloAba.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTituloAba.Name = "LblTituloAba"
        Me.LblTituloAba.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.LblTituloAba.Size = New System.Drawing.Size(122, 34)
        Me.LblTituloAba.TabIndex = 4627
        Me.LblTituloAba.Text = "Vendedores"
        Me.LblTituloAba.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdVendedores
        '
        Me.grdVendedores.AllowUserToAddRows = False
        Me.grdVendedores.AllowUserToOrderColumns = True
        Me.grdVendedores.AllowUserToResizeRows = False
        Me.grdVendedores.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdVendedores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdVendedores.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdVendedores.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVendedores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.grdVendedores.ColumnHeadersHeight = 35
        Me.grdVendedores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdVendedores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vCodVendedor, Me.vNomeVendedor, Me.vQtdC, Me.vQtdItens, Me.vQtdItensAd, Me.vTotalVendas, Me.vTotalItensAd, Me.vTicketMedio, Me.vParticipacao})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVendedores.DefaultCellStyle = DataGridViewCellStyle20
        Me.grdVendedores.EnableHeadersVisualStyles = False
        Me.grdVendedores.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdVendedores.Location = New System.Drawing.Point(24, 78)
        Me.grdVendedores.MultiSelect = False
        Me.grdVendedores.Name = "grdVendedores"
        Me.grdVendedores.ReadOnly = True
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVendedores.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.grdVendedores.RowHeadersVisible = False
        Me.grdVendedores.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        Me.grdVendedores.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.grdVendedores.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdVendedores.RowTemplate.Height = 28
        Me.grdVendedores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdVendedores.ShowEditingIcon = False
        Me.grdVendedores.Size = New System.Drawing.Size(743, 304)
        Me.grdVendedores.TabIndex = 4567
        '
        'vCodVendedor
        '
        Me.vCodVendedor.DataPropertyName = "CodigoVendedor"
        Me.vCodVendedor.HeaderText = "CodVendedor"
        Me.vCodVendedor.Name = "vCodVendedor"
        Me.vCodVendedor.ReadOnly = True
        Me.vCodVendedor.Visible = False
        '
        'vNomeVendedor
        '
        Me.vNomeVendedor.DataPropertyName = "NomeVendedor"
        Me.vNomeVendedor.HeaderText = "Vendedor"
        Me.vNomeVendedor.Name = "vNomeVendedor"
        Me.vNomeVendedor.ReadOnly = True
        Me.vNomeVendedor.Width = 140
        '
        'vQtdC
        '
        Me.vQtdC.DataPropertyName = "QtdVendas"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle23.Format = "N0"
        Me.vQtdC.DefaultCellStyle = DataGridViewCellStyle23
        Me.vQtdC.HeaderText = "Operações"
        Me.vQtdC.Name = "vQtdC"
        Me.vQtdC.ReadOnly = True
        Me.vQtdC.Width = 80
        '
        'vQtdItens
        '
        Me.vQtdItens.DataPropertyName = "QtdItens"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.vQtdItens.DefaultCellStyle = DataGridViewCellStyle24
        Me.vQtdItens.HeaderText = "Itens Total"
        Me.vQtdItens.Name = "vQtdItens"
        Me.vQtdItens.ReadOnly = True
        Me.vQtdItens.Width = 80
        '
        'vQtdItensAd
        '
        Me.vQtdItensAd.DataPropertyName = "QtdItensAd"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N0"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.vQtdItensAd.DefaultCellStyle = DataGridViewCellStyle25
        Me.vQtdItensAd.HeaderText = "Itens Adic."
        Me.vQtdItensAd.Name = "vQtdItensAd"
        Me.vQtdItensAd.ReadOnly = True
        Me.vQtdItensAd.Width = 80
        '
        'vTotalVendas
        '
        Me.vTotalVendas.DataPropertyName = "TotalVendas"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.vTotalVendas.DefaultCellStyle = DataGridViewCellStyle26
        Me.vTotalVendas.HeaderText = "Valor Total"
        Me.vTotalVendas.Name = "vTotalVendas"
        Me.vTotalVendas.ReadOnly = True
        Me.vTotalVendas.Width = 95
        '
        'vTotalItensAd
        '
        Me.vTotalItensAd.DataPropertyName = "TotalItensAd"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        Me.vTotalItensAd.DefaultCellStyle = DataGridViewCellStyle27
        Me.vTotalItensAd.HeaderText = "Valor Adic."
        Me.vTotalItensAd.Name = "vTotalItensAd"
        Me.vTotalItensAd.ReadOnly = True
        Me.vTotalItensAd.Width = 90
        '
        'vTicketMedio
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.vTicketMedio.DefaultCellStyle = DataGridViewCellStyle28
        Me.vTicketMedio.HeaderText = "Ticket Médio"
        Me.vTicketMedio.Name = "vTicketMedio"
        Me.vTicketMedio.ReadOnly = True
        Me.vTicketMedio.Width = 90
        '
        'vParticipacao
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.vParticipacao.DefaultCellStyle = DataGridViewCellStyle29
        Me.vParticipacao.HeaderText = "Geral %"
        Me.vParticipacao.Name = "vParticipacao"
        Me.vParticipacao.ReadOnly = True
        Me.vParticipacao.Width = 60
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.btnVoltarM)
        Me.TabPage6.Controls.Add(Me.btnFindMProd)
        Me.TabPage6.Controls.Add(Me.lblMProduto)
        Me.TabPage6.Controls.Add(Me.Panel4)
        Me.TabPage6.Controls.Add(Me.grdProdMes)
        Me.TabPage6.Location = New System.Drawing.Point(0, -4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(938, 429)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(21, 27)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label5.Size = New System.Drawing.Size(190, 34)
        Me.Label5.TabIndex = 4645
        Me.Label5.Text = "Mensal do Produto"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnVoltarM
        '
        Me.btnVoltarM.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoltarM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarM.FlatAppearance.BorderSize = 0
        Me.btnVoltarM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnVoltarM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoltarM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVoltarM.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnVoltarM.ForeColor = System.Drawing.Color.White
        Me.btnVoltarM.IconChar = FontAwesome.Sharp.IconChar.ArrowLeft
        Me.btnVoltarM.IconColor = System.Drawing.Color.White
        Me.btnVoltarM.IconSize = 24
        Me.btnVoltarM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoltarM.Location = New System.Drawing.Point(788, 78)
        Me.btnVoltarM.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoltarM.Name = "btnVoltarM"
        Me.btnVoltarM.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVoltarM.PN_BorderRadius = 4
        Me.btnVoltarM.PN_BorderSize = 1
        Me.btnVoltarM.PN_Checked = False
        Me.btnVoltarM.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVoltarM.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVoltarM.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVoltarM.PN_IsCheck = False
        Me.btnVoltarM.PN_Style = Nothing
        Me.btnVoltarM.Rotation = 0R
        Me.btnVoltarM.Size = New System.Drawing.Size(132, 38)
        Me.btnVoltarM.TabIndex = 4644
        Me.btnVoltarM.Text = "Voltar"
        Me.btnVoltarM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoltarM.UseVisualStyleBackColor = False
        '
        'btnFindMProd
        '
        Me.btnFindMProd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindMProd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindMProd.FlatAppearance.BorderSize = 0
        Me.btnFindMProd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindMProd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindMProd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindMProd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindMProd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindMProd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindMProd.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindMProd.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnFindMProd.IconSize = 24
        Me.btnFindMProd.Location = New System.Drawing.Point(859, 27)
        Me.btnFindMProd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindMProd.Name = "btnFindMProd"
        Me.btnFindMProd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindMProd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindMProd.PN_BorderRadius = 0
        Me.btnFindMProd.PN_BorderSize = 0
        Me.btnFindMProd.PN_Checked = False
        Me.btnFindMProd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindMProd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindMProd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindMProd.PN_IsCheck = False
        Me.btnFindMProd.PN_Style = Nothing
        Me.btnFindMProd.Rotation = 0R
        Me.btnFindMProd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindMProd.TabIndex = 4642
        Me.btnFindMProd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindMProd.UseVisualStyleBackColor = False
        Me.btnFindMProd.Visible = False
        '
        'lblMProduto
        '
        Me.lblMProduto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblMProduto.ForeColor = System.Drawing.Color.Black
        Me.lblMProduto.Location = New System.Drawing.Point(239, 37)
        Me.lblMProduto.Name = "lblMProduto"
        Me.lblMProduto.Size = New System.Drawing.Size(504, 24)
        Me.lblMProduto.TabIndex = 4641
        Me.lblMProduto.Text = "---"
        Me.lblMProduto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblQtdMes)
        Me.Panel4.Controls.Add(Me.lblValorTotalM)
        Me.Panel4.Location = New System.Drawing.Point(327, 392)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(396, 32)
        Me.Panel4.TabIndex = 4640
        '
        'lblQtdMes
        '
        Me.lblQtdMes.BackColor = System.Drawing.Color.Transparent
        Me.lblQtdMes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQtdMes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtdMes.ForeColor = System.Drawing.Color.DimGray
        Me.lblQtdMes.Location = New System.Drawing.Point(0, 0)
        Me.lblQtdMes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQtdMes.Name = "lblQtdMes"
        Me.lblQtdMes.Size = New System.Drawing.Size(355, 32)
        Me.lblQtdMes.TabIndex = 4629
        Me.lblQtdMes.Text = ".."
        Me.lblQtdMes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorTotalM
        '
        Me.lblValorTotalM.AutoSize = True
        Me.lblValorTotalM.BackColor = System.Drawing.Color.Transparent
        Me.lblValorTotalM.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblValorTotalM.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorTotalM.ForeColor = System.Drawing.Color.Black
        Me.lblValorTotalM.Location = New System.Drawing.Point(355, 0)
        Me.lblValorTotalM.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorTotalM.Name = "lblValorTotalM"
        Me.lblValorTotalM.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorTotalM.Size = New System.Drawing.Size(41, 26)
        Me.lblValorTotalM.TabIndex = 4628
        Me.lblValorTotalM.Text = "0,00"
        Me.lblValorTotalM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grdProdMes
        '
        Me.grdProdMes.AllowUserToAddRows = False
        Me.grdProdMes.AllowUserToOrderColumns = True
        Me.grdProdMes.AllowUserToResizeRows = False
        Me.grdProdMes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdProdMes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdProdMes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdProdMes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdMes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.grdProdMes.ColumnHeadersHeight = 35
        Me.grdProdMes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdProdMes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mData, Me.mQuantidade, Me.mValorTotal})
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdProdMes.DefaultCellStyle = DataGridViewCellStyle31
        Me.grdProdMes.EnableHeadersVisualStyles = False
        Me.grdProdMes.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdProdMes.Location = New System.Drawing.Point(198, 78)
        Me.grdProdMes.MultiSelect = False
        Me.grdProdMes.Name = "grdProdMes"
        Me.grdProdMes.ReadOnly = True
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProdMes.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.grdProdMes.RowHeadersVisible = False
        Me.grdProdMes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        Me.grdProdMes.RowsDefaultCellStyle = DataGridViewCellStyle33
        Me.grdProdMes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdProdMes.RowTemplate.Height = 28
        Me.grdProdMes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdProdMes.ShowEditingIcon = False
        Me.grdProdMes.Size = New System.Drawing.Size(545, 304)
        Me.grdProdMes.TabIndex = 4631
        '
        'mData
        '
        Me.mData.DataPropertyName = "AnoMes"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.mData.DefaultCellStyle = DataGridViewCellStyle34
        Me.mData.HeaderText = "Data"
        Me.mData.Name = "mData"
        Me.mData.ReadOnly = True
        Me.mData.Width = 200
        '
        'mQuantidade
        '
        Me.mQuantidade.DataPropertyName = "QtdVendasPM"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.mQuantidade.DefaultCellStyle = DataGridViewCellStyle35
        Me.mQuantidade.HeaderText = "Quantidade"
        Me.mQuantidade.Name = "mQuantidade"
        Me.mQuantidade.ReadOnly = True
        Me.mQuantidade.Width = 200
        '
        'mValorTotal
        '
        Me.mValorTotal.DataPropertyName = "TotalVendasPM"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.mValorTotal.DefaultCellStyle = DataGridViewCellStyle36
        Me.mValorTotal.HeaderText = "Total"
        Me.mValorTotal.Name = "mValorTotal"
        Me.mValorTotal.ReadOnly = True
        Me.mValorTotal.Width = 120
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.grdUsuarios)
        Me.TabPage7.Controls.Add(Me.Panel5)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.grdGUsuarios)
        Me.TabPage7.Location = New System.Drawing.Point(0, -4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(938, 429)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        '
        'grdUsuarios
        '
        Me.grdUsuarios.AllowUserToAddRows = False
        Me.grdUsuarios.AllowUserToOrderColumns = True
        Me.grdUsuarios.AllowUserToResizeRows = False
        Me.grdUsuarios.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdUsuarios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdUsuarios.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdUsuarios.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdUsuarios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.grdUsuarios.ColumnHeadersHeight = 35
        Me.grdUsuarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdUsuarios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdUsuarios.DefaultCellStyle = DataGridViewCellStyle38
        Me.grdUsuarios.EnableHeadersVisualStyles = False
        Me.grdUsuarios.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdUsuarios.Location = New System.Drawing.Point(200, 274)
        Me.grdUsuarios.MultiSelect = False
        Me.grdUsuarios.Name = "grdUsuarios"
        Me.grdUsuarios.ReadOnly = True
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdUsuarios.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.grdUsuarios.RowHeadersVisible = False
        Me.grdUsuarios.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Black
        Me.grdUsuarios.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.grdUsuarios.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdUsuarios.RowTemplate.Height = 28
        Me.grdUsuarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdUsuarios.ShowEditingIcon = False
        Me.grdUsuarios.Size = New System.Drawing.Size(520, 137)
        Me.grdUsuarios.TabIndex = 4643
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CodigoVendedor"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CodVendedor"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Usuario"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Usuário"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 360
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "QtdVendas"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle41.Format = "N0"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn3.HeaderText = "Operações"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "QtdItens"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N0"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn5.HeaderText = "Itens"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TotalVendas"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N2"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn6.HeaderText = "Valor Total"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 136
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(808, 105)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(59, 32)
        Me.Panel5.TabIndex = 4642
        Me.Panel5.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 32)
        Me.Label7.TabIndex = 4629
        Me.Label7.Text = ".."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(18, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label8.Size = New System.Drawing.Size(41, 26)
        Me.Label8.TabIndex = 4628
        Me.Label8.Text = "0,00"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(21, 27)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(182, 34)
        Me.Label9.TabIndex = 4641
        Me.Label9.Text = "Grupo de usuários"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdGUsuarios
        '
        Me.grdGUsuarios.AllowUserToAddRows = False
        Me.grdGUsuarios.AllowUserToOrderColumns = True
        Me.grdGUsuarios.AllowUserToResizeRows = False
        Me.grdGUsuarios.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdGUsuarios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdGUsuarios.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdGUsuarios.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdGUsuarios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.grdGUsuarios.ColumnHeadersHeight = 35
        Me.grdGUsuarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdGUsuarios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colguCodigo, Me.colguDescricao, Me.colguC, Me.DataGridViewTextBoxColumn4, Me.colguValorTotal})
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdGUsuarios.DefaultCellStyle = DataGridViewCellStyle45
        Me.grdGUsuarios.EnableHeadersVisualStyles = False
        Me.grdGUsuarios.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdGUsuarios.Location = New System.Drawing.Point(200, 78)
        Me.grdGUsuarios.MultiSelect = False
        Me.grdGUsuarios.Name = "grdGUsuarios"
        Me.grdGUsuarios.ReadOnly = True
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdGUsuarios.RowHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.grdGUsuarios.RowHeadersVisible = False
        Me.grdGUsuarios.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.Black
        Me.grdGUsuarios.RowsDefaultCellStyle = DataGridViewCellStyle47
        Me.grdGUsuarios.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdGUsuarios.RowTemplate.Height = 28
        Me.grdGUsuarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdGUsuarios.ShowEditingIcon = False
        Me.grdGUsuarios.Size = New System.Drawing.Size(520, 176)
        Me.grdGUsuarios.TabIndex = 4640
        '
        'colguCodigo
        '
        Me.colguCodigo.DataPropertyName = "Id"
        Me.colguCodigo.HeaderText = "CodVendedor"
        Me.colguCodigo.Name = "colguCodigo"
        Me.colguCodigo.ReadOnly = True
        Me.colguCodigo.Visible = False
        '
        'colguDescricao
        '
        Me.colguDescricao.DataPropertyName = "GrupoUso"
        Me.colguDescricao.HeaderText = "Grupo de usuários"
        Me.colguDescricao.Name = "colguDescricao"
        Me.colguDescricao.ReadOnly = True
        Me.colguDescricao.Width = 260
        '
        'colguC
        '
        Me.colguC.DataPropertyName = "QtdVendas"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle48.Format = "N0"
        Me.colguC.DefaultCellStyle = DataGridViewCellStyle48
        Me.colguC.HeaderText = "Operações"
        Me.colguC.Name = "colguC"
        Me.colguC.ReadOnly = True
        Me.colguC.Visible = False
        Me.colguC.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "QtdItens"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "N0"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn4.HeaderText = "Itens"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'colguValorTotal
        '
        Me.colguValorTotal.DataPropertyName = "TotalVendas"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "N2"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.colguValorTotal.DefaultCellStyle = DataGridViewCellStyle50
        Me.colguValorTotal.HeaderText = "Valor Total"
        Me.colguValorTotal.Name = "colguValorTotal"
        Me.colguValorTotal.ReadOnly = True
        Me.colguValorTotal.Width = 156
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage8.Controls.Add(Me.Panel6)
        Me.TabPage8.Controls.Add(Me.Label18)
        Me.TabPage8.Controls.Add(Me.grdPagamentos)
        Me.TabPage8.Location = New System.Drawing.Point(0, -4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(938, 429)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.lblTotalPagamentos)
        Me.Panel6.Location = New System.Drawing.Point(260, 379)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(396, 32)
        Me.Panel6.TabIndex = 4635
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(355, 32)
        Me.Label14.TabIndex = 4631
        Me.Label14.Text = ".."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalPagamentos
        '
        Me.lblTotalPagamentos.AutoSize = True
        Me.lblTotalPagamentos.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalPagamentos.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotalPagamentos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPagamentos.ForeColor = System.Drawing.Color.Black
        Me.lblTotalPagamentos.Location = New System.Drawing.Point(355, 0)
        Me.lblTotalPagamentos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalPagamentos.Name = "lblTotalPagamentos"
        Me.lblTotalPagamentos.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalPagamentos.Size = New System.Drawing.Size(41, 26)
        Me.lblTotalPagamentos.TabIndex = 4630
        Me.lblTotalPagamentos.Text = "0,00"
        Me.lblTotalPagamentos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
