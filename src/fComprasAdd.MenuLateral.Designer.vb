Partial Class fComprasAdd
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentMenuLateral()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fComprasAdd))
        '
        'btnTitMenuH
        '
        btnTitMenuH.BackColor = Color.Transparent
        btnTitMenuH.Dock = DockStyle.Top
        btnTitMenuH.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        btnTitMenuH.FlatAppearance.BorderSize = 0
        btnTitMenuH.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnTitMenuH.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnTitMenuH.FlatStyle = FlatStyle.Flat
        btnTitMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnTitMenuH.Font = New System.Drawing.Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnTitMenuH.ForeColor = Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.WindowRestore
        btnTitMenuH.IconColor = Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        btnTitMenuH.IconSize = 28
        btnTitMenuH.ImageAlign = ContentAlignment.MiddleLeft
        btnTitMenuH.Location = New System.Drawing.Point(0, 178)
        btnTitMenuH.Margin = New Padding(0)
        btnTitMenuH.Name = "btnTitMenuH"
        btnTitMenuH.Rotation = 0R
        btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        btnTitMenuH.TabIndex = 29
        btnTitMenuH.Text = "Atalhos"
        btnTitMenuH.TextImageRelation = TextImageRelation.ImageBeforeText
        btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnAResumo
        '
        btnAResumo.BackColor = Color.Transparent
        btnAResumo.Dock = DockStyle.Top
        btnAResumo.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        btnAResumo.FlatAppearance.BorderSize = 0
        btnAResumo.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAResumo.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAResumo.FlatStyle = FlatStyle.Flat
        btnAResumo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAResumo.Font = New System.Drawing.Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnAResumo.ForeColor = Color.White
        btnAResumo.IconChar = FontAwesome.Sharp.IconChar.ListAlt
        btnAResumo.IconColor = Color.White
        btnAResumo.IconSize = 24
        btnAResumo.ImageAlign = ContentAlignment.MiddleLeft
        btnAResumo.Location = New System.Drawing.Point(0, 144)
        btnAResumo.Margin = New Padding(0)
        btnAResumo.Name = "btnAResumo"
        btnAResumo.Padding = New Padding(24, 0, 0, 0)
        btnAResumo.PN_BorderBackColor = Color.Transparent
        btnAResumo.PN_BorderRadius = 0
        btnAResumo.PN_BorderSize = 0
        btnAResumo.PN_Checked = False
        btnAResumo.PN_ColorChecked = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAResumo.PN_ColorCheckedHover = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAResumo.PN_IconColorHover = Color.Empty
        btnAResumo.PN_IsCheck = True
        btnAResumo.PN_Style = PN_ButtonImage.None
        btnAResumo.Rotation = 0R
        btnAResumo.Size = New System.Drawing.Size(188, 34)
        btnAResumo.TabIndex = 42
        btnAResumo.Text = "Resumo"
        btnAResumo.TextAlign = ContentAlignment.MiddleLeft
        btnAResumo.TextImageRelation = TextImageRelation.ImageBeforeText
        btnAResumo.UseVisualStyleBackColor = False
        '
        'btnAPrecoVenda
        '
        btnAPrecoVenda.BackColor = Color.Transparent
        btnAPrecoVenda.Dock = DockStyle.Top
        btnAPrecoVenda.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        btnAPrecoVenda.FlatAppearance.BorderSize = 0
        btnAPrecoVenda.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAPrecoVenda.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAPrecoVenda.FlatStyle = FlatStyle.Flat
        btnAPrecoVenda.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAPrecoVenda.Font = New System.Drawing.Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnAPrecoVenda.ForeColor = Color.White
        btnAPrecoVenda.IconChar = FontAwesome.Sharp.IconChar.Tags
        btnAPrecoVenda.IconColor = Color.White
        btnAPrecoVenda.IconSize = 24
        btnAPrecoVenda.ImageAlign = ContentAlignment.MiddleLeft
        btnAPrecoVenda.Location = New System.Drawing.Point(0, 110)
        btnAPrecoVenda.Margin = New Padding(0)
        btnAPrecoVenda.Name = "btnAPrecoVenda"
        btnAPrecoVenda.Padding = New Padding(24, 0, 0, 0)
        btnAPrecoVenda.PN_BorderBackColor = Color.Transparent
        btnAPrecoVenda.PN_BorderRadius = 0
        btnAPrecoVenda.PN_BorderSize = 0
        btnAPrecoVenda.PN_Checked = False
        btnAPrecoVenda.PN_ColorChecked = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAPrecoVenda.PN_ColorCheckedHover = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAPrecoVenda.PN_IconColorHover = Color.Empty
        btnAPrecoVenda.PN_IsCheck = True
        btnAPrecoVenda.PN_Style = PN_ButtonImage.None
        btnAPrecoVenda.Rotation = 0R
        btnAPrecoVenda.Size = New System.Drawing.Size(188, 34)
        btnAPrecoVenda.TabIndex = 41
        btnAPrecoVenda.Text = "Preço Venda"
        btnAPrecoVenda.TextAlign = ContentAlignment.MiddleLeft
        btnAPrecoVenda.TextImageRelation = TextImageRelation.ImageBeforeText
        btnAPrecoVenda.UseVisualStyleBackColor = False
        '
        'btnMFechar
        '
        btnMFechar.Anchor = CType((AnchorStyles.Top Or AnchorStyles.Right), AnchorStyles)
        btnMFechar.BackColor = Color.Transparent
        btnMFechar.FlatAppearance.BorderSize = 0
        btnMFechar.FlatAppearance.MouseDownBackColor = Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(196, Byte), Integer))
        btnMFechar.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(196, Byte), Integer))
        btnMFechar.FlatStyle = FlatStyle.Flat
        btnMFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnMFechar.Font = New System.Drawing.Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnMFechar.ForeColor = Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        btnMFechar.IconChar = FontAwesome.Sharp.IconChar.Times
        btnMFechar.IconColor = Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        btnMFechar.IconSize = 24
        btnMFechar.Location = New System.Drawing.Point(148, 6)
        btnMFechar.Margin = New Padding(0)
        btnMFechar.Name = "btnMFechar"
        btnMFechar.Padding = New Padding(0, 4, 0, 0)
        btnMFechar.PN_BorderBackColor = Color.Transparent
        btnMFechar.PN_BorderRadius = 0
        btnMFechar.PN_BorderSize = 0
        btnMFechar.PN_Checked = False
        btnMFechar.PN_ColorChecked = Color.Empty
        btnMFechar.PN_ColorCheckedHover = Color.Empty
        btnMFechar.PN_IconColorHover = Color.DarkOrange
        btnMFechar.PN_IsCheck = False
        btnMFechar.PN_Style = PN_ButtonImage.None
        btnMFechar.Rotation = 0R
        btnMFechar.Size = New System.Drawing.Size(30, 30)
        btnMFechar.TabIndex = 28
        btnMFechar.TextImageRelation = TextImageRelation.ImageBeforeText
        btnMFechar.UseVisualStyleBackColor = False
        btnMFechar.Visible = False
        '
        'btnAProdutos
        '
        btnAProdutos.BackColor = Color.Transparent
        btnAProdutos.Dock = DockStyle.Top
        btnAProdutos.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        btnAProdutos.FlatAppearance.BorderSize = 0
        btnAProdutos.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAProdutos.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAProdutos.FlatStyle = FlatStyle.Flat
        btnAProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAProdutos.Font = New System.Drawing.Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnAProdutos.ForeColor = Color.White
        btnAProdutos.IconChar = FontAwesome.Sharp.IconChar.Boxes
        btnAProdutos.IconColor = Color.White
        btnAProdutos.IconSize = 24
        btnAProdutos.ImageAlign = ContentAlignment.MiddleLeft
        btnAProdutos.Location = New System.Drawing.Point(0, 76)
        btnAProdutos.Margin = New Padding(0)
        btnAProdutos.Name = "btnAProdutos"
        btnAProdutos.Padding = New Padding(24, 0, 0, 0)
        btnAProdutos.PN_BorderBackColor = Color.Transparent
        btnAProdutos.PN_BorderRadius = 0
        btnAProdutos.PN_BorderSize = 0
        btnAProdutos.PN_Checked = False
        btnAProdutos.PN_ColorChecked = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAProdutos.PN_ColorCheckedHover = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAProdutos.PN_IconColorHover = Color.Empty
        btnAProdutos.PN_IsCheck = True
        btnAProdutos.PN_Style = PN_ButtonImage.None
        btnAProdutos.Rotation = 0R
        btnAProdutos.Size = New System.Drawing.Size(188, 34)
        btnAProdutos.TabIndex = 10
        btnAProdutos.Text = "Produtos"
        btnAProdutos.TextAlign = ContentAlignment.MiddleLeft
        btnAProdutos.TextImageRelation = TextImageRelation.ImageBeforeText
        btnAProdutos.UseVisualStyleBackColor = False
        '
        'btnAInicio
        '
        btnAInicio.BackColor = Color.Transparent
        btnAInicio.Dock = DockStyle.Top
        btnAInicio.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        btnAInicio.FlatAppearance.BorderSize = 0
        btnAInicio.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnAInicio.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAInicio.FlatStyle = FlatStyle.Flat
        btnAInicio.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnAInicio.Font = New System.Drawing.Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnAInicio.ForeColor = Color.White
        btnAInicio.IconChar = FontAwesome.Sharp.IconChar.Edit
        btnAInicio.IconColor = Color.White
        btnAInicio.IconSize = 24
        btnAInicio.ImageAlign = ContentAlignment.MiddleLeft
        btnAInicio.Location = New System.Drawing.Point(0, 42)
        btnAInicio.Margin = New Padding(0)
        btnAInicio.Name = "btnAInicio"
        btnAInicio.Padding = New Padding(24, 0, 0, 0)
        btnAInicio.PN_BorderBackColor = Color.Transparent
        btnAInicio.PN_BorderRadius = 0
        btnAInicio.PN_BorderSize = 0
        btnAInicio.PN_Checked = False
        btnAInicio.PN_ColorChecked = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAInicio.PN_ColorCheckedHover = Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        btnAInicio.PN_IconColorHover = Color.Empty
        btnAInicio.PN_IsCheck = True
        btnAInicio.PN_Style = PN_ButtonImage.None
        btnAInicio.Rotation = 0R
        btnAInicio.Size = New System.Drawing.Size(188, 34)
        btnAInicio.TabIndex = 9
        btnAInicio.Text = "Introdução XML"
        btnAInicio.TextAlign = ContentAlignment.MiddleLeft
        btnAInicio.TextImageRelation = TextImageRelation.ImageBeforeText
        btnAInicio.UseVisualStyleBackColor = False
        '
        'btnTitMenuL
        '
        btnTitMenuL.BackColor = Color.Transparent
        btnTitMenuL.Dock = DockStyle.Top
        btnTitMenuL.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        btnTitMenuL.FlatAppearance.BorderSize = 0
        btnTitMenuL.FlatAppearance.MouseDownBackColor = Color.Transparent
        btnTitMenuL.FlatAppearance.MouseOverBackColor = Color.Transparent
        btnTitMenuL.FlatStyle = FlatStyle.Flat
        btnTitMenuL.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnTitMenuL.Font = New System.Drawing.Font("Segoe UI", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnTitMenuL.ForeColor = Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        btnTitMenuL.IconChar = FontAwesome.Sharp.IconChar.EllipsisV
        btnTitMenuL.IconColor = Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        btnTitMenuL.IconSize = 28
        btnTitMenuL.ImageAlign = ContentAlignment.MiddleLeft
        btnTitMenuL.Location = New System.Drawing.Point(0, 0)
        btnTitMenuL.Margin = New Padding(0)
        btnTitMenuL.Name = "btnTitMenuL"
        btnTitMenuL.Rotation = 0R
        btnTitMenuL.Size = New System.Drawing.Size(188, 42)
        btnTitMenuL.TabIndex = 20
        btnTitMenuL.Text = "Abas"
        btnTitMenuL.TextImageRelation = TextImageRelation.ImageBeforeText
        btnTitMenuL.UseVisualStyleBackColor = False
        '
        'pnlBorda
        '
        pnlBorda.BackColor = Color.Silver
        pnlBorda.Controls.Add(pnlBody)
        pnlBorda.Dock = DockStyle.Fill
        pnlBorda.Location = New System.Drawing.Point(188, 58)
        pnlBorda.Name = "pnlBorda"
        pnlBorda.Padding = New Padding(1)
        pnlBorda.Size = New System.Drawing.Size(910, 506)
        pnlBorda.TabIndex = 11
        '
        'fComprasAdd
        '
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(1098, 564)
        Controls.Add(pnlBorda)
        Controls.Add(pnlMenuL)
        Controls.Add(pnlTitulo)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "fComprasAdd"
        Text = "Lançamento de Compras"
        pnlTitulo.ResumeLayout(False)
        pnlBody.ResumeLayout(False)
        tabAbas.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage1.PerformLayout()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        pnlST.ResumeLayout(False)
        pnlST.PerformLayout()
        tabProd.ResumeLayout(False)
        TabPage5.ResumeLayout(False)
        TabPage5.PerformLayout()
        CType(grdProdutos, ComponentModel.ISupportInitialize).EndInit()
        pnlConcluidoB.ResumeLayout(False)
        TabPage6.ResumeLayout(False)
        TabPage6.PerformLayout()
        CType(grdTributacao, ComponentModel.ISupportInitialize).EndInit()
        pnlConcluidoT.ResumeLayout(False)
        pnlConcluidoT.PerformLayout()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        CType(grdPrecoVenda, ComponentModel.ISupportInitialize).EndInit()
        pnlConcluidoF.ResumeLayout(False)
        pnlConcluidoF.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        CType(grdVencimentos, ComponentModel.ISupportInitialize).EndInit()
        pnlMenuL.ResumeLayout(False)
        pnlBorda.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

End Class
