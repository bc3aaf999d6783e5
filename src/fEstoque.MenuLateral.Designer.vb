Partial Class fEstoque
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentMenuLateral()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEstoque))
        Me.btnANegativos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnANegativos.ForeColor = System.Drawing.Color.White
        Me.btnANegativos.IconChar = FontAwesome.Sharp.IconChar.MinusCircle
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
        '
        'btnAPromo
        '
        Me.btnAPromo.BackColor = System.Drawing.Color.Transparent
        Me.btnAPromo.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPromo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPromo.FlatAppearance.BorderSize = 0
        Me.btnAPromo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAPromo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPromo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPromo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPromo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPromo.ForeColor = System.Drawing.Color.White
        Me.btnAPromo.IconChar = FontAwesome.Sharp.IconChar.Tag
        Me.btnAPromo.IconColor = System.Drawing.Color.White
        Me.btnAPromo.IconSize = 24
        Me.btnAPromo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPromo.Location = New System.Drawing.Point(0, 178)
        Me.btnAPromo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPromo.Name = "btnAPromo"
        Me.btnAPromo.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPromo.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPromo.PN_BorderRadius = 0
        Me.btnAPromo.PN_BorderSize = 0
        Me.btnAPromo.PN_Checked = False
        Me.btnAPromo.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPromo.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPromo.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAPromo.PN_IsCheck = True
        Me.btnAPromo.PN_Style = Nothing
        Me.btnAPromo.Rotation = 0R
        Me.btnAPromo.Size = New System.Drawing.Size(188, 34)
        Me.btnAPromo.TabIndex = 10
        Me.btnAPromo.Text = "Promoções"
        Me.btnAPromo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPromo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPromo.UseVisualStyleBackColor = False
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
        Me.btnABaixas.IconChar = FontAwesome.Sharp.IconChar.CaretDown
        Me.btnABaixas.IconColor = System.Drawing.Color.White
        Me.btnABaixas.IconSize = 24
        Me.btnABaixas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABaixas.Location = New System.Drawing.Point(0, 144)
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
        '
        'btnAMovimentacao
        '
        Me.btnAMovimentacao.BackColor = System.Drawing.Color.Transparent
        Me.btnAMovimentacao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAMovimentacao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMovimentacao.FlatAppearance.BorderSize = 0
        Me.btnAMovimentacao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAMovimentacao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMovimentacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAMovimentacao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAMovimentacao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAMovimentacao.ForeColor = System.Drawing.Color.White
        Me.btnAMovimentacao.IconChar = FontAwesome.Sharp.IconChar.Retweet
        Me.btnAMovimentacao.IconColor = System.Drawing.Color.White
        Me.btnAMovimentacao.IconSize = 24
        Me.btnAMovimentacao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMovimentacao.Location = New System.Drawing.Point(0, 110)
        Me.btnAMovimentacao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAMovimentacao.Name = "btnAMovimentacao"
        Me.btnAMovimentacao.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAMovimentacao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAMovimentacao.PN_BorderRadius = 0
        Me.btnAMovimentacao.PN_BorderSize = 0
        Me.btnAMovimentacao.PN_Checked = False
        Me.btnAMovimentacao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMovimentacao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMovimentacao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAMovimentacao.PN_IsCheck = True
        Me.btnAMovimentacao.PN_Style = Nothing
        Me.btnAMovimentacao.Rotation = 0R
        Me.btnAMovimentacao.Size = New System.Drawing.Size(188, 34)
        Me.btnAMovimentacao.TabIndex = 9
        Me.btnAMovimentacao.Text = "Movimentações"
        Me.btnAMovimentacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMovimentacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAMovimentacao.UseVisualStyleBackColor = False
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
        Me.btnAMinimo.IconChar = FontAwesome.Sharp.IconChar.BatteryQuarter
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
        Me.btnAMinimo.Rotation = 270.0R
        Me.btnAMinimo.Size = New System.Drawing.Size(188, 34)
        Me.btnAMinimo.TabIndex = 41
        Me.btnAMinimo.Text = "Mínimo"
        Me.btnAMinimo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMinimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAMinimo.UseVisualStyleBackColor = False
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
        Me.btnAEstoque.IconChar = FontAwesome.Sharp.IconChar.Boxes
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
        Me.btnAEstoque.Text = "Estoque Atual"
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
        'chkEstoqueSubgrupos
        '
        Me.chkEstoqueSubgrupos.AutoSize = True
        Me.chkEstoqueSubgrupos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEstoqueSubgrupos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEstoqueSubgrupos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.chkEstoqueSubgrupos.Location = New System.Drawing.Point(48, 249)
        Me.chkEstoqueSubgrupos.Margin = New System.Windows.Forms.Padding(2)
        Me.chkEstoqueSubgrupos.Name = "chkEstoqueSubgrupos"
        Me.chkEstoqueSubgrupos.Size = New System.Drawing.Size(187, 25)
        Me.chkEstoqueSubgrupos.TabIndex = 4667
        Me.chkEstoqueSubgrupos.Text = "Mostrar por subgrupos"
        Me.chkEstoqueSubgrupos.UseVisualStyleBackColor = True
        '
        'fEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 640)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fEstoque"
        Me.Text = "Consulta Estoque"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.tabEstoque.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.grdEstoque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.grdEDetalhado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.tabMin.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.grdMinimos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.grdMovimentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.grdPromocoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.grdNegativos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.grdBaixas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.grdParados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
