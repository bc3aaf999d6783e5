Partial Class fComprasAdd
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentResumo()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(908, 489)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGray
        Me.Label33.Location = New System.Drawing.Point(320, 157)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 15)
        Me.Label33.TabIndex = 4645
        Me.Label33.Text = "Descontos"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGray
        Me.Label32.Location = New System.Drawing.Point(281, 290)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 15)
        Me.Label32.TabIndex = 4644
        Me.Label32.Text = "X"
        '
        'btnGerar
        '
        Me.btnGerar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGerar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGerar.FlatAppearance.BorderSize = 0
        Me.btnGerar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnGerar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnGerar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGerar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGerar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGerar.ForeColor = System.Drawing.Color.White
        Me.btnGerar.IconChar = FontAwesome.Sharp.IconChar.SyncAlt
        Me.btnGerar.IconColor = System.Drawing.Color.White
        Me.btnGerar.IconSize = 16
        Me.btnGerar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGerar.Location = New System.Drawing.Point(301, 277)
        Me.btnGerar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGerar.Name = "btnGerar"
        Me.btnGerar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnGerar.PN_BorderRadius = 4
        Me.btnGerar.PN_BorderSize = 1
        Me.btnGerar.PN_Checked = False
        Me.btnGerar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnGerar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnGerar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnGerar.PN_IsCheck = False
        Me.btnGerar.PN_Style = Nothing
        Me.btnGerar.Rotation = 0R
        Me.btnGerar.Size = New System.Drawing.Size(112, 28)
        Me.btnGerar.TabIndex = 4643
        Me.btnGerar.Text = "Gerar"
        Me.btnGerar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGerar.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(31, 221)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 21)
        Me.Label30.TabIndex = 4638
        Me.Label30.Text = "Financeiro"
        '
        'btnVoltarR
        '
        Me.btnVoltarR.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnVoltarR.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoltarR.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarR.FlatAppearance.BorderSize = 0
        Me.btnVoltarR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnVoltarR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoltarR.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVoltarR.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoltarR.ForeColor = System.Drawing.Color.White
        Me.btnVoltarR.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleLeft
        Me.btnVoltarR.IconColor = System.Drawing.Color.White
        Me.btnVoltarR.IconSize = 24
        Me.btnVoltarR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoltarR.Location = New System.Drawing.Point(319, 452)
        Me.btnVoltarR.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoltarR.Name = "btnVoltarR"
        Me.btnVoltarR.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVoltarR.PN_BorderRadius = 4
        Me.btnVoltarR.PN_BorderSize = 1
        Me.btnVoltarR.PN_Checked = False
        Me.btnVoltarR.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVoltarR.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVoltarR.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVoltarR.PN_IsCheck = False
        Me.btnVoltarR.PN_Style = "Info"
        Me.btnVoltarR.Rotation = 0R
        Me.btnVoltarR.Size = New System.Drawing.Size(132, 38)
        Me.btnVoltarR.TabIndex = 4637
        Me.btnVoltarR.Text = "Voltar"
        Me.btnVoltarR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoltarR.UseVisualStyleBackColor = False
        '
        'btnGravar
        '
        Me.btnGravar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnGravar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnGravar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnGravar.FlatAppearance.BorderSize = 0
        Me.btnGravar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnGravar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnGravar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGravar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnGravar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGravar.ForeColor = System.Drawing.Color.White
        Me.btnGravar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnGravar.IconColor = System.Drawing.Color.White
        Me.btnGravar.IconSize = 24
        Me.btnGravar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGravar.Location = New System.Drawing.Point(463, 452)
        Me.btnGravar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnGravar.PN_BorderRadius = 4
        Me.btnGravar.PN_BorderSize = 1
        Me.btnGravar.PN_Checked = False
        Me.btnGravar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnGravar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnGravar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnGravar.PN_IsCheck = False
        Me.btnGravar.PN_Style = "Success"
        Me.btnGravar.Rotation = 0R
        Me.btnGravar.Size = New System.Drawing.Size(132, 38)
        Me.btnGravar.TabIndex = 4636
        Me.btnGravar.Text = "Gravar"
        Me.btnGravar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGravar.UseVisualStyleBackColor = False
        '
        'btnFindCC
        '
        Me.btnFindCC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFindCC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCC.FlatAppearance.BorderSize = 0
        Me.btnFindCC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindCC.IconSize = 24
        Me.btnFindCC.Location = New System.Drawing.Point(388, 387)
        Me.btnFindCC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCC.Name = "btnFindCC"
        Me.btnFindCC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCC.PN_BorderRadius = 0
        Me.btnFindCC.PN_BorderSize = 0
        Me.btnFindCC.PN_Checked = False
        Me.btnFindCC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCC.PN_IsCheck = False
        Me.btnFindCC.PN_Style = Nothing
        Me.btnFindCC.Rotation = 0R
        Me.btnFindCC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCC.TabIndex = 4635
        Me.btnFindCC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCC.UseVisualStyleBackColor = False
        '
        'lblCentroCusto
        '
        Me.lblCentroCusto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblCentroCusto.Location = New System.Drawing.Point(115, 393)
        Me.lblCentroCusto.Name = "lblCentroCusto"
        Me.lblCentroCusto.Size = New System.Drawing.Size(270, 24)
        Me.lblCentroCusto.TabIndex = 4634
        Me.lblCentroCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(52, 378)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 15)
        Me.Label27.TabIndex = 4633
        Me.Label27.Text = "Centro de Custo"
        '
        'txtCentroCusto
        '
        Me.txtCentroCusto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCentroCusto.Location = New System.Drawing.Point(55, 393)
        Me.txtCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCentroCusto.MaxLength = 32767
        Me.txtCentroCusto.MultiLineScroll = False
        Me.txtCentroCusto.Name = "txtCentroCusto"
        Me.txtCentroCusto.Password = False
        Me.txtCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCentroCusto.PNFormato = PN_Text.TextFormato.PString
        Me.txtCentroCusto.Size = New System.Drawing.Size(59, 24)
        Me.txtCentroCusto.TabIndex = 4632
        Me.txtCentroCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindPC
        '
        Me.btnFindPC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFindPC.BackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindPC.FlatAppearance.BorderSize = 0
        Me.btnFindPC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindPC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindPC.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindPC.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindPC.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindPC.IconSize = 24
        Me.btnFindPC.Location = New System.Drawing.Point(388, 331)
        Me.btnFindPC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindPC.Name = "btnFindPC"
        Me.btnFindPC.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindPC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindPC.PN_BorderRadius = 0
        Me.btnFindPC.PN_BorderSize = 0
        Me.btnFindPC.PN_Checked = False
        Me.btnFindPC.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindPC.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindPC.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindPC.PN_IsCheck = False
        Me.btnFindPC.PN_Style = Nothing
        Me.btnFindPC.Rotation = 0R
        Me.btnFindPC.Size = New System.Drawing.Size(30, 30)
        Me.btnFindPC.TabIndex = 4631
        Me.btnFindPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindPC.UseVisualStyleBackColor = False
        '
        'lblPlanoContas
        '
        Me.lblPlanoContas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblPlanoContas.Location = New System.Drawing.Point(115, 337)
        Me.lblPlanoContas.Name = "lblPlanoContas"
        Me.lblPlanoContas.Size = New System.Drawing.Size(270, 24)
        Me.lblPlanoContas.TabIndex = 4630
        Me.lblPlanoContas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGray
        Me.Label28.Location = New System.Drawing.Point(52, 322)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(93, 15)
        Me.Label28.TabIndex = 4629
        Me.Label28.Text = "Plano de Contas"
        '
        'txtPlanoContas
        '
        Me.txtPlanoContas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtPlanoContas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanoContas.Location = New System.Drawing.Point(55, 337)
        Me.txtPlanoContas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPlanoContas.MaxLength = 32767
        Me.txtPlanoContas.MultiLineScroll = False
        Me.txtPlanoContas.Name = "txtPlanoContas"
        Me.txtPlanoContas.Password = False
        Me.txtPlanoContas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPlanoContas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPlanoContas.PNFormato = PN_Text.TextFormato.PString
        Me.txtPlanoContas.Size = New System.Drawing.Size(59, 24)
        Me.txtPlanoContas.TabIndex = 4628
        Me.txtPlanoContas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grdVencimentos
        '
        Me.grdVencimentos.AllowUserToAddRows = False
        Me.grdVencimentos.AllowUserToDeleteRows = False
        Me.grdVencimentos.AllowUserToOrderColumns = True
        Me.grdVencimentos.AllowUserToResizeRows = False
        Me.grdVencimentos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdVencimentos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdVencimentos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdVencimentos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdVencimentos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVencimentos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle66
        Me.grdVencimentos.ColumnHeadersHeight = 35
        Me.grdVencimentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdVencimentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colrBoleto, Me.colrVencimento, Me.colrValor})
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdVencimentos.DefaultCellStyle = DataGridViewCellStyle67
        Me.grdVencimentos.EnableHeadersVisualStyles = False
        Me.grdVencimentos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdVencimentos.Location = New System.Drawing.Point(461, 264)
        Me.grdVencimentos.MultiSelect = False
        Me.grdVencimentos.Name = "grdVencimentos"
        Me.grdVencimentos.ReadOnly = True
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVencimentos.RowHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.grdVencimentos.RowHeadersVisible = False
        Me.grdVencimentos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle69.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.Color.Black
        Me.grdVencimentos.RowsDefaultCellStyle = DataGridViewCellStyle69
        Me.grdVencimentos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdVencimentos.RowTemplate.Height = 28
        Me.grdVencimentos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdVencimentos.ShowEditingIcon = False
        Me.grdVencimentos.Size = New System.Drawing.Size(405, 155)
        Me.grdVencimentos.TabIndex = 4627
        '
        'colrBoleto
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colrBoleto.DefaultCellStyle = DataGridViewCellStyle70
        Me.colrBoleto.HeaderText = "Fatura"
        Me.colrBoleto.Name = "colrBoleto"
        Me.colrBoleto.ReadOnly = True
        Me.colrBoleto.Width = 150
        '
        'colrVencimento
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colrVencimento.DefaultCellStyle = DataGridViewCellStyle71
        Me.colrVencimento.HeaderText = "Vencimento"
        Me.colrVencimento.Name = "colrVencimento"
        Me.colrVencimento.ReadOnly = True
        Me.colrVencimento.Width = 120
        '
        'colrValor
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.Format = "N2"
        Me.colrValor.DefaultCellStyle = DataGridViewCellStyle72
        Me.colrValor.HeaderText = "Valor"
        Me.colrValor.Name = "colrValor"
        Me.colrValor.ReadOnly = True
        Me.colrValor.Width = 110
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(52, 262)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 15)
        Me.Label26.TabIndex = 4625
        Me.Label26.Text = "Forma de Cobrança"
        '
        'cboFormaPgto
        '
        Me.cboFormaPgto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboFormaPgto.BackColor = System.Drawing.Color.White
        Me.cboFormaPgto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormaPgto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboFormaPgto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFormaPgto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFormaPgto.FormattingEnabled = True
        Me.cboFormaPgto.Location = New System.Drawing.Point(55, 280)
        Me.cboFormaPgto.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFormaPgto.Name = "cboFormaPgto"
        Me.cboFormaPgto.Size = New System.Drawing.Size(158, 25)
        Me.cboFormaPgto.TabIndex = 4624
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(228, 264)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 15)
        Me.Label25.TabIndex = 4623
        Me.Label25.Text = "Parcelas"
        '
        'txtParcelas
        '
        Me.txtParcelas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtParcelas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtParcelas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParcelas.Location = New System.Drawing.Point(231, 281)
        Me.txtParcelas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtParcelas.MaxLength = 32767
        Me.txtParcelas.MultiLineScroll = False
        Me.txtParcelas.Name = "txtParcelas"
        Me.txtParcelas.Password = False
        Me.txtParcelas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtParcelas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtParcelas.PNFormato = PN_Text.TextFormato.PString
        Me.txtParcelas.Size = New System.Drawing.Size(47, 24)
        Me.txtParcelas.TabIndex = 4622
        Me.txtParcelas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCofins
        '
        Me.lblCofins.BackColor = System.Drawing.Color.Transparent
        Me.lblCofins.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblCofins.ForeColor = System.Drawing.Color.Black
        Me.lblCofins.Location = New System.Drawing.Point(447, 30)
        Me.lblCofins.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCofins.Name = "lblCofins"
        Me.lblCofins.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblCofins.Size = New System.Drawing.Size(48, 26)
        Me.lblCofins.TabIndex = 4621
        Me.lblCofins.Text = "0,00"
        Me.lblCofins.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCofins.Visible = False
        '
        'lblPIS
        '
        Me.lblPIS.BackColor = System.Drawing.Color.Transparent
        Me.lblPIS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblPIS.ForeColor = System.Drawing.Color.Black
        Me.lblPIS.Location = New System.Drawing.Point(502, 30)
        Me.lblPIS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPIS.Name = "lblPIS"
        Me.lblPIS.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblPIS.Size = New System.Drawing.Size(48, 26)
        Me.lblPIS.TabIndex = 4620
        Me.lblPIS.Text = "0,00"
        Me.lblPIS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPIS.Visible = False
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(694, 155)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(93, 15)
        Me.Label23.TabIndex = 4619
        Me.Label23.Text = "Total Nota Fiscal"
        '
        'lblTotalFinal
        '
        Me.lblTotalFinal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotalFinal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalFinal.Font = New System.Drawing.Font("Segoe UI Semibold", 12.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotalFinal.ForeColor = System.Drawing.Color.Black
        Me.lblTotalFinal.Location = New System.Drawing.Point(685, 168)
        Me.lblTotalFinal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalFinal.Name = "lblTotalFinal"
        Me.lblTotalFinal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalFinal.Size = New System.Drawing.Size(100, 26)
        Me.lblTotalFinal.TabIndex = 4618
        Me.lblTotalFinal.Text = "0,00"
        Me.lblTotalFinal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(603, 155)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 15)
        Me.Label20.TabIndex = 4617
        Me.Label20.Text = "Frete"
        '
        'lblFrete
        '
        Me.lblFrete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblFrete.BackColor = System.Drawing.Color.Transparent
        Me.lblFrete.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrete.ForeColor = System.Drawing.Color.Black
        Me.lblFrete.Location = New System.Drawing.Point(536, 170)
        Me.lblFrete.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFrete.Name = "lblFrete"
        Me.lblFrete.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblFrete.Size = New System.Drawing.Size(100, 26)
        Me.lblFrete.TabIndex = 4616
        Me.lblFrete.Text = "0,00"
        Me.lblFrete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(454, 155)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 15)
        Me.Label24.TabIndex = 4615
        Me.Label24.Text = "Despesas"
        '
        'lblDespesas
        '
        Me.lblDespesas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblDespesas.BackColor = System.Drawing.Color.Transparent
        Me.lblDespesas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDespesas.ForeColor = System.Drawing.Color.Black
        Me.lblDespesas.Location = New System.Drawing.Point(409, 170)
        Me.lblDespesas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDespesas.Name = "lblDespesas"
        Me.lblDespesas.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblDespesas.Size = New System.Drawing.Size(100, 26)
        Me.lblDespesas.TabIndex = 4614
        Me.lblDespesas.Text = "0,00"
        Me.lblDespesas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotIPI
        '
        Me.lblTotIPI.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotIPI.BackColor = System.Drawing.Color.Transparent
        Me.lblTotIPI.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotIPI.ForeColor = System.Drawing.Color.Black
        Me.lblTotIPI.Location = New System.Drawing.Point(155, 172)
        Me.lblTotIPI.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotIPI.Name = "lblTotIPI"
        Me.lblTotIPI.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotIPI.Size = New System.Drawing.Size(100, 26)
        Me.lblTotIPI.TabIndex = 4613
        Me.lblTotIPI.Text = "0,00"
        Me.lblTotIPI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(235, 157)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 15)
        Me.Label22.TabIndex = 4612
        Me.Label22.Text = "IPI"
        '
        'lblDescontos
        '
        Me.lblDescontos.BackColor = System.Drawing.Color.Transparent
        Me.lblDescontos.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblDescontos.ForeColor = System.Drawing.Color.Black
        Me.lblDescontos.Location = New System.Drawing.Point(282, 172)
        Me.lblDescontos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDescontos.Name = "lblDescontos"
        Me.lblDescontos.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblDescontos.Size = New System.Drawing.Size(100, 26)
        Me.lblDescontos.TabIndex = 4611
        Me.lblDescontos.Text = "0,00"
        Me.lblDescontos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotST
        '
        Me.lblTotST.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotST.BackColor = System.Drawing.Color.Transparent
        Me.lblTotST.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotST.ForeColor = System.Drawing.Color.Black
        Me.lblTotST.Location = New System.Drawing.Point(409, 121)
        Me.lblTotST.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotST.Name = "lblTotST"
        Me.lblTotST.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotST.Size = New System.Drawing.Size(100, 26)
        Me.lblTotST.TabIndex = 4610
        Me.lblTotST.Text = "0,00"
        Me.lblTotST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(445, 106)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 15)
        Me.Label21.TabIndex = 4609
        Me.Label21.Text = "Subst. Trib."
        '
        'lblBaseST
        '
        Me.lblBaseST.BackColor = System.Drawing.Color.Transparent
        Me.lblBaseST.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblBaseST.ForeColor = System.Drawing.Color.Black
        Me.lblBaseST.Location = New System.Drawing.Point(557, 30)
        Me.lblBaseST.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBaseST.Name = "lblBaseST"
        Me.lblBaseST.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblBaseST.Size = New System.Drawing.Size(54, 26)
        Me.lblBaseST.TabIndex = 4608
        Me.lblBaseST.Text = "0,00"
        Me.lblBaseST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBaseST.Visible = False
        '
        'lblTotICMS
        '
        Me.lblTotICMS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotICMS.BackColor = System.Drawing.Color.Transparent
        Me.lblTotICMS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotICMS.ForeColor = System.Drawing.Color.Black
        Me.lblTotICMS.Location = New System.Drawing.Point(282, 121)
        Me.lblTotICMS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotICMS.Name = "lblTotICMS"
        Me.lblTotICMS.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotICMS.Size = New System.Drawing.Size(100, 26)
        Me.lblTotICMS.TabIndex = 4607
        Me.lblTotICMS.Text = "0,00"
        Me.lblTotICMS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(305, 106)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 15)
        Me.Label18.TabIndex = 4606
        Me.Label18.Text = "ICMS Crédito"
        '
        'lblBaseICMS
        '
        Me.lblBaseICMS.BackColor = System.Drawing.Color.Transparent
        Me.lblBaseICMS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblBaseICMS.ForeColor = System.Drawing.Color.Black
        Me.lblBaseICMS.Location = New System.Drawing.Point(315, 30)
        Me.lblBaseICMS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBaseICMS.Name = "lblBaseICMS"
        Me.lblBaseICMS.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblBaseICMS.Size = New System.Drawing.Size(66, 26)
        Me.lblBaseICMS.TabIndex = 4605
        Me.lblBaseICMS.Text = "0,00"
        Me.lblBaseICMS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBaseICMS.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(702, 91)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 15)
        Me.Label17.TabIndex = 4604
        Me.Label17.Text = "Total Produtos"
        '
        'lblTotalProdutos
        '
        Me.lblTotalProdutos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotalProdutos.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalProdutos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalProdutos.ForeColor = System.Drawing.Color.Black
        Me.lblTotalProdutos.Location = New System.Drawing.Point(685, 106)
        Me.lblTotalProdutos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTotalProdutos.Name = "lblTotalProdutos"
        Me.lblTotalProdutos.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTotalProdutos.Size = New System.Drawing.Size(100, 26)
        Me.lblTotalProdutos.TabIndex = 4603
        Me.lblTotalProdutos.Text = "0,00"
        Me.lblTotalProdutos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(28, 30)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label16.Size = New System.Drawing.Size(178, 47)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Resumo Final"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnMeuXML)
        Me.pnlMenuL.Controls.Add(Me.lblLoja)
        Me.pnlMenuL.Controls.Add(Me.btnAConsCompras)
        Me.pnlMenuL.Controls.Add(Me.btnLPagar)
        Me.pnlMenuL.Controls.Add(Me.btnProdutos)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAResumo)
        Me.pnlMenuL.Controls.Add(Me.btnAPrecoVenda)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAProdutos)
        Me.pnlMenuL.Controls.Add(Me.btnAInicio)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 506)
        Me.pnlMenuL.TabIndex = 10
        '
        'btnMeuXML
        '
        Me.btnMeuXML.BackColor = System.Drawing.Color.Transparent
        Me.btnMeuXML.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMeuXML.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnMeuXML.FlatAppearance.BorderSize = 0
        Me.btnMeuXML.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnMeuXML.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnMeuXML.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMeuXML.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMeuXML.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeuXML.ForeColor = System.Drawing.Color.White
        Me.btnMeuXML.IconChar = FontAwesome.Sharp.IconChar.Folder
        Me.btnMeuXML.IconColor = System.Drawing.Color.White
        Me.btnMeuXML.IconSize = 22
        Me.btnMeuXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMeuXML.Location = New System.Drawing.Point(0, 310)
        Me.btnMeuXML.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMeuXML.Name = "btnMeuXML"
        Me.btnMeuXML.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnMeuXML.Rotation = 0R
        Me.btnMeuXML.Size = New System.Drawing.Size(188, 30)
        Me.btnMeuXML.TabIndex = 4688
        Me.btnMeuXML.Text = "MeuXML.com"
        Me.btnMeuXML.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuXML.UseVisualStyleBackColor = False
        '
        'lblLoja
        '
        Me.lblLoja.BackColor = System.Drawing.Color.Transparent
        Me.lblLoja.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblLoja.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoja.ForeColor = System.Drawing.Color.Gold
        Me.lblLoja.Location = New System.Drawing.Point(0, 482)
        Me.lblLoja.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLoja.Name = "lblLoja"
        Me.lblLoja.Size = New System.Drawing.Size(188, 24)
        Me.lblLoja.TabIndex = 4687
        Me.lblLoja.Text = "Loja - 000001"
        Me.lblLoja.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAConsCompras
        '
        Me.btnAConsCompras.BackColor = System.Drawing.Color.Transparent
        Me.btnAConsCompras.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAConsCompras.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnAConsCompras.FlatAppearance.BorderSize = 0
        Me.btnAConsCompras.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnAConsCompras.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnAConsCompras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAConsCompras.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAConsCompras.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAConsCompras.ForeColor = System.Drawing.Color.White
        Me.btnAConsCompras.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnAConsCompras.IconColor = System.Drawing.Color.White
        Me.btnAConsCompras.IconSize = 22
        Me.btnAConsCompras.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAConsCompras.Location = New System.Drawing.Point(0, 280)
        Me.btnAConsCompras.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAConsCompras.Name = "btnAConsCompras"
        Me.btnAConsCompras.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAConsCompras.Rotation = 0R
        Me.btnAConsCompras.Size = New System.Drawing.Size(188, 30)
        Me.btnAConsCompras.TabIndex = 44
        Me.btnAConsCompras.Text = "Compras"
        Me.btnAConsCompras.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAConsCompras.UseVisualStyleBackColor = False
        '
        'btnLPagar
        '
        Me.btnLPagar.BackColor = System.Drawing.Color.Transparent
        Me.btnLPagar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLPagar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLPagar.FlatAppearance.BorderSize = 0
        Me.btnLPagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLPagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLPagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLPagar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLPagar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPagar.ForeColor = System.Drawing.Color.White
        Me.btnLPagar.IconChar = FontAwesome.Sharp.IconChar.HandHoldingUsd
        Me.btnLPagar.IconColor = System.Drawing.Color.LightCoral
        Me.btnLPagar.IconSize = 22
        Me.btnLPagar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPagar.Location = New System.Drawing.Point(0, 250)
        Me.btnLPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLPagar.Name = "btnLPagar"
        Me.btnLPagar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLPagar.Rotation = 0R
        Me.btnLPagar.Size = New System.Drawing.Size(188, 30)
        Me.btnLPagar.TabIndex = 45
        Me.btnLPagar.Text = "Pagar"
        Me.btnLPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLPagar.UseVisualStyleBackColor = False
        '
        'btnProdutos
        '
        Me.btnProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnProdutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProdutos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.btnProdutos.FlatAppearance.BorderSize = 0
        Me.btnProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProdutos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProdutos.ForeColor = System.Drawing.Color.White
        Me.btnProdutos.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnProdutos.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnProdutos.IconSize = 22
        Me.btnProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProdutos.Location = New System.Drawing.Point(0, 220)
        Me.btnProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProdutos.Name = "btnProdutos"
        Me.btnProdutos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnProdutos.Rotation = 0R
        Me.btnProdutos.Size = New System.Drawing.Size(188, 30)
        Me.btnProdutos.TabIndex = 43
        Me.btnProdutos.Text = "Produtos"
        Me.btnProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdutos.UseVisualStyleBackColor = False
    End Sub

End Class
