Partial Class fProdutosCad
    Inherits System.Windows.Forms.Form

    'OBSERVAÇĂO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Năo o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentEstoqueBaixa()
        Me.lblETEstoqDest.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblETEstoqDest.Name = "lblETEstoqDest"
        Me.lblETEstoqDest.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblETEstoqDest.Size = New System.Drawing.Size(74, 26)
        Me.lblETEstoqDest.TabIndex = 4669
        Me.lblETEstoqDest.Text = "---"
        Me.lblETEstoqDest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(572, 73)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 15)
        Me.Label27.TabIndex = 4668
        Me.Label27.Text = "Estoque"
        '
        'lblETEstoqOrig
        '
        Me.lblETEstoqOrig.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblETEstoqOrig.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblETEstoqOrig.ForeColor = System.Drawing.Color.Black
        Me.lblETEstoqOrig.Location = New System.Drawing.Point(547, 33)
        Me.lblETEstoqOrig.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblETEstoqOrig.Name = "lblETEstoqOrig"
        Me.lblETEstoqOrig.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblETEstoqOrig.Size = New System.Drawing.Size(74, 26)
        Me.lblETEstoqOrig.TabIndex = 4667
        Me.lblETEstoqOrig.Text = "---"
        Me.lblETEstoqOrig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGray
        Me.Label23.Location = New System.Drawing.Point(572, 18)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 15)
        Me.Label23.TabIndex = 4666
        Me.Label23.Text = "Estoque"
        '
        'txtETLocalDest
        '
        Me.txtETLocalDest.BackColor = System.Drawing.Color.Gainsboro
        Me.txtETLocalDest.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtETLocalDest.Location = New System.Drawing.Point(203, 90)
        Me.txtETLocalDest.Margin = New System.Windows.Forms.Padding(6)
        Me.txtETLocalDest.MaxLength = 32767
        Me.txtETLocalDest.MultiLineScroll = False
        Me.txtETLocalDest.Name = "txtETLocalDest"
        Me.txtETLocalDest.Password = False
        Me.txtETLocalDest.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtETLocalDest.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtETLocalDest.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtETLocalDest.Size = New System.Drawing.Size(58, 24)
        Me.txtETLocalDest.TabIndex = 4665
        Me.txtETLocalDest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(202, 73)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 15)
        Me.Label18.TabIndex = 4662
        Me.Label18.Text = "Local Destino"
        '
        'lblETLocalDest
        '
        Me.lblETLocalDest.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblETLocalDest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblETLocalDest.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblETLocalDest.ForeColor = System.Drawing.Color.Black
        Me.lblETLocalDest.Location = New System.Drawing.Point(261, 90)
        Me.lblETLocalDest.Name = "lblETLocalDest"
        Me.lblETLocalDest.Size = New System.Drawing.Size(241, 24)
        Me.lblETLocalDest.TabIndex = 4663
        Me.lblETLocalDest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindETLocalDest
        '
        Me.btnFindETLocalDest.BackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalDest.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindETLocalDest.FlatAppearance.BorderSize = 0
        Me.btnFindETLocalDest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalDest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalDest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindETLocalDest.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindETLocalDest.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindETLocalDest.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindETLocalDest.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindETLocalDest.IconColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnFindETLocalDest.IconSize = 24
        Me.btnFindETLocalDest.Location = New System.Drawing.Point(505, 84)
        Me.btnFindETLocalDest.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindETLocalDest.Name = "btnFindETLocalDest"
        Me.btnFindETLocalDest.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindETLocalDest.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindETLocalDest.PN_BorderRadius = 0
        Me.btnFindETLocalDest.PN_BorderSize = 0
        Me.btnFindETLocalDest.PN_Checked = False
        Me.btnFindETLocalDest.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindETLocalDest.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindETLocalDest.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindETLocalDest.PN_IsCheck = False
        Me.btnFindETLocalDest.Rotation = 0.0R
        Me.btnFindETLocalDest.Size = New System.Drawing.Size(30, 30)
        Me.btnFindETLocalDest.TabIndex = 4664
        Me.btnFindETLocalDest.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindETLocalDest, "{F1}")
        Me.btnFindETLocalDest.UseVisualStyleBackColor = False
        '
        'btnETTransferir
        '
        Me.btnETTransferir.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnETTransferir.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnETTransferir.FlatAppearance.BorderSize = 0
        Me.btnETTransferir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnETTransferir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnETTransferir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnETTransferir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnETTransferir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnETTransferir.ForeColor = System.Drawing.Color.White
        Me.btnETTransferir.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnETTransferir.IconColor = System.Drawing.Color.White
        Me.btnETTransferir.IconSize = 24
        Me.btnETTransferir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnETTransferir.Location = New System.Drawing.Point(333, 195)
        Me.btnETTransferir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnETTransferir.Name = "btnETTransferir"
        Me.btnETTransferir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnETTransferir.PN_BorderRadius = 4
        Me.btnETTransferir.PN_BorderSize = 1
        Me.btnETTransferir.PN_Checked = False
        Me.btnETTransferir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnETTransferir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnETTransferir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnETTransferir.PN_IsCheck = False
        Me.btnETTransferir.Rotation = 0.0R
        Me.btnETTransferir.Size = New System.Drawing.Size(132, 38)
        Me.btnETTransferir.TabIndex = 4660
        Me.btnETTransferir.Text = "Transferir"
        Me.btnETTransferir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnETTransferir.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(202, 128)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 15)
        Me.Label15.TabIndex = 4659
        Me.Label15.Text = "Complemento"
        '
        'txtETComplemento
        '
        Me.txtETComplemento.BackColor = System.Drawing.Color.Gainsboro
        Me.txtETComplemento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtETComplemento.Location = New System.Drawing.Point(205, 144)
        Me.txtETComplemento.Margin = New System.Windows.Forms.Padding(6)
        Me.txtETComplemento.MaxLength = 32767
        Me.txtETComplemento.MultiLineScroll = True
        Me.txtETComplemento.Name = "txtETComplemento"
        Me.txtETComplemento.Password = False
        Me.txtETComplemento.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtETComplemento.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtETComplemento.PNFormato = PN_Text.TextFormato.PString
        Me.txtETComplemento.Size = New System.Drawing.Size(297, 24)
        Me.txtETComplemento.TabIndex = 4658
        Me.txtETComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtETLocalOrig
        '
        Me.txtETLocalOrig.BackColor = System.Drawing.Color.Gainsboro
        Me.txtETLocalOrig.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtETLocalOrig.Location = New System.Drawing.Point(203, 35)
        Me.txtETLocalOrig.Margin = New System.Windows.Forms.Padding(6)
        Me.txtETLocalOrig.MaxLength = 32767
        Me.txtETLocalOrig.MultiLineScroll = False
        Me.txtETLocalOrig.Name = "txtETLocalOrig"
        Me.txtETLocalOrig.Password = False
        Me.txtETLocalOrig.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtETLocalOrig.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtETLocalOrig.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtETLocalOrig.Size = New System.Drawing.Size(58, 24)
        Me.txtETLocalOrig.TabIndex = 4655
        Me.txtETLocalOrig.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtETQuantidade
        '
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
        Me.txtETQuantidade.PNFormato = PN_Text.TextFormato.PDouble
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
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.txtCodigoCliente)
        Me.TabPage5.Controls.Add(Me.btnFindCliente)
        Me.TabPage5.Controls.Add(Me.lblCliente)
        Me.TabPage5.Controls.Add(Me.lblEBEstoqueA)
        Me.TabPage5.Controls.Add(Me.lblEBCusto)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.txtEBLocal)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.txtEBMotivo)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.lblEBCaixaInc)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.btnFindEBCaixaInc)
        Me.TabPage5.Controls.Add(Me.lblEBLocal)
        Me.TabPage5.Controls.Add(Me.txtEBCaixaInc)
        Me.TabPage5.Controls.Add(Me.txtEBQuantidade)
        Me.TabPage5.Controls.Add(Me.btnFindEBLocal)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.Label29)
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
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DarkGray
        Me.Label44.Location = New System.Drawing.Point(39, 127)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 15)
        Me.Label44.TabIndex = 4682
        Me.Label44.Text = "Cliente"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(43, 144)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 4678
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
        Me.btnFindCliente.Location = New System.Drawing.Point(375, 138)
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
        Me.btnFindCliente.Rotation = 0.0R
        Me.btnFindCliente.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCliente.TabIndex = 4680
        Me.btnFindCliente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCliente.UseVisualStyleBackColor = False
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Black
        Me.lblCliente.Location = New System.Drawing.Point(109, 144)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(263, 24)
        Me.lblCliente.TabIndex = 4681
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGray
        Me.Label35.Location = New System.Drawing.Point(491, 176)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 15)
        Me.Label35.TabIndex = 4662
        Me.Label35.Text = "Caixa"
        Me.Label35.Visible = False
        '
        'lblEBCaixaInc
        '
        Me.lblEBCaixaInc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblEBCaixaInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEBCaixaInc.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEBCaixaInc.ForeColor = System.Drawing.Color.Black
        Me.lblEBCaixaInc.Location = New System.Drawing.Point(540, 191)
        Me.lblEBCaixaInc.Name = "lblEBCaixaInc"
        Me.lblEBCaixaInc.Size = New System.Drawing.Size(172, 24)
        Me.lblEBCaixaInc.TabIndex = 4663
        Me.lblEBCaixaInc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEBCaixaInc.Visible = False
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
        Me.btnFindEBCaixaInc.Location = New System.Drawing.Point(715, 184)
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
        Me.btnFindEBCaixaInc.Rotation = 0.0R
        Me.btnFindEBCaixaInc.Size = New System.Drawing.Size(30, 30)
        Me.btnFindEBCaixaInc.TabIndex = 4664
        Me.btnFindEBCaixaInc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tTip.SetToolTip(Me.btnFindEBCaixaInc, "{F1}")
        Me.btnFindEBCaixaInc.UseVisualStyleBackColor = False
        Me.btnFindEBCaixaInc.Visible = False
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
        'txtEBCaixaInc
        '
        Me.txtEBCaixaInc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtEBCaixaInc.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBCaixaInc.Location = New System.Drawing.Point(494, 191)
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
        Me.txtEBQuantidade.PNFormato = PN_Text.TextFormato.PDouble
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
        Me.btnFindEBLocal.Rotation = 0.0R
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
        Me.btnFindEBCC.Rotation = 0.0R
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
        Me.btnFindEBPC.Rotation = 0.0R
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
        Me.btnEBBaixar.Rotation = 0.0R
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
        Me.btnRelatorio.Rotation = 0.0R
        Me.btnRelatorio.Size = New System.Drawing.Size(132, 38)
        Me.btnRelatorio.TabIndex = 4647
        Me.btnRelatorio.Text = "Relatório..."
    End Sub

End Class
