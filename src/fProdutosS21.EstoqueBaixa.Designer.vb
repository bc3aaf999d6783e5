Partial Class fProdutosS21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentEstoqueBaixa()
        Me.txtETQuantidade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtETQuantidade.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtETQuantidade.Location = New System.Drawing.Point(547, 144)
        Me.txtETQuantidade.Margin = New System.Windows.Forms.Padding(6)
        Me.txtETQuantidade.MaxLength = 32767
        Me.txtETQuantidade.MultiLineScroll = False
        Me.txtETQuantidade.Name = "txtETQuantidade"
        Me.txtETQuantidade.Password = False
        Me.txtETQuantidade.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtETQuantidade.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtETQuantidade.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtETQuantidade.Size = New System.Drawing.Size(74, 24)
        Me.txtETQuantidade.TabIndex = 4653
        Me.txtETQuantidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(552, 128)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 15)
        Me.Label22.TabIndex = 4654
        Me.Label22.Text = "Quantidade"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGray
        Me.Label31.Location = New System.Drawing.Point(200, 18)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 15)
        Me.Label31.TabIndex = 4640
        Me.Label31.Text = "Local Origem"
        '
        'lblETLocalOrig
        '
        Me.lblETLocalOrig.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblETLocalOrig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblETLocalOrig.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblETLocalOrig.ForeColor = System.Drawing.Color.Black
        Me.lblETLocalOrig.Location = New System.Drawing.Point(261, 35)
        Me.lblETLocalOrig.Name = "lblETLocalOrig"
        Me.lblETLocalOrig.Size = New System.Drawing.Size(241, 24)
        Me.lblETLocalOrig.TabIndex = 4641
        Me.lblETLocalOrig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.lblEBEstoqueA)
        Me.TabPage5.Controls.Add(Me.lblEBCusto)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.txtEBLocal)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.txtEBMotivo)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.lblEBLocal)
        Me.TabPage5.Controls.Add(Me.txtEBQuantidade)
        Me.TabPage5.Controls.Add(Me.btnFindEBLocal)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.txtEBCaixaInc)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.btnFindEBCaixaInc)
        Me.TabPage5.Controls.Add(Me.lblEBCaixaInc)
        Me.TabPage5.Controls.Add(Me.btnFindEBCC)
        Me.TabPage5.Controls.Add(Me.lblEBCentroCusto)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.txtEBCentroCusto)
        Me.TabPage5.Controls.Add(Me.btnFindEBPC)
        Me.TabPage5.Controls.Add(Me.lblEBPlanoContas)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.txtEBPlanoContas)
        Me.TabPage5.Controls.Add(Me.btnEBBaixar)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(798, 226)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "TabPage5"
        '
        'lblEBEstoqueA
        '
        Me.lblEBEstoqueA.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBEstoqueA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBEstoqueA.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBEstoqueA.ForeColor = System.Drawing.Color.Black
        Me.lblEBEstoqueA.Location = New System.Drawing.Point(431, 90)
        Me.lblEBEstoqueA.Name = "lblEBEstoqueA"
        Me.lblEBEstoqueA.Size = New System.Drawing.Size(96, 24)
        Me.lblEBEstoqueA.TabIndex = 4677
        Me.lblEBEstoqueA.Text = "---"
        Me.lblEBEstoqueA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEBCusto
        '
        Me.lblEBCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBCusto.ForeColor = System.Drawing.Color.Black
        Me.lblEBCusto.Location = New System.Drawing.Point(540, 90)
        Me.lblEBCusto.Name = "lblEBCusto"
        Me.lblEBCusto.Size = New System.Drawing.Size(83, 24)
        Me.lblEBCusto.TabIndex = 4676
        Me.lblEBCusto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGray
        Me.Label28.Location = New System.Drawing.Point(537, 73)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 15)
        Me.Label28.TabIndex = 4675
        Me.Label28.Text = "Custo"
        '
        'txtEBLocal
        '
        Me.txtEBLocal.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBLocal.Location = New System.Drawing.Point(431, 35)
        Me.txtEBLocal.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBLocal.MaxLength = 32767
        Me.txtEBLocal.MultiLineScroll = False
        Me.txtEBLocal.Name = "txtEBLocal"
        Me.txtEBLocal.Password = False
        Me.txtEBLocal.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBLocal.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBLocal.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtEBLocal.Size = New System.Drawing.Size(58, 24)
        Me.txtEBLocal.TabIndex = 4672
        Me.txtEBLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(428, 128)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(125, 15)
        Me.Label19.TabIndex = 4674
        Me.Label19.Text = "Motivo ou justificativa"
        '
        'txtEBMotivo
        '
        Me.txtEBMotivo.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBMotivo.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBMotivo.Location = New System.Drawing.Point(431, 144)
        Me.txtEBMotivo.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBMotivo.MaxLength = 32767
        Me.txtEBMotivo.MultiLineScroll = True
        Me.txtEBMotivo.Name = "txtEBMotivo"
        Me.txtEBMotivo.Password = False
        Me.txtEBMotivo.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBMotivo.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBMotivo.PNFormato = PN_Text.TextFormato.PString
        Me.txtEBMotivo.Size = New System.Drawing.Size(300, 26)
        Me.txtEBMotivo.TabIndex = 4673
        Me.txtEBMotivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGray
        Me.Label30.Location = New System.Drawing.Point(428, 18)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 15)
        Me.Label30.TabIndex = 4665
        Me.Label30.Text = "Local"
        '
        'lblEBLocal
        '
        Me.lblEBLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBLocal.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBLocal.ForeColor = System.Drawing.Color.Black
        Me.lblEBLocal.Location = New System.Drawing.Point(490, 35)
        Me.lblEBLocal.Name = "lblEBLocal"
        Me.lblEBLocal.Size = New System.Drawing.Size(241, 24)
        Me.lblEBLocal.TabIndex = 4666
        Me.lblEBLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEBQuantidade
        '
        Me.txtEBQuantidade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBQuantidade.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBQuantidade.Location = New System.Drawing.Point(637, 90)
        Me.txtEBQuantidade.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBQuantidade.MaxLength = 32767
        Me.txtEBQuantidade.MultiLineScroll = False
        Me.txtEBQuantidade.Name = "txtEBQuantidade"
        Me.txtEBQuantidade.Password = False
        Me.txtEBQuantidade.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBQuantidade.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBQuantidade.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtEBQuantidade.Size = New System.Drawing.Size(94, 24)
        Me.txtEBQuantidade.TabIndex = 4670
        Me.txtEBQuantidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindEBLocal
        '
        Me.btnFindEBLocal.BackColor = System.Drawing.Color.Transparent
        Me.btnFindEBLocal.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindEBLocal.FlatAppearance.BorderSize = 0
        Me.btnFindEBLocal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBLocal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindEBLocal.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindEBLocal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindEBLocal.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindEBLocal.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindEBLocal.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindEBLocal.IconSize = 24
        Me.btnFindEBLocal.Location = New System.Drawing.Point(734, 29)
        Me.btnFindEBLocal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindEBLocal.Name = "btnFindEBLocal"
        Me.btnFindEBLocal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindEBLocal.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBLocal.PN_BorderRadius = 0
        Me.btnFindEBLocal.PN_BorderSize = 0
        Me.btnFindEBLocal.PN_Checked = False
        Me.btnFindEBLocal.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindEBLocal.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindEBLocal.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindEBLocal.PN_IsCheck = False
        Me.btnFindEBLocal.PN_Style = Nothing
        Me.btnFindEBLocal.Rotation = 0R
        Me.btnFindEBLocal.Size = New System.Drawing.Size(30, 30)
        Me.btnFindEBLocal.TabIndex = 4667
        Me.btnFindEBLocal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindEBLocal, "{F1}")
        Me.btnFindEBLocal.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(635, 73)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 15)
        Me.Label26.TabIndex = 4671
        Me.Label26.Text = "Quantidade"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(428, 73)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 15)
        Me.Label29.TabIndex = 4668
        Me.Label29.Text = "Estoque atual"
        '
        'txtEBCaixaInc
        '
        Me.txtEBCaixaInc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBCaixaInc.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBCaixaInc.Location = New System.Drawing.Point(42, 143)
        Me.txtEBCaixaInc.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBCaixaInc.MaxLength = 32767
        Me.txtEBCaixaInc.MultiLineScroll = False
        Me.txtEBCaixaInc.Name = "txtEBCaixaInc"
        Me.txtEBCaixaInc.Password = False
        Me.txtEBCaixaInc.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBCaixaInc.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBCaixaInc.PNFormato = PN_Text.TextFormato.PString
        Me.txtEBCaixaInc.Size = New System.Drawing.Size(44, 24)
        Me.txtEBCaixaInc.TabIndex = 4661
        Me.txtEBCaixaInc.Text = "000"
        Me.txtEBCaixaInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEBCaixaInc.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGray
        Me.Label35.Location = New System.Drawing.Point(39, 128)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 15)
        Me.Label35.TabIndex = 4662
        Me.Label35.Text = "Caixa"
        Me.Label35.Visible = False
        '
        'btnFindEBCaixaInc
        '
        Me.btnFindEBCaixaInc.BackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCaixaInc.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindEBCaixaInc.FlatAppearance.BorderSize = 0
        Me.btnFindEBCaixaInc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCaixaInc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCaixaInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindEBCaixaInc.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindEBCaixaInc.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindEBCaixaInc.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindEBCaixaInc.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindEBCaixaInc.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindEBCaixaInc.IconSize = 24
        Me.btnFindEBCaixaInc.Location = New System.Drawing.Point(263, 136)
        Me.btnFindEBCaixaInc.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindEBCaixaInc.Name = "btnFindEBCaixaInc"
        Me.btnFindEBCaixaInc.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindEBCaixaInc.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindEBCaixaInc.PN_BorderRadius = 0
        Me.btnFindEBCaixaInc.PN_BorderSize = 0
        Me.btnFindEBCaixaInc.PN_Checked = False
        Me.btnFindEBCaixaInc.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindEBCaixaInc.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindEBCaixaInc.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindEBCaixaInc.PN_IsCheck = False
        Me.btnFindEBCaixaInc.PN_Style = Nothing
        Me.btnFindEBCaixaInc.Rotation = 0R
        Me.btnFindEBCaixaInc.Size = New System.Drawing.Size(30, 30)
        Me.btnFindEBCaixaInc.TabIndex = 4664
        Me.btnFindEBCaixaInc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindEBCaixaInc, "{F1}")
        Me.btnFindEBCaixaInc.UseVisualStyleBackColor = False
        Me.btnFindEBCaixaInc.Visible = False
        '
        'lblEBCaixaInc
        '
        Me.lblEBCaixaInc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblEBCaixaInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBCaixaInc.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBCaixaInc.ForeColor = System.Drawing.Color.Black
        Me.lblEBCaixaInc.Location = New System.Drawing.Point(88, 143)
        Me.lblEBCaixaInc.Name = "lblEBCaixaInc"
        Me.lblEBCaixaInc.Size = New System.Drawing.Size(172, 24)
        Me.lblEBCaixaInc.TabIndex = 4663
        Me.lblEBCaixaInc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEBCaixaInc.Visible = False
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
        Me.btnFindEBCC.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindEBCC.IconSize = 24
        Me.btnFindEBCC.Location = New System.Drawing.Point(375, 82)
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
        Me.btnFindEBCC.TabIndex = 4660
        Me.btnFindEBCC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindEBCC, "{F1}")
        Me.btnFindEBCC.UseVisualStyleBackColor = False
        '
        'lblEBCentroCusto
        '
        Me.lblEBCentroCusto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBCentroCusto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBCentroCusto.ForeColor = System.Drawing.Color.Black
        Me.lblEBCentroCusto.Location = New System.Drawing.Point(102, 88)
        Me.lblEBCentroCusto.Name = "lblEBCentroCusto"
        Me.lblEBCentroCusto.Size = New System.Drawing.Size(270, 24)
        Me.lblEBCentroCusto.TabIndex = 4659
        Me.lblEBCentroCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGray
        Me.Label33.Location = New System.Drawing.Point(39, 73)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 15)
        Me.Label33.TabIndex = 4658
        Me.Label33.Text = "Centro de Custo"
        '
        'txtEBCentroCusto
        '
        Me.txtEBCentroCusto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBCentroCusto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBCentroCusto.Location = New System.Drawing.Point(42, 88)
        Me.txtEBCentroCusto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBCentroCusto.MaxLength = 32767
        Me.txtEBCentroCusto.MultiLineScroll = False
        Me.txtEBCentroCusto.Name = "txtEBCentroCusto"
        Me.txtEBCentroCusto.Password = False
        Me.txtEBCentroCusto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBCentroCusto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBCentroCusto.PNFormato = PN_Text.TextFormato.PString
        Me.txtEBCentroCusto.Size = New System.Drawing.Size(59, 24)
        Me.txtEBCentroCusto.TabIndex = 4657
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
        Me.btnFindEBPC.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindEBPC.IconSize = 24
        Me.btnFindEBPC.Location = New System.Drawing.Point(375, 27)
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
        Me.btnFindEBPC.TabIndex = 4656
        Me.btnFindEBPC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindEBPC, "{F1}")
        Me.btnFindEBPC.UseVisualStyleBackColor = False
        '
        'lblEBPlanoContas
        '
        Me.lblEBPlanoContas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblEBPlanoContas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBPlanoContas.ForeColor = System.Drawing.Color.Black
        Me.lblEBPlanoContas.Location = New System.Drawing.Point(102, 33)
        Me.lblEBPlanoContas.Name = "lblEBPlanoContas"
        Me.lblEBPlanoContas.Size = New System.Drawing.Size(270, 24)
        Me.lblEBPlanoContas.TabIndex = 4655
        Me.lblEBPlanoContas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DarkGray
        Me.Label34.Location = New System.Drawing.Point(39, 18)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(93, 15)
        Me.Label34.TabIndex = 4654
        Me.Label34.Text = "Plano de Contas"
        '
        'txtEBPlanoContas
        '
        Me.txtEBPlanoContas.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBPlanoContas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBPlanoContas.Location = New System.Drawing.Point(42, 33)
        Me.txtEBPlanoContas.Margin = New System.Windows.Forms.Padding(6)
        Me.txtEBPlanoContas.MaxLength = 32767
        Me.txtEBPlanoContas.MultiLineScroll = False
        Me.txtEBPlanoContas.Name = "txtEBPlanoContas"
        Me.txtEBPlanoContas.Password = False
        Me.txtEBPlanoContas.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtEBPlanoContas.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtEBPlanoContas.PNFormato = PN_Text.TextFormato.PString
        Me.txtEBPlanoContas.Size = New System.Drawing.Size(59, 24)
        Me.txtEBPlanoContas.TabIndex = 4653
        Me.txtEBPlanoContas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnEBBaixar
        '
        Me.btnEBBaixar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnEBBaixar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnEBBaixar.FlatAppearance.BorderSize = 0
        Me.btnEBBaixar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnEBBaixar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnEBBaixar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEBBaixar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEBBaixar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEBBaixar.ForeColor = System.Drawing.Color.White
        Me.btnEBBaixar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnEBBaixar.IconColor = System.Drawing.Color.White
        Me.btnEBBaixar.IconSize = 24
        Me.btnEBBaixar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEBBaixar.Location = New System.Drawing.Point(333, 195)
        Me.btnEBBaixar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEBBaixar.Name = "btnEBBaixar"
        Me.btnEBBaixar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEBBaixar.PN_BorderRadius = 4
        Me.btnEBBaixar.PN_BorderSize = 1
        Me.btnEBBaixar.PN_Checked = False
        Me.btnEBBaixar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEBBaixar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEBBaixar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEBBaixar.PN_IsCheck = False
        Me.btnEBBaixar.PN_Style = Nothing
        Me.btnEBBaixar.Rotation = 0R
        Me.btnEBBaixar.Size = New System.Drawing.Size(132, 38)
        Me.btnEBBaixar.TabIndex = 4651
        Me.btnEBBaixar.Text = "Baixar"
        Me.btnEBBaixar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEBBaixar.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Location = New System.Drawing.Point(0, -4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(798, 226)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "TabPage6"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.btnRelatorio)
        Me.TabPage7.Controls.Add(Me.btnLimparPromocao)
        Me.TabPage7.Controls.Add(Me.btnSalvarPromocao)
        Me.TabPage7.Controls.Add(Me.txtPromocao)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.dtPDataFinal)
        Me.TabPage7.Controls.Add(Me.dtPDataInicio)
        Me.TabPage7.Controls.Add(Me.Label14)
        Me.TabPage7.Location = New System.Drawing.Point(0, -4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(804, 304)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "TabPage7"
        '
        'btnRelatorio
        '
        Me.btnRelatorio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRelatorio.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRelatorio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRelatorio.FlatAppearance.BorderSize = 0
        Me.btnRelatorio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnRelatorio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnRelatorio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRelatorio.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRelatorio.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelatorio.ForeColor = System.Drawing.Color.White
        Me.btnRelatorio.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnRelatorio.IconColor = System.Drawing.Color.White
        Me.btnRelatorio.IconSize = 24
        Me.btnRelatorio.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRelatorio.Location = New System.Drawing.Point(592, 97)
        Me.btnRelatorio.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRelatorio.Name = "btnRelatorio"
        Me.btnRelatorio.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnRelatorio.PN_BorderRadius = 4
        Me.btnRelatorio.PN_BorderSize = 1
        Me.btnRelatorio.PN_Checked = False
        Me.btnRelatorio.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnRelatorio.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnRelatorio.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRelatorio.PN_IsCheck = False
        Me.btnRelatorio.PN_Style = Nothing
        Me.btnRelatorio.Rotation = 0R
        Me.btnRelatorio.Size = New System.Drawing.Size(132, 38)
        Me.btnRelatorio.TabIndex = 4647
        Me.btnRelatorio.Text = "Relatório..."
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
        Me.btnLimparPromocao.PN_Style = Nothing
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
        Me.btnSalvarPromocao.PN_Style = Nothing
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
    End Sub

End Class
