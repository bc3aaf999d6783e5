Partial Class fEstoque
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentMovimentacao()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.colbEstoqueMinimo.DataPropertyName = "EstoqueMinimo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.NullValue = Nothing
        Me.colbEstoqueMinimo.DefaultCellStyle = DataGridViewCellStyle11
        Me.colbEstoqueMinimo.HeaderText = "Mínimo"
        Me.colbEstoqueMinimo.Name = "colbEstoqueMinimo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colbFalta.DefaultCellStyle = DataGridViewCellStyle12
        Me.colbFalta.HeaderText = "Falta"
        Me.colbFalta.Name = "colbFalta"
        Me.colbFalta.ReadOnly = True
        Me.colbTotalVendasQ.HeaderText = "Vendas"
        Me.colbTotalVendasQ.Name = "colbTotalVendasQ"
        Me.colbTotalVendasQ.Visible = False
        Me.colbGravar.HeaderText = "Gravar"
        Me.colbGravar.Name = "colbGravar"
        Me.colbGravar.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Controls.Add(Me.btnAbaMinVoltar)
        Me.TabPage6.Controls.Add(Me.btnRecalcular)
        Me.TabPage6.Controls.Add(Me.chkZerarSemVendas)
        Me.TabPage6.Controls.Add(Me.txtDiasMin)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.dtMinDataFinal)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.dtMinDataInicio)
        Me.TabPage6.Location = New System.Drawing.Point(0, -4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(989, 462)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "TabPage6"
        '
        'btnAbaMinVoltar
        '
        Me.btnAbaMinVoltar.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.btnAbaMinVoltar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnAbaMinVoltar.FlatAppearance.BorderSize = 0
        Me.btnAbaMinVoltar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnAbaMinVoltar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnAbaMinVoltar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbaMinVoltar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAbaMinVoltar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbaMinVoltar.ForeColor = System.Drawing.Color.White
        Me.btnAbaMinVoltar.IconChar = FontAwesome.Sharp.IconChar.Undo
        Me.btnAbaMinVoltar.IconColor = System.Drawing.Color.White
        Me.btnAbaMinVoltar.IconSize = 24
        Me.btnAbaMinVoltar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbaMinVoltar.Location = New System.Drawing.Point(836, 85)
        Me.btnAbaMinVoltar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbaMinVoltar.Name = "btnAbaMinVoltar"
        Me.btnAbaMinVoltar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnAbaMinVoltar.PN_BorderRadius = 4
        Me.btnAbaMinVoltar.PN_BorderSize = 1
        Me.btnAbaMinVoltar.PN_Checked = False
        Me.btnAbaMinVoltar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAbaMinVoltar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAbaMinVoltar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAbaMinVoltar.PN_IsCheck = False
        Me.btnAbaMinVoltar.PN_Style = "Warning"
        Me.btnAbaMinVoltar.Rotation = 0R
        Me.btnAbaMinVoltar.Size = New System.Drawing.Size(132, 38)
        Me.btnAbaMinVoltar.TabIndex = 4646
        Me.btnAbaMinVoltar.Text = "Voltar"
        Me.btnAbaMinVoltar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAbaMinVoltar.UseVisualStyleBackColor = False
        '
        'btnRecalcular
        '
        Me.btnRecalcular.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRecalcular.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRecalcular.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRecalcular.FlatAppearance.BorderSize = 0
        Me.btnRecalcular.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRecalcular.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnRecalcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecalcular.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRecalcular.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecalcular.ForeColor = System.Drawing.Color.White
        Me.btnRecalcular.IconChar = FontAwesome.Sharp.IconChar.Calculator
        Me.btnRecalcular.IconColor = System.Drawing.Color.White
        Me.btnRecalcular.IconSize = 24
        Me.btnRecalcular.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRecalcular.Location = New System.Drawing.Point(428, 342)
        Me.btnRecalcular.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRecalcular.Name = "btnRecalcular"
        Me.btnRecalcular.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnRecalcular.PN_BorderRadius = 4
        Me.btnRecalcular.PN_BorderSize = 1
        Me.btnRecalcular.PN_Checked = False
        Me.btnRecalcular.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnRecalcular.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnRecalcular.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRecalcular.PN_IsCheck = False
        Me.btnRecalcular.PN_Style = "Primary"
        Me.btnRecalcular.Rotation = 0R
        Me.btnRecalcular.Size = New System.Drawing.Size(132, 38)
        Me.btnRecalcular.TabIndex = 4645
        Me.btnRecalcular.Text = "Recalcular"
        Me.btnRecalcular.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRecalcular.UseVisualStyleBackColor = False
        '
        'chkZerarSemVendas
        '
        Me.chkZerarSemVendas.AutoSize = True
        Me.chkZerarSemVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkZerarSemVendas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZerarSemVendas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.chkZerarSemVendas.Location = New System.Drawing.Point(420, 159)
        Me.chkZerarSemVendas.Margin = New System.Windows.Forms.Padding(2)
        Me.chkZerarSemVendas.Name = "chkZerarSemVendas"
        Me.chkZerarSemVendas.Size = New System.Drawing.Size(402, 25)
        Me.chkZerarSemVendas.TabIndex = 4644
        Me.chkZerarSemVendas.Text = "Zerar mínimos dos produtos sem venda neste período"
        Me.chkZerarSemVendas.UseVisualStyleBackColor = True
        '
        'txtDiasMin
        '
        Me.txtDiasMin.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDiasMin.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiasMin.Location = New System.Drawing.Point(495, 199)
        Me.txtDiasMin.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDiasMin.MaxLength = 32767
        Me.txtDiasMin.MultiLineScroll = False
        Me.txtDiasMin.Name = "txtDiasMin"
        Me.txtDiasMin.Password = False
        Me.txtDiasMin.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDiasMin.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDiasMin.PNFormato = PN_Text.TextFormato.PString
        Me.txtDiasMin.Size = New System.Drawing.Size(37, 24)
        Me.txtDiasMin.TabIndex = 4642
        Me.txtDiasMin.Text = "20"
        Me.txtDiasMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(417, 208)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 15)
        Me.Label16.TabIndex = 4643
        Me.Label16.Text = "Estoque para                 dias"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(83, 98)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label15.Size = New System.Drawing.Size(241, 25)
        Me.Label15.TabIndex = 4641
        Me.Label15.Text = "Recalcula mínimos, considerando"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dtMinDataFinal
        '
        Me.dtMinDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMinDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMinDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtMinDataFinal.Location = New System.Drawing.Point(199, 199)
        Me.dtMinDataFinal.Name = "dtMinDataFinal"
        Me.dtMinDataFinal.Size = New System.Drawing.Size(115, 27)
        Me.dtMinDataFinal.TabIndex = 4589
        Me.dtMinDataFinal.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(196, 149)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 15)
        Me.Label14.TabIndex = 4590
        Me.Label14.Text = "Vendas entre"
        '
        'dtMinDataInicio
        '
        Me.dtMinDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMinDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMinDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtMinDataInicio.Location = New System.Drawing.Point(199, 167)
        Me.dtMinDataInicio.Name = "dtMinDataInicio"
        Me.dtMinDataInicio.Size = New System.Drawing.Size(115, 27)
        Me.dtMinDataInicio.TabIndex = 4588
        Me.dtMinDataInicio.Tag = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(28, 44)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label7.Size = New System.Drawing.Size(164, 34)
        Me.Label7.TabIndex = 4634
        Me.Label7.Text = "Estoque Mínimo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtGrupoInterno
        '
        Me.txtGrupoInterno.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGrupoInterno.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrupoInterno.Location = New System.Drawing.Point(245, 56)
        Me.txtGrupoInterno.Margin = New System.Windows.Forms.Padding(6)
        Me.txtGrupoInterno.MaxLength = 32767
        Me.txtGrupoInterno.MultiLineScroll = False
        Me.txtGrupoInterno.Name = "txtGrupoInterno"
        Me.txtGrupoInterno.Password = False
        Me.txtGrupoInterno.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtGrupoInterno.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtGrupoInterno.PNFormato = PN_Text.TextFormato.PString
        Me.txtGrupoInterno.Size = New System.Drawing.Size(78, 24)
        Me.txtGrupoInterno.TabIndex = 4637
        Me.txtGrupoInterno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblGrupo
        '
        Me.lblGrupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblGrupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGrupo.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblGrupo.ForeColor = System.Drawing.Color.Black
        Me.lblGrupo.Location = New System.Drawing.Point(324, 56)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(217, 24)
        Me.lblGrupo.TabIndex = 4639
        Me.lblGrupo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(243, 40)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 15)
        Me.Label13.TabIndex = 4638
        Me.Label13.Text = "Grupo Interno"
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
        Me.btnFindGI.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindGI.IconSize = 24
        Me.btnFindGI.Location = New System.Drawing.Point(544, 50)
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
        Me.btnFindGI.PN_Style = Nothing
        Me.btnFindGI.Rotation = 0R
        Me.btnFindGI.Size = New System.Drawing.Size(30, 30)
        Me.btnFindGI.TabIndex = 4640
        Me.btnFindGI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindGI.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.lblTotMovEntradas)
        Me.TabPage3.Controls.Add(Me.lblTotMovSaidas)
        Me.TabPage3.Controls.Add(Me.cboDirecao)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.lblTotCustoMov)
        Me.TabPage3.Controls.Add(Me.btnImpMov)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.txtComplemento)
        Me.TabPage3.Controls.Add(Me.cboTipoMov)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.txtLocal)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.lblLocal)
        Me.TabPage3.Controls.Add(Me.btnFindLocal)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.txtCodigoProduto)
        Me.TabPage3.Controls.Add(Me.txtCodigoBarras)
        Me.TabPage3.Controls.Add(Me.btnFindProduto)
        Me.TabPage3.Controls.Add(Me.lblProduto)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.btnAtualizarMov)
        Me.TabPage3.Controls.Add(Me.dtMovDataFinal)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.dtMovDataInicio)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.grdMovimentos)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(995, 565)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkGray
        Me.Label38.Location = New System.Drawing.Point(496, 542)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(84, 15)
        Me.Label38.TabIndex = 4660
        Me.Label38.Text = "Total de Saídas"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkGray
        Me.Label39.Location = New System.Drawing.Point(496, 519)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 15)
        Me.Label39.TabIndex = 4659
        Me.Label39.Text = "Total de Entradas"
        '
        'lblTotMovEntradas
        '
        Me.lblTotMovEntradas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotMovEntradas.ForeColor = System.Drawing.Color.Green
        Me.lblTotMovEntradas.Location = New System.Drawing.Point(596, 515)
        Me.lblTotMovEntradas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotMovEntradas.Name = "lblTotMovEntradas"
        Me.lblTotMovEntradas.Size = New System.Drawing.Size(98, 20)
        Me.lblTotMovEntradas.TabIndex = 4658
        Me.lblTotMovEntradas.Text = "0"
        Me.lblTotMovEntradas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotMovSaidas
        '
        Me.lblTotMovSaidas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotMovSaidas.ForeColor = System.Drawing.Color.Firebrick
        Me.lblTotMovSaidas.Location = New System.Drawing.Point(596, 537)
        Me.lblTotMovSaidas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotMovSaidas.Name = "lblTotMovSaidas"
        Me.lblTotMovSaidas.Size = New System.Drawing.Size(98, 20)
        Me.lblTotMovSaidas.TabIndex = 4657
        Me.lblTotMovSaidas.Text = "0"
        Me.lblTotMovSaidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboDirecao
        '
        Me.cboDirecao.BackColor = System.Drawing.Color.White
        Me.cboDirecao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDirecao.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboDirecao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDirecao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboDirecao.FormattingEnabled = True
        Me.cboDirecao.Items.AddRange(New Object() {"(Todos)", "Operações", "Correções", "Transferencias", "Baixas", "Inventários"})
        Me.cboDirecao.Location = New System.Drawing.Point(767, 149)
        Me.cboDirecao.Margin = New System.Windows.Forms.Padding(2)
        Me.cboDirecao.Name = "cboDirecao"
        Me.cboDirecao.Size = New System.Drawing.Size(122, 25)
        Me.cboDirecao.TabIndex = 4655
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGray
        Me.Label28.Location = New System.Drawing.Point(764, 132)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 15)
        Me.Label28.TabIndex = 4656
        Me.Label28.Text = "Direção"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(793, 515)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 15)
        Me.Label26.TabIndex = 4654
        Me.Label26.Text = "Estoque, total Custo"
        '
        'lblTotCustoMov
        '
        Me.lblTotCustoMov.BackColor = System.Drawing.Color.Transparent
        Me.lblTotCustoMov.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCustoMov.ForeColor = System.Drawing.Color.Black
        Me.lblTotCustoMov.Location = New System.Drawing.Point(766, 529)
        Me.lblTotCustoMov.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotCustoMov.Name = "lblTotCustoMov"
        Me.lblTotCustoMov.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotCustoMov.Size = New System.Drawing.Size(140, 26)
        Me.lblTotCustoMov.TabIndex = 4653
        Me.lblTotCustoMov.Text = "0,00"
        Me.lblTotCustoMov.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImpMov
        '
        Me.btnImpMov.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImpMov.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpMov.FlatAppearance.BorderSize = 0
        Me.btnImpMov.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpMov.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImpMov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpMov.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImpMov.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpMov.ForeColor = System.Drawing.Color.White
        Me.btnImpMov.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnImpMov.IconColor = System.Drawing.Color.White
        Me.btnImpMov.IconSize = 24
        Me.btnImpMov.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImpMov.Location = New System.Drawing.Point(196, 518)
        Me.btnImpMov.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImpMov.Name = "btnImpMov"
        Me.btnImpMov.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImpMov.PN_BorderRadius = 4
        Me.btnImpMov.PN_BorderSize = 1
        Me.btnImpMov.PN_Checked = False
        Me.btnImpMov.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImpMov.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImpMov.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImpMov.PN_IsCheck = False
        Me.btnImpMov.PN_Style = "Primary"
        Me.btnImpMov.Rotation = 0R
        Me.btnImpMov.Size = New System.Drawing.Size(132, 38)
        Me.btnImpMov.TabIndex = 4652
        Me.btnImpMov.Text = "Imprimir"
        Me.btnImpMov.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpMov.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(696, 79)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 15)
        Me.Label6.TabIndex = 4651
        Me.Label6.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtComplemento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Location = New System.Drawing.Point(699, 96)
        Me.txtComplemento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtComplemento.MaxLength = 32767
        Me.txtComplemento.MultiLineScroll = False
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Password = False
        Me.txtComplemento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtComplemento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtComplemento.PNFormato = PN_Text.TextFormato.PString
        Me.txtComplemento.Size = New System.Drawing.Size(190, 24)
        Me.txtComplemento.TabIndex = 4649
        Me.txtComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'cboTipoMov
        '
        Me.cboTipoMov.BackColor = System.Drawing.Color.White
        Me.cboTipoMov.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoMov.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboTipoMov.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoMov.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipoMov.FormattingEnabled = True
        Me.cboTipoMov.Items.AddRange(New Object() {"(Todos)", "Operações", "Correções", "Transferencias", "Baixas", "Inventários"})
        Me.cboTipoMov.Location = New System.Drawing.Point(552, 149)
        Me.cboTipoMov.Margin = New System.Windows.Forms.Padding(2)
        Me.cboTipoMov.Name = "cboTipoMov"
        Me.cboTipoMov.Size = New System.Drawing.Size(139, 25)
        Me.cboTipoMov.TabIndex = 4648
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(547, 132)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 15)
        Me.Label5.TabIndex = 4649
        Me.Label5.Text = "Tipo de movimento"
        '
        'txtLocal
        '
        Me.txtLocal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocal.Location = New System.Drawing.Point(196, 149)
        Me.txtLocal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtLocal.MaxLength = 32767
        Me.txtLocal.MultiLineScroll = False
        Me.txtLocal.Name = "txtLocal"
        Me.txtLocal.Password = False
        Me.txtLocal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtLocal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtLocal.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtLocal.Size = New System.Drawing.Size(58, 24)
        Me.txtLocal.TabIndex = 4646
        Me.txtLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(193, 132)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 15)
        Me.Label11.TabIndex = 4644
        Me.Label11.Text = "Local"
        '
        'lblLocal
        '
        Me.lblLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblLocal.ForeColor = System.Drawing.Color.Black
        Me.lblLocal.Location = New System.Drawing.Point(255, 149)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(241, 24)
        Me.lblLocal.TabIndex = 4645
        Me.lblLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindLocal
        '
        Me.btnFindLocal.BackColor = System.Drawing.Color.Transparent
        Me.btnFindLocal.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindLocal.FlatAppearance.BorderSize = 0
        Me.btnFindLocal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindLocal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindLocal.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindLocal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindLocal.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindLocal.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindLocal.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindLocal.IconSize = 24
        Me.btnFindLocal.Location = New System.Drawing.Point(499, 143)
        Me.btnFindLocal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindLocal.Name = "btnFindLocal"
        Me.btnFindLocal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindLocal.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindLocal.PN_BorderRadius = 0
        Me.btnFindLocal.PN_BorderSize = 0
        Me.btnFindLocal.PN_Checked = False
        Me.btnFindLocal.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindLocal.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindLocal.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindLocal.PN_IsCheck = False
        Me.btnFindLocal.PN_Style = Nothing
        Me.btnFindLocal.Rotation = 0R
        Me.btnFindLocal.Size = New System.Drawing.Size(30, 30)
        Me.btnFindLocal.TabIndex = 4647
        Me.btnFindLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindLocal.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(193, 77)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 15)
        Me.Label4.TabIndex = 4643
        Me.Label4.Text = "Código Barras"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(327, 77)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 15)
        Me.Label3.TabIndex = 4642
        Me.Label3.Text = "Cód. Interno"
        '
        'txtCodigoProduto
        '
        Me.txtCodigoProduto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoProduto.Location = New System.Drawing.Point(330, 94)
        Me.txtCodigoProduto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoProduto.MaxLength = 32767
        Me.txtCodigoProduto.MultiLineScroll = False
        Me.txtCodigoProduto.Name = "txtCodigoProduto"
        Me.txtCodigoProduto.Password = False
        Me.txtCodigoProduto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoProduto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoProduto.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoProduto.Size = New System.Drawing.Size(68, 24)
        Me.txtCodigoProduto.TabIndex = 4641
        Me.txtCodigoProduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCodigoBarras
        '
        Me.txtCodigoBarras.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoBarras.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoBarras.Location = New System.Drawing.Point(195, 94)
        Me.txtCodigoBarras.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoBarras.MaxLength = 32767
        Me.txtCodigoBarras.MultiLineScroll = False
        Me.txtCodigoBarras.Name = "txtCodigoBarras"
        Me.txtCodigoBarras.Password = False
        Me.txtCodigoBarras.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoBarras.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoBarras.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoBarras.Size = New System.Drawing.Size(123, 24)
        Me.txtCodigoBarras.TabIndex = 4640
        Me.txtCodigoBarras.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindProduto
        '
        Me.btnFindProduto.BackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindProduto.FlatAppearance.BorderSize = 0
        Me.btnFindProduto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindProduto.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindProduto.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindProduto.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindProduto.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindProduto.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnFindProduto.IconSize = 24
        Me.btnFindProduto.Location = New System.Drawing.Point(664, 89)
        Me.btnFindProduto.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindProduto.Name = "btnFindProduto"
        Me.btnFindProduto.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindProduto.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindProduto.PN_BorderRadius = 0
        Me.btnFindProduto.PN_BorderSize = 0
        Me.btnFindProduto.PN_Checked = False
        Me.btnFindProduto.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindProduto.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindProduto.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindProduto.PN_IsCheck = False
        Me.btnFindProduto.PN_Style = Nothing
        Me.btnFindProduto.Rotation = 0R
        Me.btnFindProduto.Size = New System.Drawing.Size(30, 30)
        Me.btnFindProduto.TabIndex = 4642
        Me.btnFindProduto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindProduto.UseVisualStyleBackColor = False
        '
        'lblProduto
        '
        Me.lblProduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblProduto.ForeColor = System.Drawing.Color.Black
        Me.lblProduto.Location = New System.Drawing.Point(411, 95)
        Me.lblProduto.Name = "lblProduto"
        Me.lblProduto.Size = New System.Drawing.Size(251, 24)
        Me.lblProduto.TabIndex = 4638
        Me.lblProduto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(408, 77)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 15)
        Me.Label2.TabIndex = 4637
        Me.Label2.Text = "Produto"
        '
        'btnAtualizarMov
        '
        Me.btnAtualizarMov.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizarMov.FlatAppearance.BorderSize = 0
        Me.btnAtualizarMov.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizarMov.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizarMov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizarMov.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizarMov.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizarMov.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizarMov.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizarMov.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btnAtualizarMov.IconSize = 35
        Me.btnAtualizarMov.Location = New System.Drawing.Point(918, 87)
        Me.btnAtualizarMov.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizarMov.Name = "btnAtualizarMov"
        Me.btnAtualizarMov.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizarMov.PN_BorderRadius = 0
        Me.btnAtualizarMov.PN_BorderSize = 0
        Me.btnAtualizarMov.PN_Checked = False
        Me.btnAtualizarMov.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizarMov.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizarMov.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtualizarMov.PN_IsCheck = False
        Me.btnAtualizarMov.PN_Style = Nothing
        Me.btnAtualizarMov.Rotation = 0R
        Me.btnAtualizarMov.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizarMov.TabIndex = 4650
        Me.btnAtualizarMov.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizarMov.UseVisualStyleBackColor = False
        '
        'dtMovDataFinal
        '
        Me.dtMovDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMovDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMovDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtMovDataFinal.Location = New System.Drawing.Point(27, 127)
        Me.dtMovDataFinal.Name = "dtMovDataFinal"
        Me.dtMovDataFinal.ShowCheckBox = True
        Me.dtMovDataFinal.Size = New System.Drawing.Size(138, 27)
        Me.dtMovDataFinal.TabIndex = 4634
        Me.dtMovDataFinal.Tag = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(24, 77)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(99, 15)
        Me.Label21.TabIndex = 4635
        Me.Label21.Text = "Movimento entre"
        '
        'dtMovDataInicio
        '
        Me.dtMovDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMovDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtMovDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtMovDataInicio.Location = New System.Drawing.Point(27, 95)
        Me.dtMovDataInicio.Name = "dtMovDataInicio"
        Me.dtMovDataInicio.ShowCheckBox = True
        Me.dtMovDataInicio.Size = New System.Drawing.Size(138, 27)
        Me.dtMovDataInicio.TabIndex = 4633
        Me.dtMovDataInicio.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(22, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label1.Size = New System.Drawing.Size(266, 34)
        Me.Label1.TabIndex = 4631
        Me.Label1.Text = "Pesquisa de Movimentação"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'grdMovimentos
        '
        Me.grdMovimentos.AllowUserToAddRows = False
        Me.grdMovimentos.AllowUserToOrderColumns = True
        Me.grdMovimentos.AllowUserToResizeRows = False
        Me.grdMovimentos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdMovimentos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdMovimentos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdMovimentos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMovimentos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdMovimentos.ColumnHeadersHeight = 35
        Me.grdMovimentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdMovimentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colmData, Me.colmTipoMov, Me.colmProduto, Me.colmComplemento, Me.colmTipoES, Me.colmQuantidade, Me.colmLocal, Me.colmSaldo, Me.colmCodProduto, Me.colmCusto, Me.colmTotCusto})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdMovimentos.DefaultCellStyle = DataGridViewCellStyle14
        Me.grdMovimentos.EnableHeadersVisualStyles = False
        Me.grdMovimentos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdMovimentos.Location = New System.Drawing.Point(27, 201)
        Me.grdMovimentos.MultiSelect = False
        Me.grdMovimentos.Name = "grdMovimentos"
        Me.grdMovimentos.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMovimentos.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grdMovimentos.RowHeadersVisible = False
        Me.grdMovimentos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.grdMovimentos.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.grdMovimentos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMovimentos.RowTemplate.Height = 28
        Me.grdMovimentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMovimentos.ShowEditingIcon = False
        Me.grdMovimentos.Size = New System.Drawing.Size(933, 304)
        Me.grdMovimentos.TabIndex = 4630
        '
        'colmData
        '
        Me.colmData.DataPropertyName = "DataMovimento"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colmData.DefaultCellStyle = DataGridViewCellStyle17
        Me.colmData.HeaderText = "Data / Hora"
        Me.colmData.Name = "colmData"
        Me.colmData.ReadOnly = True
        Me.colmData.Width = 160
        '
        'colmTipoMov
        '
        Me.colmTipoMov.DataPropertyName = "CodigoHistorico"
        Me.colmTipoMov.HeaderText = "Tipo mov."
        Me.colmTipoMov.Name = "colmTipoMov"
        Me.colmTipoMov.ReadOnly = True
        '
        'colmProduto
        '
        Me.colmProduto.DataPropertyName = "Descricao"
        Me.colmProduto.HeaderText = "Descrição"
        Me.colmProduto.Name = "colmProduto"
        Me.colmProduto.ReadOnly = True
        '
        'colmComplemento
        '
        Me.colmComplemento.DataPropertyName = "Complemento"
        Me.colmComplemento.HeaderText = "Complemento"
        Me.colmComplemento.Name = "colmComplemento"
        Me.colmComplemento.ReadOnly = True
        Me.colmComplemento.Width = 250
        '
        'colmTipoES
        '
        Me.colmTipoES.DataPropertyName = "TipoES"
        Me.colmTipoES.HeaderText = "TipoES"
        Me.colmTipoES.Name = "colmTipoES"
        Me.colmTipoES.ReadOnly = True
        Me.colmTipoES.Visible = False
        '
        'colmQuantidade
        '
        Me.colmQuantidade.DataPropertyName = "Quantidade"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colmQuantidade.DefaultCellStyle = DataGridViewCellStyle18
        Me.colmQuantidade.HeaderText = "Quantidade"
        Me.colmQuantidade.Name = "colmQuantidade"
        Me.colmQuantidade.ReadOnly = True
        Me.colmQuantidade.Width = 80
        '
        'colmLocal
        '
        Me.colmLocal.DataPropertyName = "NomeLocal"
        Me.colmLocal.HeaderText = "Local"
        Me.colmLocal.Name = "colmLocal"
        Me.colmLocal.ReadOnly = True
        Me.colmLocal.Width = 80
        '
        'colmSaldo
        '
        Me.colmSaldo.DataPropertyName = "Calc_SaldoEstoque"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colmSaldo.DefaultCellStyle = DataGridViewCellStyle19
        Me.colmSaldo.HeaderText = "Saldo"
        Me.colmSaldo.Name = "colmSaldo"
    End Sub

End Class
