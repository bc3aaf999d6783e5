Partial Class fProdutosCad
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentTopoPromocao()
        Me.btnRelatorio.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRelatorio.UseVisualStyleBackColor = False
        '
        'btnLimparPromocao
        '
        Me.btnLimparPromocao.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.btnLimparPromocao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnLimparPromocao.FlatAppearance.BorderSize = 0
        Me.btnLimparPromocao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnLimparPromocao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnLimparPromocao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimparPromocao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLimparPromocao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimparPromocao.ForeColor = System.Drawing.Color.White
        Me.btnLimparPromocao.IconChar = FontAwesome.Sharp.IconChar.Undo
        Me.btnLimparPromocao.IconColor = System.Drawing.Color.White
        Me.btnLimparPromocao.IconSize = 24
        Me.btnLimparPromocao.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimparPromocao.Location = New System.Drawing.Point(400, 253)
        Me.btnLimparPromocao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLimparPromocao.Name = "btnLimparPromocao"
        Me.btnLimparPromocao.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnLimparPromocao.PN_BorderRadius = 4
        Me.btnLimparPromocao.PN_BorderSize = 1
        Me.btnLimparPromocao.PN_Checked = False
        Me.btnLimparPromocao.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnLimparPromocao.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnLimparPromocao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLimparPromocao.PN_IsCheck = False
        Me.btnLimparPromocao.Rotation = 0R
        Me.btnLimparPromocao.Size = New System.Drawing.Size(132, 38)
        Me.btnLimparPromocao.TabIndex = 4592
        Me.btnLimparPromocao.Text = "Limpar"
        Me.btnLimparPromocao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnLimparPromocao, "{Esc}")
        Me.btnLimparPromocao.UseVisualStyleBackColor = False
        '
        'btnSalvarPromocao
        '
        Me.btnSalvarPromocao.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnSalvarPromocao.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSalvarPromocao.FlatAppearance.BorderSize = 0
        Me.btnSalvarPromocao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnSalvarPromocao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnSalvarPromocao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalvarPromocao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSalvarPromocao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvarPromocao.ForeColor = System.Drawing.Color.White
        Me.btnSalvarPromocao.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnSalvarPromocao.IconColor = System.Drawing.Color.White
        Me.btnSalvarPromocao.IconSize = 24
        Me.btnSalvarPromocao.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvarPromocao.Location = New System.Drawing.Point(243, 253)
        Me.btnSalvarPromocao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalvarPromocao.Name = "btnSalvarPromocao"
        Me.btnSalvarPromocao.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnSalvarPromocao.PN_BorderRadius = 4
        Me.btnSalvarPromocao.PN_BorderSize = 1
        Me.btnSalvarPromocao.PN_Checked = False
        Me.btnSalvarPromocao.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSalvarPromocao.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSalvarPromocao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnSalvarPromocao.PN_IsCheck = False
        Me.btnSalvarPromocao.Rotation = 0R
        Me.btnSalvarPromocao.Size = New System.Drawing.Size(132, 38)
        Me.btnSalvarPromocao.TabIndex = 4591
        Me.btnSalvarPromocao.Text = "Salvar"
        Me.btnSalvarPromocao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnSalvarPromocao, "{F5}")
        Me.btnSalvarPromocao.UseVisualStyleBackColor = False
        '
        'txtPromocao
        '
        Me.txtPromocao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPromocao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPromocao.Location = New System.Drawing.Point(377, 108)
        Me.txtPromocao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPromocao.MaxLength = 32767
        Me.txtPromocao.MultiLineScroll = False
        Me.txtPromocao.Name = "txtPromocao"
        Me.txtPromocao.Password = False
        Me.txtPromocao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPromocao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPromocao.PNFormato = PN_Text.TextFormato.PString
        Me.txtPromocao.Size = New System.Drawing.Size(79, 24)
        Me.txtPromocao.TabIndex = 4589
        Me.txtPromocao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkGray
        Me.Label38.Location = New System.Drawing.Point(375, 91)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 15)
        Me.Label38.TabIndex = 4590
        Me.Label38.Text = "Promoção"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkGray
        Me.Label37.Location = New System.Drawing.Point(211, 90)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 15)
        Me.Label37.TabIndex = 4588
        Me.Label37.Text = "até"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGray
        Me.Label32.Location = New System.Drawing.Point(80, 90)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 15)
        Me.Label32.TabIndex = 4587
        Me.Label32.Text = "A partir de"
        '
        'dtPDataFinal
        '
        Me.dtPDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataFinal.Checked = False
        Me.dtPDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPDataFinal.Location = New System.Drawing.Point(214, 108)
        Me.dtPDataFinal.Name = "dtPDataFinal"
        Me.dtPDataFinal.ShowCheckBox = True
        Me.dtPDataFinal.Size = New System.Drawing.Size(137, 27)
        Me.dtPDataFinal.TabIndex = 4586
        Me.dtPDataFinal.Tag = ""
        '
        'dtPDataInicio
        '
        Me.dtPDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataInicio.Checked = False
        Me.dtPDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPDataInicio.Location = New System.Drawing.Point(81, 108)
        Me.dtPDataInicio.Name = "dtPDataInicio"
        Me.dtPDataInicio.Size = New System.Drawing.Size(115, 27)
        Me.dtPDataInicio.TabIndex = 4585
        Me.dtPDataInicio.Tag = ""
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(38, 15)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label14.Size = New System.Drawing.Size(130, 38)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Promoção"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage10.Controls.Add(Me.lblStatusBalancas)
        Me.TabPage10.Controls.Add(Me.Label39)
        Me.TabPage10.Controls.Add(Me.btnFilizola)
        Me.TabPage10.Location = New System.Drawing.Point(0, -4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(804, 304)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "TabPage10"
        '
        'lblStatusBalancas
        '
        Me.lblStatusBalancas.AutoSize = True
        Me.lblStatusBalancas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusBalancas.ForeColor = System.Drawing.Color.DimGray
        Me.lblStatusBalancas.Location = New System.Drawing.Point(204, 186)
        Me.lblStatusBalancas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStatusBalancas.Name = "lblStatusBalancas"
        Me.lblStatusBalancas.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblStatusBalancas.Size = New System.Drawing.Size(23, 21)
        Me.lblStatusBalancas.TabIndex = 4688
        Me.lblStatusBalancas.Text = "---"
        Me.lblStatusBalancas.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkGray
        Me.Label39.Location = New System.Drawing.Point(204, 97)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(192, 15)
        Me.Label39.TabIndex = 196
        Me.Label39.Text = "Gerar arquivos para balança Filizola"
        '
        'btnFilizola
        '
        Me.btnFilizola.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.btnFilizola.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFilizola.FlatAppearance.BorderSize = 0
        Me.btnFilizola.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.btnFilizola.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnFilizola.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilizola.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFilizola.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilizola.ForeColor = System.Drawing.Color.White
        Me.btnFilizola.IconChar = FontAwesome.Sharp.IconChar.FileAlt
        Me.btnFilizola.IconColor = System.Drawing.Color.White
        Me.btnFilizola.IconSize = 24
        Me.btnFilizola.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFilizola.Location = New System.Drawing.Point(70, 78)
        Me.btnFilizola.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFilizola.Name = "btnFilizola"
        Me.btnFilizola.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnFilizola.PN_BorderRadius = 4
        Me.btnFilizola.PN_BorderSize = 1
        Me.btnFilizola.PN_Checked = False
        Me.btnFilizola.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilizola.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.btnFilizola.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnFilizola.PN_IsCheck = True
        Me.btnFilizola.Rotation = 0R
        Me.btnFilizola.Size = New System.Drawing.Size(118, 34)
        Me.btnFilizola.TabIndex = 195
        Me.btnFilizola.Text = "Filizola"
        Me.btnFilizola.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFilizola.UseVisualStyleBackColor = False
        '
        'tabTopo
        '
        Me.tabTopo.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabTopo.Controls.Add(Me.TabPage8)
        Me.tabTopo.Controls.Add(Me.TabPage9)
        Me.tabTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabTopo.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabTopo.Location = New System.Drawing.Point(0, 0)
        Me.tabTopo.Name = "tabTopo"
        Me.tabTopo.PN_MostraAbas = True
        Me.tabTopo.SelectedIndex = 0
        Me.tabTopo.Size = New System.Drawing.Size(804, 158)
        Me.tabTopo.TabIndex = 36
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage8.Controls.Add(Me.chkCodBarras)
        Me.TabPage8.Controls.Add(Me.Label4)
        Me.TabPage8.Controls.Add(Me.btnPromocao)
        Me.TabPage8.Controls.Add(Me.btnFind)
        Me.TabPage8.Controls.Add(Me.Label5)
        Me.TabPage8.Controls.Add(Me.Label1)
        Me.TabPage8.Controls.Add(Me.chkAtivo)
        Me.TabPage8.Controls.Add(Me.txtPrecoVenda)
        Me.TabPage8.Controls.Add(Me.Label3)
        Me.TabPage8.Controls.Add(Me.txtCodigoBarras)
        Me.TabPage8.Controls.Add(Me.lblID)
        Me.TabPage8.Controls.Add(Me.cboUnidade)
        Me.TabPage8.Controls.Add(Me.Label2)
        Me.TabPage8.Controls.Add(Me.txtDescricao)
        Me.TabPage8.Controls.Add(Me.txtCodigoProduto)
        Me.TabPage8.Location = New System.Drawing.Point(0, -4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(804, 143)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "TabPage8"
        '
        'chkCodBarras
        '
        Me.chkCodBarras.AutoSize = True
        Me.chkCodBarras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCodBarras.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCodBarras.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.chkCodBarras.Location = New System.Drawing.Point(172, 42)
        Me.chkCodBarras.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCodBarras.Name = "chkCodBarras"
        Me.chkCodBarras.Size = New System.Drawing.Size(136, 21)
        Me.chkCodBarras.TabIndex = 4637
        Me.chkCodBarras.Text = "Sem código barras"
        Me.chkCodBarras.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(27, 29)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 15)
        Me.Label4.TabIndex = 174
        Me.Label4.Text = "Código Barras"
        '
        'btnPromocao
        '
        Me.btnPromocao.BackColor = System.Drawing.Color.Transparent
        Me.btnPromocao.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnPromocao.FlatAppearance.BorderSize = 0
        Me.btnPromocao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPromocao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPromocao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPromocao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnPromocao.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPromocao.ForeColor = System.Drawing.SystemColors.Control
        Me.btnPromocao.IconChar = FontAwesome.Sharp.IconChar.Tag
        Me.btnPromocao.IconColor = System.Drawing.Color.Peru
        Me.btnPromocao.IconSize = 24
        Me.btnPromocao.Location = New System.Drawing.Point(663, 105)
        Me.btnPromocao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPromocao.Name = "btnPromocao"
        Me.btnPromocao.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnPromocao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnPromocao.PN_BorderRadius = 0
        Me.btnPromocao.PN_BorderSize = 0
        Me.btnPromocao.PN_Checked = False
        Me.btnPromocao.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnPromocao.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnPromocao.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnPromocao.PN_IsCheck = False
        Me.btnPromocao.Rotation = 0R
        Me.btnPromocao.Size = New System.Drawing.Size(30, 30)
        Me.btnPromocao.TabIndex = 336
        Me.btnPromocao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPromocao.UseVisualStyleBackColor = False
        Me.btnPromocao.Visible = False
        '
        'btnFind
        '
        Me.btnFind.BackColor = System.Drawing.Color.Transparent
        Me.btnFind.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFind.FlatAppearance.BorderSize = 0
        Me.btnFind.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFind.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFind.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFind.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFind.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFind.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFind.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFind.IconSize = 42
        Me.btnFind.Location = New System.Drawing.Point(525, 87)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFind.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFind.PN_BorderRadius = 0
        Me.btnFind.PN_BorderSize = 0
        Me.btnFind.PN_Checked = False
        Me.btnFind.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFind.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFind.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFind.PN_IsCheck = False
        Me.btnFind.Rotation = 0R
        Me.btnFind.Size = New System.Drawing.Size(44, 44)
        Me.btnFind.TabIndex = 183
        Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFind, "{F1}")
        Me.btnFind.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(695, 94)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 15)
        Me.Label5.TabIndex = 175
        Me.Label5.Text = "Preço Venda"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(590, 94)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Unidade"
        '
        'chkAtivo
        '
        Me.chkAtivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAtivo.AutoSize = True
        Me.chkAtivo.Checked = True
        Me.chkAtivo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAtivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAtivo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAtivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.chkAtivo.Location = New System.Drawing.Point(669, 14)
        Me.chkAtivo.Margin = New System.Windows.Forms.Padding(2)
        Me.chkAtivo.Name = "chkAtivo"
        Me.chkAtivo.Size = New System.Drawing.Size(120, 25)
        Me.chkAtivo.TabIndex = 162
        Me.chkAtivo.Text = "Produto ativo"
        Me.chkAtivo.UseVisualStyleBackColor = True
        '
        'txtPrecoVenda
        '
        Me.txtPrecoVenda.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPrecoVenda.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecoVenda.Location = New System.Drawing.Point(697, 111)
        Me.txtPrecoVenda.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPrecoVenda.MaxLength = 32767
        Me.txtPrecoVenda.MultiLineScroll = False
        Me.txtPrecoVenda.Name = "txtPrecoVenda"
        Me.txtPrecoVenda.Password = False
        Me.txtPrecoVenda.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPrecoVenda.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPrecoVenda.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtPrecoVenda.Size = New System.Drawing.Size(79, 24)
        Me.txtPrecoVenda.TabIndex = 4
        Me.txtPrecoVenda.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(27, 94)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(287, 15)
        Me.Label3.TabIndex = 164
        Me.Label3.Text = "Descrição (produto, marca, referência, modelo, peso)"
        '
        'txtCodigoBarras
        '
        Me.txtCodigoBarras.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoBarras.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoBarras.Location = New System.Drawing.Point(29, 46)
        Me.txtCodigoBarras.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoBarras.MaxLength = 32767
        Me.txtCodigoBarras.MultiLineScroll = False
        Me.txtCodigoBarras.Name = "txtCodigoBarras"
        Me.txtCodigoBarras.Password = False
        Me.txtCodigoBarras.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoBarras.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoBarras.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoBarras.Size = New System.Drawing.Size(123, 24)
        Me.txtCodigoBarras.TabIndex = 0
        Me.txtCodigoBarras.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.Silver
        Me.lblID.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblID.Location = New System.Drawing.Point(359, 14)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(37, 20)
        Me.lblID.TabIndex = 192
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblID.Visible = False
        '
        'cboUnidade
        '
        Me.cboUnidade.BackColor = System.Drawing.Color.White
        Me.cboUnidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnidade.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboUnidade.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUnidade.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboUnidade.FormattingEnabled = True
        Me.cboUnidade.Items.AddRange(New Object() {"UN", "KG", "MT", "M2", "M3", "LT", "CX", "FD", "PÇ", "SC", "CJ", "Cento", "Par", "Jogo"})
        Me.cboUnidade.Location = New System.Drawing.Point(592, 111)
        Me.cboUnidade.Margin = New System.Windows.Forms.Padding(2)
        Me.cboUnidade.Name = "cboUnidade"
        Me.cboUnidade.Size = New System.Drawing.Size(51, 25)
        Me.cboUnidade.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(447, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 15)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "Cód. Interno"
        '
        'txtDescricao
        '
        Me.txtDescricao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDescricao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Location = New System.Drawing.Point(29, 111)
        Me.txtDescricao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDescricao.MaxLength = 32767
        Me.txtDescricao.MultiLineScroll = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Password = False
        Me.txtDescricao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDescricao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDescricao.PNFormato = PN_Text.TextFormato.PString
        Me.txtDescricao.Size = New System.Drawing.Size(488, 24)
        Me.txtDescricao.TabIndex = 2
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtCodigoProduto
        '
        Me.txtCodigoProduto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoProduto.Location = New System.Drawing.Point(449, 46)
        Me.txtCodigoProduto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoProduto.MaxLength = 32767
        Me.txtCodigoProduto.MultiLineScroll = False
        Me.txtCodigoProduto.Name = "txtCodigoProduto"
        Me.txtCodigoProduto.Password = False
        Me.txtCodigoProduto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoProduto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoProduto.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoProduto.Size = New System.Drawing.Size(68, 24)
        Me.txtCodigoProduto.TabIndex = 1
        Me.txtCodigoProduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage9.Controls.Add(Me.Label24)
        Me.TabPage9.Location = New System.Drawing.Point(0, -4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(804, 143)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "TabPage9"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(273, 85)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label24.Size = New System.Drawing.Size(258, 29)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Gerar arquivos para balanças"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnRecorrencia
        '
        Me.btnRecorrencia.BackColor = System.Drawing.Color.Transparent
        Me.btnRecorrencia.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnRecorrencia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnRecorrencia.FlatAppearance.BorderSize = 0
        Me.btnRecorrencia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRecorrencia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnRecorrencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecorrencia.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRecorrencia.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecorrencia.ForeColor = System.Drawing.Color.White
        Me.btnRecorrencia.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnRecorrencia.IconColor = System.Drawing.Color.White
        Me.btnRecorrencia.IconSize = 24
        Me.btnRecorrencia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRecorrencia.Location = New System.Drawing.Point(0, 390)
        Me.btnRecorrencia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRecorrencia.Name = "btnRecorrencia"
        Me.btnRecorrencia.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnRecorrencia.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnRecorrencia.PN_BorderRadius = 0
        Me.btnRecorrencia.PN_BorderSize = 0
        Me.btnRecorrencia.PN_Checked = False
        Me.btnRecorrencia.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnRecorrencia.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnRecorrencia.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRecorrencia.PN_IsCheck = True
        Me.btnRecorrencia.Rotation = 0R
        Me.btnRecorrencia.Size = New System.Drawing.Size(188, 34)
        Me.btnRecorrencia.TabIndex = 37
        Me.btnRecorrencia.Text = "Recorrência"
        Me.btnRecorrencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRecorrencia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRecorrencia.UseVisualStyleBackColor = False
        '
        'btnLConsEstoque
        '
        Me.btnLConsEstoque.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsEstoque.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.FlatAppearance.BorderSize = 0
        Me.btnLConsEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLConsEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsEstoque.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsEstoque.ForeColor = System.Drawing.Color.White
        Me.btnLConsEstoque.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnLConsEstoque.IconColor = System.Drawing.Color.White
        Me.btnLConsEstoque.IconSize = 24
        Me.btnLConsEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsEstoque.Location = New System.Drawing.Point(0, 356)
        Me.btnLConsEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsEstoque.Name = "btnLConsEstoque"
        Me.btnLConsEstoque.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLConsEstoque.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnLConsEstoque.PN_BorderRadius = 0
        Me.btnLConsEstoque.PN_BorderSize = 0
        Me.btnLConsEstoque.PN_Checked = False
        Me.btnLConsEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLConsEstoque.PN_IsCheck = False
        Me.btnLConsEstoque.Rotation = 0R
        Me.btnLConsEstoque.Size = New System.Drawing.Size(188, 34)
        Me.btnLConsEstoque.TabIndex = 35
        Me.btnLConsEstoque.Text = "Estoque"
        Me.btnLConsEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsEstoque.UseVisualStyleBackColor = False
        '
        'btnAEdicao
        '
        Me.btnAEdicao.BackColor = System.Drawing.Color.Transparent
        Me.btnAEdicao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEdicao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEdicao.FlatAppearance.BorderSize = 0
        Me.btnAEdicao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAEdicao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEdicao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAEdicao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAEdicao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAEdicao.ForeColor = System.Drawing.Color.White
        Me.btnAEdicao.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAEdicao.IconColor = System.Drawing.Color.White
        Me.btnAEdicao.IconSize = 24
        Me.btnAEdicao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEdicao.Location = New System.Drawing.Point(0, 322)
        Me.btnAEdicao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAEdicao.Name = "btnAEdicao"
        Me.btnAEdicao.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEdicao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEdicao.PN_BorderRadius = 0
        Me.btnAEdicao.PN_BorderSize = 0
        Me.btnAEdicao.PN_Checked = False
        Me.btnAEdicao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAEdicao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnAEdicao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAEdicao.PN_IsCheck = False
        Me.btnAEdicao.Rotation = 0R
        Me.btnAEdicao.Size = New System.Drawing.Size(188, 34)
        Me.btnAEdicao.TabIndex = 33
        Me.btnAEdicao.Text = "Edição"
        Me.btnAEdicao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEdicao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEdicao.UseVisualStyleBackColor = False
        Me.btnAEdicao.Visible = False
        '
        'btnAFornecedores
        '
        Me.btnAFornecedores.BackColor = System.Drawing.Color.Transparent
        Me.btnAFornecedores.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAFornecedores.Enabled = False
        Me.btnAFornecedores.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAFornecedores.FlatAppearance.BorderSize = 0
        Me.btnAFornecedores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAFornecedores.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAFornecedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAFornecedores.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAFornecedores.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAFornecedores.ForeColor = System.Drawing.Color.White
        Me.btnAFornecedores.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnAFornecedores.IconColor = System.Drawing.Color.White
        Me.btnAFornecedores.IconSize = 24
        Me.btnAFornecedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAFornecedores.Location = New System.Drawing.Point(0, 288)
        Me.btnAFornecedores.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAFornecedores.Name = "btnAFornecedores"
        Me.btnAFornecedores.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAFornecedores.PN_BorderBackColor = System.Drawing.Color.Empty
        Me.btnAFornecedores.PN_BorderRadius = 0
        Me.btnAFornecedores.PN_BorderSize = 0
        Me.btnAFornecedores.PN_Checked = False
        Me.btnAFornecedores.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAFornecedores.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnAFornecedores.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAFornecedores.PN_IsCheck = False
        Me.btnAFornecedores.Rotation = 0R
        Me.btnAFornecedores.Size = New System.Drawing.Size(188, 34)
        Me.btnAFornecedores.TabIndex = 32
        Me.btnAFornecedores.Text = "Fornecedores"
        Me.btnAFornecedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAFornecedores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAFornecedores.UseVisualStyleBackColor = False
        '
        'btnBalanca
        '
        Me.btnBalanca.BackColor = System.Drawing.Color.Transparent
        Me.btnBalanca.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnBalanca.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnBalanca.FlatAppearance.BorderSize = 0
        Me.btnBalanca.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBalanca.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnBalanca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBalanca.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnBalanca.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBalanca.ForeColor = System.Drawing.Color.White
        Me.btnBalanca.IconChar = FontAwesome.Sharp.IconChar.BalanceScale
        Me.btnBalanca.IconColor = System.Drawing.Color.White
        Me.btnBalanca.IconSize = 24
        Me.btnBalanca.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBalanca.Location = New System.Drawing.Point(0, 212)
        Me.btnBalanca.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBalanca.Name = "btnBalanca"
        Me.btnBalanca.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnBalanca.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnBalanca.PN_BorderRadius = 0
        Me.btnBalanca.PN_BorderSize = 0
        Me.btnBalanca.PN_Checked = False
        Me.btnBalanca.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnBalanca.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnBalanca.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnBalanca.PN_IsCheck = True
        Me.btnBalanca.Rotation = 0R
        Me.btnBalanca.Size = New System.Drawing.Size(188, 34)
        Me.btnBalanca.TabIndex = 36
        Me.btnBalanca.Text = "Balanças"
        Me.btnBalanca.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBalanca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnBalanca.UseVisualStyleBackColor = False
        Me.btnBalanca.Visible = False
        '
        'btnMFechar
        '
        Me.btnMFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatAppearance.BorderSize = 0
        Me.btnMFechar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnMFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMFechar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMFechar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnMFechar.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.btnMFechar.IconColor = System.Drawing.Color.White
        Me.btnMFechar.IconSize = 24
        Me.btnMFechar.Location = New System.Drawing.Point(148, 6)
        Me.btnMFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMFechar.Name = "btnMFechar"
        Me.btnMFechar.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMFechar.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnMFechar.PN_BorderRadius = 0
        Me.btnMFechar.PN_BorderSize = 0
        Me.btnMFechar.PN_Checked = False
        Me.btnMFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMFechar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMFechar.PN_IsCheck = False
        Me.btnMFechar.Rotation = 0R
        Me.btnMFechar.Size = New System.Drawing.Size(30, 30)
        Me.btnMFechar.TabIndex = 28
        Me.btnMFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMFechar.UseVisualStyleBackColor = False
        Me.btnMFechar.Visible = False
        '
        'btnAVendas
        '
        Me.btnAVendas.BackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAVendas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.FlatAppearance.BorderSize = 0
        Me.btnAVendas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAVendas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAVendas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVendas.ForeColor = System.Drawing.Color.White
        Me.btnAVendas.IconChar = FontAwesome.Sharp.IconChar.Store
        Me.btnAVendas.IconColor = System.Drawing.Color.White
        Me.btnAVendas.IconSize = 24
        Me.btnAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.Location = New System.Drawing.Point(0, 178)
        Me.btnAVendas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVendas.Name = "btnAVendas"
        Me.btnAVendas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVendas.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.PN_BorderRadius = 0
        Me.btnAVendas.PN_BorderSize = 0
        Me.btnAVendas.PN_Checked = False
        Me.btnAVendas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnAVendas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAVendas.PN_IsCheck = True
        Me.btnAVendas.Rotation = 0R
        Me.btnAVendas.Size = New System.Drawing.Size(188, 34)
    End Sub

End Class
