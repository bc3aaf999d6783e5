Partial Class fEstoqueInv
    Inherits System.Windows.Forms.Form

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentMenuLateral()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEstoqueInv))
        Me.Label29.TabIndex = 4656
        Me.Label29.Text = "Entre"
        Me.dtBxDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBxDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBxDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBxDataInicio.Location = New System.Drawing.Point(25, 95)
        Me.dtBxDataInicio.Name = "dtBxDataInicio"
        Me.dtBxDataInicio.ShowCheckBox = True
        Me.dtBxDataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtBxDataInicio.TabIndex = 4654
        Me.dtBxDataInicio.Tag = ""
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(20, 27)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label30.Size = New System.Drawing.Size(181, 34)
        Me.Label30.TabIndex = 4653
        Me.Label30.Text = "Baixas do Estoque"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdBaixas
        '
        Me.grdBaixas.AllowUserToAddRows = False
        Me.grdBaixas.AllowUserToOrderColumns = True
        Me.grdBaixas.AllowUserToResizeRows = False
        Me.grdBaixas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdBaixas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdBaixas.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdBaixas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle109.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdBaixas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle109
        Me.grdBaixas.ColumnHeadersHeight = 35
        Me.grdBaixas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdBaixas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colBxId, Me.colBxAlterado, Me.DataGridViewTextBoxColumn4, Me.colBxPC, Me.colBxClienteNome, Me.Column4, Me.cBxQuantidade, Me.cBxCusto, Me.cBxSubtotal, Me.colBxCC, Me.DataGridViewTextBoxColumn9, Me.Column1, Me.cBxLocal, Me.cBxCodLocal, Me.cIdMovEst})
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle110.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle110.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle110.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle110.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle110.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdBaixas.DefaultCellStyle = DataGridViewCellStyle110
        Me.grdBaixas.EnableHeadersVisualStyles = False
        Me.grdBaixas.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdBaixas.Location = New System.Drawing.Point(25, 201)
        Me.grdBaixas.MultiSelect = False
        Me.grdBaixas.Name = "grdBaixas"
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle111.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle111.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle111.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle111.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdBaixas.RowHeadersDefaultCellStyle = DataGridViewCellStyle111
        Me.grdBaixas.RowHeadersVisible = False
        Me.grdBaixas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle112.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle112.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle112.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle112.SelectionForeColor = System.Drawing.Color.Black
        Me.grdBaixas.RowsDefaultCellStyle = DataGridViewCellStyle112
        Me.grdBaixas.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdBaixas.RowTemplate.Height = 28
        Me.grdBaixas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdBaixas.ShowEditingIcon = False
        Me.grdBaixas.Size = New System.Drawing.Size(933, 304)
        Me.grdBaixas.TabIndex = 4652
        '
        'colBxId
        '
        Me.colBxId.DataPropertyName = "Id"
        Me.colBxId.HeaderText = "colBxId"
        Me.colBxId.Name = "colBxId"
        Me.colBxId.Visible = False
        '
        'colBxAlterado
        '
        Me.colBxAlterado.HeaderText = "colBxAlterado"
        Me.colBxAlterado.Name = "colBxAlterado"
        Me.colBxAlterado.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Data"
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle113
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data / Hora"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 160
        '
        'colBxPC
        '
        Me.colBxPC.DataPropertyName = "planocontas"
        Me.colBxPC.HeaderText = "Plano de Contas"
        Me.colBxPC.Name = "colBxPC"
        Me.colBxPC.Width = 165
        '
        'colBxClienteNome
        '
        Me.colBxClienteNome.DataPropertyName = "NomeParticipante"
        Me.colBxClienteNome.HeaderText = "Cliente"
        Me.colBxClienteNome.Name = "colBxClienteNome"
        Me.colBxClienteNome.Width = 165
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "Produto"
        Me.Column4.HeaderText = "Produto"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 140
        '
        'cBxQuantidade
        '
        Me.cBxQuantidade.DataPropertyName = "Quantidade"
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cBxQuantidade.DefaultCellStyle = DataGridViewCellStyle114
        Me.cBxQuantidade.HeaderText = "Quantidade"
        Me.cBxQuantidade.Name = "cBxQuantidade"
        Me.cBxQuantidade.ReadOnly = True
        Me.cBxQuantidade.Width = 80
        '
        'cBxCusto
        '
        Me.cBxCusto.DataPropertyName = "custoBaixa"
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle115.Format = "N2"
        Me.cBxCusto.DefaultCellStyle = DataGridViewCellStyle115
        Me.cBxCusto.HeaderText = "Custo"
        Me.cBxCusto.Name = "cBxCusto"
        Me.cBxCusto.ReadOnly = True
        '
        'cBxSubtotal
        '
        Me.cBxSubtotal.DataPropertyName = "Valor"
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle116.Format = "N2"
        Me.cBxSubtotal.DefaultCellStyle = DataGridViewCellStyle116
        Me.cBxSubtotal.HeaderText = "Subtotal"
        Me.cBxSubtotal.Name = "cBxSubtotal"
        '
        'colBxCC
        '
        Me.colBxCC.DataPropertyName = "centrocustodesc"
        Me.colBxCC.HeaderText = "Centro de Custo"
        Me.colBxCC.Name = "colBxCC"
        Me.colBxCC.Width = 165
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Complemento"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Complemento"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 250
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "CodigoProduto"
        Me.Column1.HeaderText = "Cód. Prod."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 120
        '
        'cBxLocal
        '
        Me.cBxLocal.DataPropertyName = "NomeLocal"
        Me.cBxLocal.HeaderText = "Local"
        Me.cBxLocal.Name = "cBxLocal"
        Me.cBxLocal.ReadOnly = True
        Me.cBxLocal.Width = 80
        '
        'cBxCodLocal
        '
        Me.cBxCodLocal.DataPropertyName = "BxLocal"
        Me.cBxCodLocal.HeaderText = "cBxCodLocal"
        Me.cBxCodLocal.Name = "cBxCodLocal"
        Me.cBxCodLocal.Visible = False
        '
        'cIdMovEst
        '
        Me.cIdMovEst.DataPropertyName = "IdMovEst"
        Me.cIdMovEst.HeaderText = "cIdMovEst"
        Me.cIdMovEst.Name = "cIdMovEst"
        Me.cIdMovEst.Visible = False
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAGerar)
        Me.pnlMenuL.Controls.Add(Me.btnANegativos)
        Me.pnlMenuL.Controls.Add(Me.btnAComparativo)
        Me.pnlMenuL.Controls.Add(Me.PN_BtnFA1)
        Me.pnlMenuL.Controls.Add(Me.btnABaixas)
        Me.pnlMenuL.Controls.Add(Me.btnAMinimo)
        Me.pnlMenuL.Controls.Add(Me.btnAEstoque)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 582)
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
        Me.btnAVendas.IconChar = CType(61562, FontAwesome.Sharp.IconChar)
        Me.btnAVendas.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAVendas.IconSize = 22
        Me.btnAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.Location = New System.Drawing.Point(0, 352)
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
        Me.btnAReceber.IconChar = CType(62781, FontAwesome.Sharp.IconChar)
        Me.btnAReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAReceber.IconSize = 22
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 322)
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
        Me.btnTitMenuH.IconChar = CType(62162, FontAwesome.Sharp.IconChar)
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 280)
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
        'btnAGerar
        '
        Me.btnAGerar.BackColor = System.Drawing.Color.Transparent
        Me.btnAGerar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAGerar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGerar.FlatAppearance.BorderSize = 0
        Me.btnAGerar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAGerar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGerar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAGerar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAGerar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAGerar.ForeColor = System.Drawing.Color.White
        Me.btnAGerar.IconChar = CType(61561, FontAwesome.Sharp.IconChar)
        Me.btnAGerar.IconColor = System.Drawing.Color.White
        Me.btnAGerar.IconSize = 24
        Me.btnAGerar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGerar.Location = New System.Drawing.Point(0, 246)
        Me.btnAGerar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAGerar.Name = "btnAGerar"
        Me.btnAGerar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAGerar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAGerar.PN_BorderRadius = 0
        Me.btnAGerar.PN_BorderSize = 0
        Me.btnAGerar.PN_Checked = False
        Me.btnAGerar.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGerar.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAGerar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAGerar.PN_IsCheck = True
        Me.btnAGerar.PN_Style = Nothing
        Me.btnAGerar.Rotation = 0R
        Me.btnAGerar.Size = New System.Drawing.Size(188, 34)
        Me.btnAGerar.TabIndex = 9
        Me.btnAGerar.Text = "Gerar"
        Me.btnAGerar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAGerar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAGerar.UseVisualStyleBackColor = False
        '
        'btnANegativos
        '
        Me.btnANegativos.BackColor = System.Drawing.Color.Transparent
        Me.btnANegativos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnANegativos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnANegativos.FlatAppearance.BorderSize = 0
        Me.btnANegativos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnANegativos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnANegativos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnANegativos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnANegativos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnANegativos.ForeColor = System.Drawing.Color.White
        Me.btnANegativos.IconChar = CType(61526, FontAwesome.Sharp.IconChar)
        Me.btnANegativos.IconColor = System.Drawing.Color.White
        Me.btnANegativos.IconSize = 24
        Me.btnANegativos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnANegativos.Location = New System.Drawing.Point(0, 212)
        Me.btnANegativos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnANegativos.Name = "btnANegativos"
        Me.btnANegativos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnANegativos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnANegativos.PN_BorderRadius = 0
        Me.btnANegativos.PN_BorderSize = 0
        Me.btnANegativos.PN_Checked = False
        Me.btnANegativos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnANegativos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnANegativos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnANegativos.PN_IsCheck = True
        Me.btnANegativos.PN_Style = Nothing
        Me.btnANegativos.Rotation = 0R
        Me.btnANegativos.Size = New System.Drawing.Size(188, 34)
        Me.btnANegativos.TabIndex = 44
        Me.btnANegativos.Text = "Negativos"
        Me.btnANegativos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnANegativos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnANegativos.UseVisualStyleBackColor = False
        Me.btnANegativos.Visible = False
        '
        'btnAComparativo
        '
        Me.btnAComparativo.BackColor = System.Drawing.Color.Transparent
        Me.btnAComparativo.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAComparativo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAComparativo.FlatAppearance.BorderSize = 0
        Me.btnAComparativo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAComparativo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAComparativo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAComparativo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAComparativo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAComparativo.ForeColor = System.Drawing.Color.White
        Me.btnAComparativo.IconChar = CType(62782, FontAwesome.Sharp.IconChar)
        Me.btnAComparativo.IconColor = System.Drawing.Color.White
        Me.btnAComparativo.IconSize = 24
        Me.btnAComparativo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAComparativo.Location = New System.Drawing.Point(0, 178)
        Me.btnAComparativo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAComparativo.Name = "btnAComparativo"
        Me.btnAComparativo.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAComparativo.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAComparativo.PN_BorderRadius = 0
        Me.btnAComparativo.PN_BorderSize = 0
        Me.btnAComparativo.PN_Checked = False
        Me.btnAComparativo.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAComparativo.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAComparativo.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAComparativo.PN_IsCheck = True
        Me.btnAComparativo.PN_Style = Nothing
        Me.btnAComparativo.Rotation = 0R
        Me.btnAComparativo.Size = New System.Drawing.Size(188, 34)
        Me.btnAComparativo.TabIndex = 10
        Me.btnAComparativo.Text = "Comparativo"
        Me.btnAComparativo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAComparativo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAComparativo.UseVisualStyleBackColor = False
        '
        'PN_BtnFA1
        '
        Me.PN_BtnFA1.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PN_BtnFA1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.PN_BtnFA1.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.PN_BtnFA1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.PN_BtnFA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA1.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA1.IconChar = CType(62568, FontAwesome.Sharp.IconChar)
        Me.PN_BtnFA1.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA1.IconSize = 24
        Me.PN_BtnFA1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PN_BtnFA1.Location = New System.Drawing.Point(0, 144)
        Me.PN_BtnFA1.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA1.Name = "PN_BtnFA1"
        Me.PN_BtnFA1.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.PN_BtnFA1.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA1.PN_BorderRadius = 0
        Me.PN_BtnFA1.PN_BorderSize = 0
        Me.PN_BtnFA1.PN_Checked = False
        Me.PN_BtnFA1.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.PN_BtnFA1.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.PN_BtnFA1.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA1.PN_IsCheck = True
        Me.PN_BtnFA1.PN_Style = Nothing
        Me.PN_BtnFA1.Rotation = 0R
        Me.PN_BtnFA1.Size = New System.Drawing.Size(188, 34)
        Me.PN_BtnFA1.TabIndex = 43
        Me.PN_BtnFA1.Text = "Inventários"
        Me.PN_BtnFA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PN_BtnFA1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA1.UseVisualStyleBackColor = False
        Me.PN_BtnFA1.Visible = False
        '
        'btnABaixas
        '
        Me.btnABaixas.BackColor = System.Drawing.Color.Transparent
        Me.btnABaixas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnABaixas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnABaixas.FlatAppearance.BorderSize = 0
        Me.btnABaixas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnABaixas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnABaixas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABaixas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnABaixas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABaixas.ForeColor = System.Drawing.Color.White
        Me.btnABaixas.IconChar = CType(61655, FontAwesome.Sharp.IconChar)
        Me.btnABaixas.IconColor = System.Drawing.Color.White
        Me.btnABaixas.IconSize = 24
        Me.btnABaixas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABaixas.Location = New System.Drawing.Point(0, 110)
        Me.btnABaixas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnABaixas.Name = "btnABaixas"
        Me.btnABaixas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnABaixas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnABaixas.PN_BorderRadius = 0
        Me.btnABaixas.PN_BorderSize = 0
        Me.btnABaixas.PN_Checked = False
        Me.btnABaixas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnABaixas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnABaixas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnABaixas.PN_IsCheck = True
        Me.btnABaixas.PN_Style = Nothing
        Me.btnABaixas.Rotation = 0R
        Me.btnABaixas.Size = New System.Drawing.Size(188, 34)
        Me.btnABaixas.TabIndex = 45
        Me.btnABaixas.Text = "Baixas"
        Me.btnABaixas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABaixas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnABaixas.UseVisualStyleBackColor = False
        Me.btnABaixas.Visible = False
        '
        'btnAMinimo
        '
        Me.btnAMinimo.BackColor = System.Drawing.Color.Transparent
        Me.btnAMinimo.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAMinimo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMinimo.FlatAppearance.BorderSize = 0
        Me.btnAMinimo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAMinimo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMinimo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAMinimo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAMinimo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAMinimo.ForeColor = System.Drawing.Color.White
        Me.btnAMinimo.IconChar = CType(62019, FontAwesome.Sharp.IconChar)
        Me.btnAMinimo.IconColor = System.Drawing.Color.White
        Me.btnAMinimo.IconSize = 24
        Me.btnAMinimo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMinimo.Location = New System.Drawing.Point(0, 76)
        Me.btnAMinimo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAMinimo.Name = "btnAMinimo"
        Me.btnAMinimo.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAMinimo.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAMinimo.PN_BorderRadius = 0
        Me.btnAMinimo.PN_BorderSize = 0
        Me.btnAMinimo.PN_Checked = False
        Me.btnAMinimo.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMinimo.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMinimo.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAMinimo.PN_IsCheck = True
        Me.btnAMinimo.PN_Style = Nothing
        Me.btnAMinimo.Rotation = 270R
        Me.btnAMinimo.Size = New System.Drawing.Size(188, 34)
        Me.btnAMinimo.TabIndex = 41
        Me.btnAMinimo.Text = "Mínimo"
        Me.btnAMinimo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMinimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAMinimo.UseVisualStyleBackColor = False
        Me.btnAMinimo.Visible = False
        '
        'btnAEstoque
        '
        Me.btnAEstoque.BackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEstoque.FlatAppearance.BorderSize = 0
        Me.btnAEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAEstoque.ForeColor = System.Drawing.Color.White
        Me.btnAEstoque.IconChar = CType(62568, FontAwesome.Sharp.IconChar)
        Me.btnAEstoque.IconColor = System.Drawing.Color.White
        Me.btnAEstoque.IconSize = 24
        Me.btnAEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEstoque.Location = New System.Drawing.Point(0, 42)
        Me.btnAEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAEstoque.Name = "btnAEstoque"
        Me.btnAEstoque.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEstoque.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEstoque.PN_BorderRadius = 0
        Me.btnAEstoque.PN_BorderSize = 0
        Me.btnAEstoque.PN_Checked = False
        Me.btnAEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEstoque.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAEstoque.PN_IsCheck = True
        Me.btnAEstoque.PN_Style = Nothing
        Me.btnAEstoque.Rotation = 0R
        Me.btnAEstoque.Size = New System.Drawing.Size(188, 34)
        Me.btnAEstoque.TabIndex = 42
        Me.btnAEstoque.Text = "Inventários"
        Me.btnAEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEstoque.UseVisualStyleBackColor = False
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
        Me.btnMFechar.IconChar = CType(61453, FontAwesome.Sharp.IconChar)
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
        Me.btnTitMenuL.IconChar = CType(61762, FontAwesome.Sharp.IconChar)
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
        Me.pnlBorda.Size = New System.Drawing.Size(997, 582)
        Me.pnlBorda.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(366, 79)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 15)
        Me.Label12.TabIndex = 4675
        Me.Label12.Text = "De hoje para trás"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(593, 79)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 15)
        Me.Label13.TabIndex = 4677
        Me.Label13.Text = "Cadastro Produtos"
        '
        'PN_BtnFA4
        '
        Me.PN_BtnFA4.BackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA4.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA4.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.PN_BtnFA4.IconChar = CType(61473, FontAwesome.Sharp.IconChar)
        Me.PN_BtnFA4.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PN_BtnFA4.IconSize = 35
        Me.PN_BtnFA4.Location = New System.Drawing.Point(621, 98)
        Me.PN_BtnFA4.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA4.Name = "PN_BtnFA4"
        Me.PN_BtnFA4.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.PN_BtnFA4.PN_BorderRadius = 0
        Me.PN_BtnFA4.PN_BorderSize = 0
        Me.PN_BtnFA4.PN_Checked = False
        Me.PN_BtnFA4.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA4.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA4.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PN_BtnFA4.PN_IsCheck = False
        Me.PN_BtnFA4.PN_Style = Nothing
        Me.PN_BtnFA4.Rotation = 0R
        Me.PN_BtnFA4.Size = New System.Drawing.Size(42, 42)
        Me.PN_BtnFA4.TabIndex = 4676
        Me.PN_BtnFA4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA4.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkGray
        Me.Label43.Location = New System.Drawing.Point(702, 79)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 15)
        Me.Label43.TabIndex = 4679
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
        Me.cboCusto.Location = New System.Drawing.Point(705, 97)
        Me.cboCusto.Margin = New System.Windows.Forms.Padding(2)
        Me.cboCusto.Name = "cboCusto"
        Me.cboCusto.Size = New System.Drawing.Size(139, 25)
        Me.cboCusto.TabIndex = 4678
        '
        'fEstoqueInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 640)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fEstoqueInv"
        Me.Text = "Consulta Estoque"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlTitulo.PerformLayout()
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdInventarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.grdMovimentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.grdComparativo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.grdNegativos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.grdBaixas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
