Partial Class fEstoqueInv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentBaixas()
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
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdComparativo.AllowUserToAddRows = False
        Me.grdComparativo.AllowUserToOrderColumns = True
        Me.grdComparativo.AllowUserToResizeRows = False
        Me.grdComparativo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdComparativo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdComparativo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdComparativo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdComparativo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.grdComparativo.ColumnHeadersHeight = 35
        Me.grdComparativo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdComparativo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPCodigo, Me.colPDescricao, Me.colPUnidade, Me.colPQtdA, Me.colPCustoA, Me.colPQtdB, Me.colPCustoB, Me.colPQtdD, Me.colPCustoD, Me.colPStatus})
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdComparativo.DefaultCellStyle = DataGridViewCellStyle37
        Me.grdComparativo.EnableHeadersVisualStyles = False
        Me.grdComparativo.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdComparativo.Location = New System.Drawing.Point(29, 199)
        Me.grdComparativo.MultiSelect = False
        Me.grdComparativo.Name = "grdComparativo"
        Me.grdComparativo.ReadOnly = True
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdComparativo.RowHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.grdComparativo.RowHeadersVisible = False
        Me.grdComparativo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black
        Me.grdComparativo.RowsDefaultCellStyle = DataGridViewCellStyle39
        Me.grdComparativo.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdComparativo.RowTemplate.Height = 28
        Me.grdComparativo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdComparativo.ShowEditingIcon = False
        Me.grdComparativo.Size = New System.Drawing.Size(933, 343)
        Me.grdComparativo.TabIndex = 4651
        '
        'colPCodigo
        '
        Me.colPCodigo.DataPropertyName = "CodigoProduto"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colPCodigo.DefaultCellStyle = DataGridViewCellStyle40
        Me.colPCodigo.HeaderText = "Código"
        Me.colPCodigo.Name = "colPCodigo"
        Me.colPCodigo.ReadOnly = True
        '
        'colPDescricao
        '
        Me.colPDescricao.DataPropertyName = "DescricaoProduto"
        Me.colPDescricao.HeaderText = "Descrição"
        Me.colPDescricao.Name = "colPDescricao"
        Me.colPDescricao.ReadOnly = True
        Me.colPDescricao.Width = 170
        '
        'colPUnidade
        '
        Me.colPUnidade.DataPropertyName = "Unidade"
        Me.colPUnidade.HeaderText = "colPUnidade"
        Me.colPUnidade.Name = "colPUnidade"
        Me.colPUnidade.ReadOnly = True
        Me.colPUnidade.Visible = False
        '
        'colPQtdA
        '
        Me.colPQtdA.DataPropertyName = "EstoqueContado"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colPQtdA.DefaultCellStyle = DataGridViewCellStyle41
        Me.colPQtdA.HeaderText = "Quant. A"
        Me.colPQtdA.Name = "colPQtdA"
        Me.colPQtdA.ReadOnly = True
        Me.colPQtdA.Width = 120
        '
        'colPCustoA
        '
        Me.colPCustoA.DataPropertyName = "CustoTotal"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N2"
        Me.colPCustoA.DefaultCellStyle = DataGridViewCellStyle42
        Me.colPCustoA.HeaderText = "Custo A"
        Me.colPCustoA.Name = "colPCustoA"
        Me.colPCustoA.ReadOnly = True
        Me.colPCustoA.Width = 120
        '
        'colPQtdB
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colPQtdB.DefaultCellStyle = DataGridViewCellStyle43
        Me.colPQtdB.HeaderText = "Quant. B"
        Me.colPQtdB.Name = "colPQtdB"
        Me.colPQtdB.ReadOnly = True
        '
        'colPCustoB
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.colPCustoB.DefaultCellStyle = DataGridViewCellStyle44
        Me.colPCustoB.HeaderText = "Custo B"
        Me.colPCustoB.Name = "colPCustoB"
        Me.colPCustoB.ReadOnly = True
        '
        'colPQtdD
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N0"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.colPQtdD.DefaultCellStyle = DataGridViewCellStyle45
        Me.colPQtdD.HeaderText = "Quant. Dif."
        Me.colPQtdD.Name = "colPQtdD"
        Me.colPQtdD.ReadOnly = True
        '
        'colPCustoD
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "N2"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.colPCustoD.DefaultCellStyle = DataGridViewCellStyle46
        Me.colPCustoD.HeaderText = "Custo Dif."
        Me.colPCustoD.Name = "colPCustoD"
        Me.colPCustoD.ReadOnly = True
        '
        'colPStatus
        '
        Me.colPStatus.DataPropertyName = "TipoES"
        Me.colPStatus.HeaderText = "Status"
        Me.colPStatus.Name = "colPStatus"
        Me.colPStatus.ReadOnly = True
        Me.colPStatus.Visible = False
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
        Me.Label17.Size = New System.Drawing.Size(268, 34)
        Me.Label17.TabIndex = 4636
        Me.Label17.Text = "Comparativo de Inventários"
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
        Me.btnAtuNegativos.IconChar = FontAwesome.Sharp.IconChar.Refresh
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
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNegativos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.grdNegativos.ColumnHeadersHeight = 35
        Me.grdNegativos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdNegativos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.colNEstoque000001, Me.colNEstoque000002, Me.DataGridViewTextBoxColumn6})
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdNegativos.DefaultCellStyle = DataGridViewCellStyle48
        Me.grdNegativos.EnableHeadersVisualStyles = False
        Me.grdNegativos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdNegativos.Location = New System.Drawing.Point(35, 131)
        Me.grdNegativos.MultiSelect = False
        Me.grdNegativos.Name = "grdNegativos"
        Me.grdNegativos.ReadOnly = True
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNegativos.RowHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.grdNegativos.RowHeadersVisible = False
        Me.grdNegativos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.Black
        Me.grdNegativos.RowsDefaultCellStyle = DataGridViewCellStyle50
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
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Format = "N2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn3.HeaderText = "Preço Venda"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'colNEstoque000001
        '
        Me.colNEstoque000001.DataPropertyName = "EstQuantidade_000001"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colNEstoque000001.DefaultCellStyle = DataGridViewCellStyle52
        Me.colNEstoque000001.HeaderText = "Loja"
        Me.colNEstoque000001.Name = "colNEstoque000001"
        Me.colNEstoque000001.ReadOnly = True
        '
        'colNEstoque000002
        '
        Me.colNEstoque000002.DataPropertyName = "EstQuantidade_000002"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colNEstoque000002.DefaultCellStyle = DataGridViewCellStyle53
        Me.colNEstoque000002.HeaderText = "Depósito"
        Me.colNEstoque000002.Name = "colNEstoque000002"
        Me.colNEstoque000002.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "EstoqueTotal"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Format = "N"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle54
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
        Me.txtCodigoCliente.ReadOnly2 = False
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
        Me.txtEBCentroCusto.ReadOnly2 = False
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
        Me.txtEBPlanoContas.ReadOnly2 = False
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
        Me.txtBxComplemento.ReadOnly2 = False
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
        Me.PN_Text2.ReadOnly2 = False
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
        Me.PN_BtnFA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA2.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA2.ForeColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA2.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.PN_BtnFA2.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PN_BtnFA2.IconSize = 24
        Me.PN_BtnFA2.Location = New System.Drawing.Point(407, 143)
        Me.PN_BtnFA2.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA2.Name = "PN_BtnFA2"
        Me.PN_BtnFA2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.PN_BtnFA2.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.PN_BtnFA2.PN_BorderRadius = 0
        Me.PN_BtnFA2.PN_BorderSize = 0
        Me.PN_BtnFA2.PN_Checked = False
        Me.PN_BtnFA2.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA2.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA2.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.PN_BtnFA2.PN_IsCheck = False
        Me.PN_BtnFA2.PN_Style = Nothing
        Me.PN_BtnFA2.Rotation = 0R
        Me.PN_BtnFA2.Size = New System.Drawing.Size(30, 30)
        Me.PN_BtnFA2.TabIndex = 4667
        Me.PN_BtnFA2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA2.UseVisualStyleBackColor = False
        '
        'btnAtuBaixas
        '
        Me.btnAtuBaixas.BackColor = System.Drawing.Color.Transparent
        Me.btnAtuBaixas.FlatAppearance.BorderSize = 0
        Me.btnAtuBaixas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtuBaixas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtuBaixas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtuBaixas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtuBaixas.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtuBaixas.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuBaixas.IconChar = FontAwesome.Sharp.IconChar.Refresh
        Me.btnAtuBaixas.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAtuBaixas.IconSize = 35
        Me.btnAtuBaixas.Location = New System.Drawing.Point(916, 50)
        Me.btnAtuBaixas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtuBaixas.Name = "btnAtuBaixas"
        Me.btnAtuBaixas.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtuBaixas.PN_BorderRadius = 0
        Me.btnAtuBaixas.PN_BorderSize = 0
        Me.btnAtuBaixas.PN_Checked = False
        Me.btnAtuBaixas.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtuBaixas.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtuBaixas.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtuBaixas.PN_IsCheck = False
        Me.btnAtuBaixas.PN_Style = Nothing
        Me.btnAtuBaixas.Rotation = 0R
        Me.btnAtuBaixas.Size = New System.Drawing.Size(42, 42)
        Me.btnAtuBaixas.TabIndex = 4671
        Me.btnAtuBaixas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtuBaixas.UseVisualStyleBackColor = False
        '
        'dtBxDataFinal
        '
        Me.dtBxDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBxDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBxDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBxDataFinal.Location = New System.Drawing.Point(25, 127)
        Me.dtBxDataFinal.Name = "dtBxDataFinal"
        Me.dtBxDataFinal.ShowCheckBox = True
        Me.dtBxDataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtBxDataFinal.TabIndex = 4655
        Me.dtBxDataFinal.Tag = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(22, 77)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 15)
    End Sub

End Class
