Partial Class fProdutosCad
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentTituloMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fProdutosCad))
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
        Me.btnAPromocao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPromocao.PN_BorderRadius = 0
        Me.btnAPromocao.PN_BorderSize = 0
        Me.btnAPromocao.PN_Checked = False
        Me.btnAPromocao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAPromocao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAPromocao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAPromocao.PN_IsCheck = True
        Me.btnAPromocao.Rotation = 0R
        Me.btnAPromocao.Size = New System.Drawing.Size(188, 34)
        Me.btnAPromocao.TabIndex = 34
        Me.btnAPromocao.Text = "Promoção"
        Me.btnAPromocao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPromocao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPromocao.UseVisualStyleBackColor = False
        '
        'btnACadastro
        '
        Me.btnACadastro.BackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACadastro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACadastro.FlatAppearance.BorderSize = 0
        Me.btnACadastro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACadastro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACadastro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACadastro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACadastro.ForeColor = System.Drawing.Color.White
        Me.btnACadastro.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnACadastro.IconColor = System.Drawing.Color.White
        Me.btnACadastro.IconSize = 24
        Me.btnACadastro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.Location = New System.Drawing.Point(0, 42)
        Me.btnACadastro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACadastro.Name = "btnACadastro"
        Me.btnACadastro.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACadastro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACadastro.PN_BorderRadius = 0
        Me.btnACadastro.PN_BorderSize = 0
        Me.btnACadastro.PN_Checked = False
        Me.btnACadastro.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACadastro.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnACadastro.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACadastro.PN_IsCheck = True
        Me.btnACadastro.Rotation = 0R
        Me.btnACadastro.Size = New System.Drawing.Size(188, 34)
        Me.btnACadastro.TabIndex = 9
        Me.btnACadastro.Text = "Cadastro"
        Me.btnACadastro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACadastro.UseVisualStyleBackColor = False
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
        Me.btnMin.Rotation = 0R
        Me.btnMin.Size = New System.Drawing.Size(42, 58)
        Me.btnMin.TabIndex = 6
        Me.btnMin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMin.UseVisualStyleBackColor = False
        Me.btnMin.Visible = False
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
        Me.btnFechar.Rotation = 0R
        Me.btnFechar.Size = New System.Drawing.Size(54, 58)
        Me.btnFechar.TabIndex = 2
        Me.btnFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFechar.UseVisualStyleBackColor = False
        '
        'fProdutosCad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 540)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fProdutosCad"
        Me.Text = "Cadastro de Produtos"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdEstoque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.tabEstoque.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.tabTopo.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
