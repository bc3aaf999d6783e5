Partial Class fProdutosCad
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentEstoqueCorrecao()
        Me.btnFindNCM.Name = "btnFindNCM"
        Me.btnFindNCM.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindNCM.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindNCM.PN_BorderRadius = 0
        Me.btnFindNCM.PN_BorderSize = 0
        Me.btnFindNCM.PN_Checked = False
        Me.btnFindNCM.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindNCM.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindNCM.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindNCM.PN_IsCheck = False
        Me.btnFindNCM.Rotation = 0R
        Me.btnFindNCM.Size = New System.Drawing.Size(30, 30)
        Me.btnFindNCM.TabIndex = 182
        Me.btnFindNCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindNCM, "{F1}")
        Me.btnFindNCM.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(28, 138)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 15)
        Me.Label6.TabIndex = 176
        Me.Label6.Text = "Observação"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(28, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 15)
        Me.Label10.TabIndex = 185
        Me.Label10.Text = "Grupo Interno"
        '
        'txtObservacao
        '
        Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacao.Location = New System.Drawing.Point(30, 156)
        Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtObservacao.MaxLength = 32767
        Me.txtObservacao.MultiLineScroll = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.Password = False
        Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtObservacao.PNFormato = PN_Text.TextFormato.PString
        Me.txtObservacao.Size = New System.Drawing.Size(294, 75)
        Me.txtObservacao.TabIndex = 9
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'btnFindM
        '
        Me.btnFindM.BackColor = System.Drawing.Color.Transparent
        Me.btnFindM.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindM.FlatAppearance.BorderSize = 0
        Me.btnFindM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindM.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindM.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindM.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindM.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindM.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindM.IconSize = 24
        Me.btnFindM.Location = New System.Drawing.Point(570, 12)
        Me.btnFindM.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindM.Name = "btnFindM"
        Me.btnFindM.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindM.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindM.PN_BorderRadius = 0
        Me.btnFindM.PN_BorderSize = 0
        Me.btnFindM.PN_Checked = False
        Me.btnFindM.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindM.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindM.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindM.PN_IsCheck = False
        Me.btnFindM.Rotation = 0R
        Me.btnFindM.Size = New System.Drawing.Size(30, 30)
        Me.btnFindM.TabIndex = 191
        Me.btnFindM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindM, "{F1}")
        Me.btnFindM.UseVisualStyleBackColor = False
        '
        'lblGrupo
        '
        Me.lblGrupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblGrupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGrupo.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblGrupo.ForeColor = System.Drawing.Color.Black
        Me.lblGrupo.Location = New System.Drawing.Point(92, 17)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(199, 24)
        Me.lblGrupo.TabIndex = 186
        Me.lblGrupo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindGI
        '
        Me.btnFindGI.BackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindGI.FlatAppearance.BorderSize = 0
        Me.btnFindGI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindGI.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindGI.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindGI.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindGI.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindGI.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindGI.IconSize = 24
        Me.btnFindGI.Location = New System.Drawing.Point(294, 10)
        Me.btnFindGI.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindGI.Name = "btnFindGI"
        Me.btnFindGI.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindGI.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindGI.PN_BorderRadius = 0
        Me.btnFindGI.PN_BorderSize = 0
        Me.btnFindGI.PN_Checked = False
        Me.btnFindGI.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindGI.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindGI.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindGI.PN_IsCheck = False
        Me.btnFindGI.Rotation = 0R
        Me.btnFindGI.Size = New System.Drawing.Size(30, 30)
        Me.btnFindGI.TabIndex = 187
        Me.btnFindGI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindGI, "{F1}")
        Me.btnFindGI.UseVisualStyleBackColor = False
        '
        'lblFabricante
        '
        Me.lblFabricante.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblFabricante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFabricante.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblFabricante.ForeColor = System.Drawing.Color.Black
        Me.lblFabricante.Location = New System.Drawing.Point(424, 17)
        Me.lblFabricante.Name = "lblFabricante"
        Me.lblFabricante.Size = New System.Drawing.Size(145, 24)
        Me.lblFabricante.TabIndex = 190
        Me.lblFabricante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFabricante
        '
        Me.txtFabricante.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFabricante.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFabricante.Location = New System.Drawing.Point(364, 17)
        Me.txtFabricante.Margin = New System.Windows.Forms.Padding(6)
        Me.txtFabricante.MaxLength = 32767
        Me.txtFabricante.MultiLineScroll = False
        Me.txtFabricante.Name = "txtFabricante"
        Me.txtFabricante.Password = False
        Me.txtFabricante.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtFabricante.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtFabricante.PNFormato = PN_Text.TextFormato.PString
        Me.txtFabricante.Size = New System.Drawing.Size(59, 24)
        Me.txtFabricante.TabIndex = 6
        Me.txtFabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(362, 1)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(177, 15)
        Me.Label12.TabIndex = 189
        Me.Label12.Text = "Fabricante / Marca / Fornecedor"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.btnDetEstoque)
        Me.TabPage2.Controls.Add(Me.btnBaixar)
        Me.TabPage2.Controls.Add(Me.btnETransferir)
        Me.TabPage2.Controls.Add(Me.btnEAlteracao)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.tabEstoque)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(804, 304)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'btnDetEstoque
        '
        Me.btnDetEstoque.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.btnDetEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnDetEstoque.FlatAppearance.BorderSize = 0
        Me.btnDetEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnDetEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnDetEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDetEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetEstoque.ForeColor = System.Drawing.Color.White
        Me.btnDetEstoque.IconChar = FontAwesome.Sharp.IconChar.List
        Me.btnDetEstoque.IconColor = System.Drawing.Color.White
        Me.btnDetEstoque.IconSize = 24
        Me.btnDetEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDetEstoque.Location = New System.Drawing.Point(528, 19)
        Me.btnDetEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDetEstoque.Name = "btnDetEstoque"
        Me.btnDetEstoque.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnDetEstoque.PN_BorderRadius = 4
        Me.btnDetEstoque.PN_BorderSize = 1
        Me.btnDetEstoque.PN_Checked = False
        Me.btnDetEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDetEstoque.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnDetEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnDetEstoque.PN_IsCheck = True
        Me.btnDetEstoque.Rotation = 0R
        Me.btnDetEstoque.Size = New System.Drawing.Size(118, 34)
        Me.btnDetEstoque.TabIndex = 4624
        Me.btnDetEstoque.Text = "Detalhes"
        Me.btnDetEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDetEstoque.UseVisualStyleBackColor = False
        Me.btnDetEstoque.Visible = False
        '
        'btnBaixar
        '
        Me.btnBaixar.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.btnBaixar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnBaixar.FlatAppearance.BorderSize = 0
        Me.btnBaixar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnBaixar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnBaixar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBaixar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnBaixar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBaixar.ForeColor = System.Drawing.Color.White
        Me.btnBaixar.IconChar = FontAwesome.Sharp.IconChar.CaretDown
        Me.btnBaixar.IconColor = System.Drawing.Color.White
        Me.btnBaixar.IconSize = 24
        Me.btnBaixar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBaixar.Location = New System.Drawing.Point(271, 19)
        Me.btnBaixar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBaixar.Name = "btnBaixar"
        Me.btnBaixar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnBaixar.PN_BorderRadius = 4
        Me.btnBaixar.PN_BorderSize = 1
        Me.btnBaixar.PN_Checked = False
        Me.btnBaixar.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBaixar.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnBaixar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnBaixar.PN_IsCheck = True
        Me.btnBaixar.Rotation = 0R
        Me.btnBaixar.Size = New System.Drawing.Size(118, 34)
        Me.btnBaixar.TabIndex = 4623
        Me.btnBaixar.Text = "Baixar"
        Me.btnBaixar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnBaixar.UseVisualStyleBackColor = False
        '
        'btnETransferir
        '
        Me.btnETransferir.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.btnETransferir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnETransferir.FlatAppearance.BorderSize = 0
        Me.btnETransferir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnETransferir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnETransferir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnETransferir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnETransferir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnETransferir.ForeColor = System.Drawing.Color.White
        Me.btnETransferir.IconChar = FontAwesome.Sharp.IconChar.ExchangeAlt
        Me.btnETransferir.IconColor = System.Drawing.Color.White
        Me.btnETransferir.IconSize = 24
        Me.btnETransferir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnETransferir.Location = New System.Drawing.Point(399, 19)
        Me.btnETransferir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnETransferir.Name = "btnETransferir"
        Me.btnETransferir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnETransferir.PN_BorderRadius = 4
        Me.btnETransferir.PN_BorderSize = 1
        Me.btnETransferir.PN_Checked = False
        Me.btnETransferir.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnETransferir.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnETransferir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnETransferir.PN_IsCheck = True
        Me.btnETransferir.Rotation = 0R
        Me.btnETransferir.Size = New System.Drawing.Size(118, 34)
        Me.btnETransferir.TabIndex = 195
        Me.btnETransferir.Text = "Transferir"
        Me.btnETransferir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnETransferir.UseVisualStyleBackColor = False
        '
        'btnEAlteracao
        '
        Me.btnEAlteracao.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.btnEAlteracao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnEAlteracao.FlatAppearance.BorderSize = 0
        Me.btnEAlteracao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnEAlteracao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnEAlteracao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEAlteracao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEAlteracao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEAlteracao.ForeColor = System.Drawing.Color.White
        Me.btnEAlteracao.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnEAlteracao.IconColor = System.Drawing.Color.White
        Me.btnEAlteracao.IconSize = 24
        Me.btnEAlteracao.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEAlteracao.Location = New System.Drawing.Point(144, 19)
        Me.btnEAlteracao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEAlteracao.Name = "btnEAlteracao"
        Me.btnEAlteracao.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEAlteracao.PN_BorderRadius = 4
        Me.btnEAlteracao.PN_BorderSize = 1
        Me.btnEAlteracao.PN_Checked = False
        Me.btnEAlteracao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEAlteracao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnEAlteracao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEAlteracao.PN_IsCheck = True
        Me.btnEAlteracao.Rotation = 0R
        Me.btnEAlteracao.Size = New System.Drawing.Size(118, 34)
        Me.btnEAlteracao.TabIndex = 194
        Me.btnEAlteracao.Text = "Corrigir"
        Me.btnEAlteracao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEAlteracao.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(38, 15)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(130, 38)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Estoque"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tabEstoque
        '
        Me.tabEstoque.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabEstoque.Controls.Add(Me.TabPage4)
        Me.tabEstoque.Controls.Add(Me.TabPage3)
        Me.tabEstoque.Controls.Add(Me.TabPage5)
        Me.tabEstoque.Controls.Add(Me.TabPage6)
        Me.tabEstoque.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabEstoque.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabEstoque.Location = New System.Drawing.Point(3, 60)
        Me.tabEstoque.Name = "tabEstoque"
        Me.tabEstoque.PN_MostraAbas = True
        Me.tabEstoque.SelectedIndex = 0
        Me.tabEstoque.Size = New System.Drawing.Size(798, 241)
        Me.tabEstoque.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.txtCusto)
        Me.TabPage4.Controls.Add(Me.btnSetaBan)
        Me.TabPage4.Controls.Add(Me.btnSetaOK)
        Me.TabPage4.Controls.Add(Me.txtECLocal)
        Me.TabPage4.Controls.Add(Me.btnECCorrigir)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.txtECComplemento)
        Me.TabPage4.Controls.Add(Me.txtECEstoqueCont)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.lblECEstoque)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.lblECLocal)
        Me.TabPage4.Controls.Add(Me.btnFindECLocal)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(798, 226)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "TabPage4"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkGray
        Me.Label40.Location = New System.Drawing.Point(627, 81)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(83, 15)
        Me.Label40.TabIndex = 4659
        Me.Label40.Text = "Últ. Custo (R$)"
        '
        'txtCusto
        '
        Me.txtCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.txtCusto.Location = New System.Drawing.Point(630, 97)
        Me.txtCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCusto.MaxLength = 32767
        Me.txtCusto.MultiLineScroll = False
        Me.txtCusto.Name = "txtCusto"
        Me.txtCusto.Password = False
        Me.txtCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCusto.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtCusto.Size = New System.Drawing.Size(80, 24)
        Me.txtCusto.TabIndex = 4658
        Me.txtCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSetaBan
        '
        Me.btnSetaBan.BackColor = System.Drawing.Color.Transparent
        Me.btnSetaBan.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSetaBan.FlatAppearance.BorderSize = 0
        Me.btnSetaBan.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSetaBan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSetaBan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetaBan.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSetaBan.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetaBan.ForeColor = System.Drawing.SystemColors.Control
        Me.btnSetaBan.IconChar = FontAwesome.Sharp.IconChar.Ban
        Me.btnSetaBan.IconColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnSetaBan.IconSize = 28
        Me.btnSetaBan.Location = New System.Drawing.Point(589, 31)
        Me.btnSetaBan.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSetaBan.Name = "btnSetaBan"
        Me.btnSetaBan.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnSetaBan.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnSetaBan.PN_BorderRadius = 0
        Me.btnSetaBan.PN_BorderSize = 0
        Me.btnSetaBan.PN_Checked = False
        Me.btnSetaBan.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSetaBan.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSetaBan.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnSetaBan.PN_IsCheck = False
        Me.btnSetaBan.Rotation = 0R
        Me.btnSetaBan.Size = New System.Drawing.Size(30, 30)
        Me.btnSetaBan.TabIndex = 4640
        Me.btnSetaBan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSetaBan.UseVisualStyleBackColor = False
        '
        'btnSetaOK
        '
        Me.btnSetaOK.BackColor = System.Drawing.Color.Transparent
        Me.btnSetaOK.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSetaOK.FlatAppearance.BorderSize = 0
        Me.btnSetaOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSetaOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSetaOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetaOK.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSetaOK.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetaOK.ForeColor = System.Drawing.SystemColors.Control
        Me.btnSetaOK.IconChar = FontAwesome.Sharp.IconChar.CheckCircle
        Me.btnSetaOK.IconColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btnSetaOK.IconSize = 30
        Me.btnSetaOK.Location = New System.Drawing.Point(589, 91)
        Me.btnSetaOK.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSetaOK.Name = "btnSetaOK"
        Me.btnSetaOK.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnSetaOK.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnSetaOK.PN_BorderRadius = 0
        Me.btnSetaOK.PN_BorderSize = 0
        Me.btnSetaOK.PN_Checked = False
        Me.btnSetaOK.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSetaOK.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSetaOK.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btnSetaOK.PN_IsCheck = False
        Me.btnSetaOK.Rotation = 0R
        Me.btnSetaOK.Size = New System.Drawing.Size(30, 30)
        Me.btnSetaOK.TabIndex = 4639
        Me.btnSetaOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSetaOK.UseVisualStyleBackColor = False
        '
        'txtECLocal
        '
        Me.txtECLocal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtECLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECLocal.Location = New System.Drawing.Point(141, 35)
        Me.txtECLocal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtECLocal.MaxLength = 32767
        Me.txtECLocal.MultiLineScroll = False
        Me.txtECLocal.Name = "txtECLocal"
        Me.txtECLocal.Password = False
        Me.txtECLocal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtECLocal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtECLocal.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtECLocal.Size = New System.Drawing.Size(58, 24)
        Me.txtECLocal.TabIndex = 4633
        Me.txtECLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnECCorrigir
        '
        Me.btnECCorrigir.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnECCorrigir.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnECCorrigir.FlatAppearance.BorderSize = 0
        Me.btnECCorrigir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnECCorrigir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnECCorrigir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnECCorrigir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnECCorrigir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnECCorrigir.ForeColor = System.Drawing.Color.White
        Me.btnECCorrigir.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnECCorrigir.IconColor = System.Drawing.Color.White
        Me.btnECCorrigir.IconSize = 24
        Me.btnECCorrigir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnECCorrigir.Location = New System.Drawing.Point(333, 195)
        Me.btnECCorrigir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnECCorrigir.Name = "btnECCorrigir"
        Me.btnECCorrigir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnECCorrigir.PN_BorderRadius = 4
        Me.btnECCorrigir.PN_BorderSize = 1
        Me.btnECCorrigir.PN_Checked = False
        Me.btnECCorrigir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnECCorrigir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnECCorrigir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnECCorrigir.PN_IsCheck = False
        Me.btnECCorrigir.Rotation = 0R
        Me.btnECCorrigir.Size = New System.Drawing.Size(132, 38)
        Me.btnECCorrigir.TabIndex = 4638
        Me.btnECCorrigir.Text = "Corrigir"
        Me.btnECCorrigir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnECCorrigir.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(138, 81)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 15)
        Me.Label20.TabIndex = 4637
        Me.Label20.Text = "Motivo ou justificativa"
        '
        'txtECComplemento
        '
        Me.txtECComplemento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtECComplemento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECComplemento.Location = New System.Drawing.Point(141, 97)
        Me.txtECComplemento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtECComplemento.MaxLength = 32767
        Me.txtECComplemento.MultiLineScroll = True
        Me.txtECComplemento.Name = "txtECComplemento"
        Me.txtECComplemento.Password = False
        Me.txtECComplemento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtECComplemento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtECComplemento.PNFormato = PN_Text.TextFormato.PString
        Me.txtECComplemento.Size = New System.Drawing.Size(300, 38)
        Me.txtECComplemento.TabIndex = 4636
        Me.txtECComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtECEstoqueCont
        '
        Me.txtECEstoqueCont.BackColor = System.Drawing.Color.Gainsboro
        Me.txtECEstoqueCont.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECEstoqueCont.Location = New System.Drawing.Point(489, 97)
        Me.txtECEstoqueCont.Margin = New System.Windows.Forms.Padding(6)
        Me.txtECEstoqueCont.MaxLength = 32767
        Me.txtECEstoqueCont.MultiLineScroll = False
        Me.txtECEstoqueCont.Name = "txtECEstoqueCont"
        Me.txtECEstoqueCont.Password = False
        Me.txtECEstoqueCont.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtECEstoqueCont.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtECEstoqueCont.PNFormato = PN_Text.TextFormato.PDouble
        Me.txtECEstoqueCont.Size = New System.Drawing.Size(94, 24)
        Me.txtECEstoqueCont.TabIndex = 4631
        Me.txtECEstoqueCont.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(487, 81)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 15)
        Me.Label17.TabIndex = 4632
        Me.Label17.Text = "Estoque contado"
        '
        'lblECEstoque
        '
        Me.lblECEstoque.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblECEstoque.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECEstoque.ForeColor = System.Drawing.Color.Black
        Me.lblECEstoque.Location = New System.Drawing.Point(489, 35)
        Me.lblECEstoque.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblECEstoque.Name = "lblECEstoque"
        Me.lblECEstoque.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblECEstoque.Size = New System.Drawing.Size(94, 26)
        Me.lblECEstoque.TabIndex = 4630
        Me.lblECEstoque.Text = "---"
        Me.lblECEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(500, 18)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 15)
        Me.Label16.TabIndex = 4629
        Me.Label16.Text = "Estoque atual"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(138, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 15)
        Me.Label11.TabIndex = 192
        Me.Label11.Text = "Local"
        '
        'lblECLocal
        '
        Me.lblECLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblECLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblECLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblECLocal.ForeColor = System.Drawing.Color.Black
        Me.lblECLocal.Location = New System.Drawing.Point(200, 35)
        Me.lblECLocal.Name = "lblECLocal"
        Me.lblECLocal.Size = New System.Drawing.Size(241, 24)
        Me.lblECLocal.TabIndex = 193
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
        Me.btnFindECLocal.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindECLocal.IconSize = 24
        Me.btnFindECLocal.Location = New System.Drawing.Point(444, 29)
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
        Me.btnFindECLocal.Rotation = 0R
        Me.btnFindECLocal.Size = New System.Drawing.Size(30, 30)
        Me.btnFindECLocal.TabIndex = 194
        Me.btnFindECLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindECLocal, "{F1}")
        Me.btnFindECLocal.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.btnFindETLocalOrig)
        Me.TabPage3.Controls.Add(Me.btnAdd)
        Me.TabPage3.Controls.Add(Me.btnMinus)
        Me.TabPage3.Controls.Add(Me.lblETEstoqDest)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.lblETEstoqOrig)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.txtETLocalDest)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.lblETLocalDest)
        Me.TabPage3.Controls.Add(Me.btnFindETLocalDest)
        Me.TabPage3.Controls.Add(Me.btnETTransferir)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.txtETComplemento)
        Me.TabPage3.Controls.Add(Me.txtETLocalOrig)
        Me.TabPage3.Controls.Add(Me.txtETQuantidade)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.lblETLocalOrig)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(798, 226)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "TabPage3"
        '
        'btnFindETLocalOrig
        '
        Me.btnFindETLocalOrig.BackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalOrig.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindETLocalOrig.FlatAppearance.BorderSize = 0
        Me.btnFindETLocalOrig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalOrig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalOrig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindETLocalOrig.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindETLocalOrig.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindETLocalOrig.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindETLocalOrig.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindETLocalOrig.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindETLocalOrig.IconSize = 24
        Me.btnFindETLocalOrig.Location = New System.Drawing.Point(505, 29)
        Me.btnFindETLocalOrig.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindETLocalOrig.Name = "btnFindETLocalOrig"
        Me.btnFindETLocalOrig.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindETLocalOrig.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalOrig.PN_BorderRadius = 0
        Me.btnFindETLocalOrig.PN_BorderSize = 0
        Me.btnFindETLocalOrig.PN_Checked = False
        Me.btnFindETLocalOrig.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindETLocalOrig.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindETLocalOrig.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindETLocalOrig.PN_IsCheck = False
        Me.btnFindETLocalOrig.Rotation = 0R
        Me.btnFindETLocalOrig.Size = New System.Drawing.Size(30, 30)
        Me.btnFindETLocalOrig.TabIndex = 4678
        Me.btnFindETLocalOrig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindETLocalOrig, "{F1}")
        Me.btnFindETLocalOrig.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAdd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnAdd.IconChar = FontAwesome.Sharp.IconChar.PlusCircle
        Me.btnAdd.IconColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btnAdd.IconSize = 30
        Me.btnAdd.Location = New System.Drawing.Point(164, 84)
        Me.btnAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnAdd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAdd.PN_BorderRadius = 0
        Me.btnAdd.PN_BorderSize = 0
        Me.btnAdd.PN_Checked = False
        Me.btnAdd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAdd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAdd.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.btnAdd.PN_IsCheck = False
        Me.btnAdd.Rotation = 0R
        Me.btnAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnAdd.TabIndex = 4677
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnMinus
        '
        Me.btnMinus.BackColor = System.Drawing.Color.Transparent
        Me.btnMinus.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnMinus.FlatAppearance.BorderSize = 0
        Me.btnMinus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMinus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinus.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMinus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinus.ForeColor = System.Drawing.SystemColors.Control
        Me.btnMinus.IconChar = FontAwesome.Sharp.IconChar.MinusCircle
        Me.btnMinus.IconColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnMinus.IconSize = 28
        Me.btnMinus.Location = New System.Drawing.Point(164, 29)
        Me.btnMinus.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnMinus.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnMinus.PN_BorderRadius = 0
        Me.btnMinus.PN_BorderSize = 0
        Me.btnMinus.PN_Checked = False
        Me.btnMinus.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMinus.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMinus.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnMinus.PN_IsCheck = False
        Me.btnMinus.Rotation = 0R
        Me.btnMinus.Size = New System.Drawing.Size(30, 30)
        Me.btnMinus.TabIndex = 4676
        Me.btnMinus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMinus.UseVisualStyleBackColor = False
        '
        'lblETEstoqDest
        '
        Me.lblETEstoqDest.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblETEstoqDest.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETEstoqDest.ForeColor = System.Drawing.Color.Black
        Me.lblETEstoqDest.Location = New System.Drawing.Point(547, 88)
    End Sub
End Class
