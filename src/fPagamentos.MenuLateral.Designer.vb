Partial Class fPagamentos
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentMenuLateral()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPagamentos))
        Me.lblTEFBandeira.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblTEFStatus.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTEFStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEFStatus.ForeColor = System.Drawing.Color.Teal
        Me.lblTEFStatus.Location = New System.Drawing.Point(113, 17)
        Me.lblTEFStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTEFStatus.Name = "lblTEFStatus"
        Me.lblTEFStatus.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTEFStatus.Size = New System.Drawing.Size(734, 26)
        Me.lblTEFStatus.TabIndex = 4668
        Me.lblTEFStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkGray
        Me.Label37.Location = New System.Drawing.Point(309, 84)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(49, 15)
        Me.Label37.TabIndex = 4667
        Me.Label37.Text = "Valor R$"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkGray
        Me.Label38.Location = New System.Drawing.Point(328, 169)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 15)
        Me.Label38.TabIndex = 4665
        Me.Label38.Text = "Bandeira"
        Me.Label38.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(394, 163)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 25)
        Me.ComboBox1.TabIndex = 4664
        Me.ComboBox1.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label39.Location = New System.Drawing.Point(21, 17)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label39.Size = New System.Drawing.Size(71, 36)
        Me.Label39.TabIndex = 4663
        Me.Label39.Text = "T.E.F."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtTEFRecebido
        '
        Me.txtTEFRecebido.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTEFRecebido.Enabled = False
        Me.txtTEFRecebido.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTEFRecebido.ForeColor = System.Drawing.Color.SeaGreen
        Me.txtTEFRecebido.Location = New System.Drawing.Point(366, 77)
        Me.txtTEFRecebido.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.txtTEFRecebido.MaxLength = 32767
        Me.txtTEFRecebido.MultiLineScroll = False
        Me.txtTEFRecebido.Name = "txtTEFRecebido"
        Me.txtTEFRecebido.Password = False
        Me.txtTEFRecebido.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtTEFRecebido.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtTEFRecebido.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtTEFRecebido.ReadOnly2 = False
        Me.txtTEFRecebido.Size = New System.Drawing.Size(125, 28)
        Me.txtTEFRecebido.TabIndex = 4662
        Me.txtTEFRecebido.Text = "0,00"
        Me.txtTEFRecebido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfirmaTEF
        '
        Me.btnConfirmaTEF.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaTEF.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaTEF.FlatAppearance.BorderSize = 0
        Me.btnConfirmaTEF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaTEF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaTEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaTEF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaTEF.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaTEF.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaTEF.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaTEF.IconColor = System.Drawing.Color.White
        Me.btnConfirmaTEF.IconSize = 24
        Me.btnConfirmaTEF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaTEF.Location = New System.Drawing.Point(370, 210)
        Me.btnConfirmaTEF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaTEF.Name = "btnConfirmaTEF"
        Me.btnConfirmaTEF.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaTEF.PN_BorderRadius = 4
        Me.btnConfirmaTEF.PN_BorderSize = 1
        Me.btnConfirmaTEF.PN_Checked = False
        Me.btnConfirmaTEF.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaTEF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaTEF.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaTEF.PN_IsCheck = False
        Me.btnConfirmaTEF.PN_Style = "Success"
        Me.btnConfirmaTEF.Rotation = 0R
        Me.btnConfirmaTEF.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaTEF.TabIndex = 4666
        Me.btnConfirmaTEF.Text = "Confirma"
        Me.btnConfirmaTEF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaTEF.UseVisualStyleBackColor = False
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnACancelar)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnTEF)
        Me.pnlMenuL.Controls.Add(Me.lblDataPgto)
        Me.pnlMenuL.Controls.Add(Me.btnAVale)
        Me.pnlMenuL.Controls.Add(Me.lblCaixa)
        Me.pnlMenuL.Controls.Add(Me.btnADepBco)
        Me.pnlMenuL.Controls.Add(Me.btnAPIX)
        Me.pnlMenuL.Controls.Add(Me.btnAPrazo)
        Me.pnlMenuL.Controls.Add(Me.btnACartaoC)
        Me.pnlMenuL.Controls.Add(Me.btnACartaoD)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnADinheiro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 491)
        Me.pnlMenuL.TabIndex = 10
        '
        'btnACancelar
        '
        Me.btnACancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnACancelar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACancelar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnACancelar.FlatAppearance.BorderSize = 0
        Me.btnACancelar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnACancelar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnACancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACancelar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACancelar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACancelar.ForeColor = System.Drawing.Color.White
        Me.btnACancelar.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.btnACancelar.IconColor = System.Drawing.Color.Firebrick
        Me.btnACancelar.IconSize = 22
        Me.btnACancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACancelar.Location = New System.Drawing.Point(0, 356)
        Me.btnACancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACancelar.Name = "btnACancelar"
        Me.btnACancelar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACancelar.Rotation = 0R
        Me.btnACancelar.Size = New System.Drawing.Size(188, 30)
        Me.btnACancelar.TabIndex = 39
        Me.btnACancelar.Text = "Cancelar"
        Me.btnACancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACancelar.UseVisualStyleBackColor = False
        '
        'btnTitMenuH
        '
        Me.btnTitMenuH.BackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTitMenuH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnTitMenuH.FlatAppearance.BorderSize = 0
        Me.btnTitMenuH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTitMenuH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTitMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTitMenuH.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTitMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuH.IconChar = FontAwesome.Sharp.IconChar.WindowRestore
        Me.btnTitMenuH.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnTitMenuH.IconSize = 28
        Me.btnTitMenuH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 314)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        '
        'btnTEF
        '
        Me.btnTEF.BackColor = System.Drawing.Color.Transparent
        Me.btnTEF.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTEF.Enabled = False
        Me.btnTEF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnTEF.FlatAppearance.BorderSize = 0
        Me.btnTEF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnTEF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnTEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTEF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnTEF.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTEF.ForeColor = System.Drawing.Color.White
        Me.btnTEF.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnTEF.IconColor = System.Drawing.Color.White
        Me.btnTEF.IconSize = 24
        Me.btnTEF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTEF.Location = New System.Drawing.Point(0, 280)
        Me.btnTEF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTEF.Name = "btnTEF"
        Me.btnTEF.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnTEF.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnTEF.PN_BorderRadius = 0
        Me.btnTEF.PN_BorderSize = 0
        Me.btnTEF.PN_Checked = False
        Me.btnTEF.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnTEF.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnTEF.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnTEF.PN_IsCheck = True
        Me.btnTEF.PN_Style = Nothing
        Me.btnTEF.Rotation = 0R
        Me.btnTEF.Size = New System.Drawing.Size(188, 34)
        Me.btnTEF.TabIndex = 4689
        Me.btnTEF.Text = "T.E.F."
        Me.btnTEF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTEF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTEF.UseVisualStyleBackColor = False
        Me.btnTEF.Visible = False
        '
        'lblDataPgto
        '
        Me.lblDataPgto.BackColor = System.Drawing.Color.Transparent
        Me.lblDataPgto.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblDataPgto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPgto.ForeColor = System.Drawing.Color.DimGray
        Me.lblDataPgto.Location = New System.Drawing.Point(0, 443)
        Me.lblDataPgto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDataPgto.Name = "lblDataPgto"
        Me.lblDataPgto.Size = New System.Drawing.Size(188, 24)
        Me.lblDataPgto.TabIndex = 4688
        Me.lblDataPgto.Text = "99/99/999"
        Me.lblDataPgto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAVale
        '
        Me.btnAVale.BackColor = System.Drawing.Color.Transparent
        Me.btnAVale.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAVale.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAVale.FlatAppearance.BorderSize = 0
        Me.btnAVale.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAVale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAVale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAVale.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAVale.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVale.ForeColor = System.Drawing.Color.White
        Me.btnAVale.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAVale.IconColor = System.Drawing.Color.White
        Me.btnAVale.IconSize = 24
        Me.btnAVale.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVale.Location = New System.Drawing.Point(0, 246)
        Me.btnAVale.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVale.Name = "btnAVale"
        Me.btnAVale.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVale.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAVale.PN_BorderRadius = 0
        Me.btnAVale.PN_BorderSize = 0
        Me.btnAVale.PN_Checked = False
        Me.btnAVale.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAVale.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAVale.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAVale.PN_IsCheck = True
        Me.btnAVale.PN_Style = Nothing
        Me.btnAVale.Rotation = 0R
        Me.btnAVale.Size = New System.Drawing.Size(188, 34)
        Me.btnAVale.TabIndex = 4687
        Me.btnAVale.Text = "Vale Crédito"
        Me.btnAVale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAVale.UseVisualStyleBackColor = False
        Me.btnAVale.Visible = False
        '
        'lblCaixa
        '
        Me.lblCaixa.BackColor = System.Drawing.Color.Transparent
        Me.lblCaixa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblCaixa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaixa.ForeColor = System.Drawing.Color.Gold
        Me.lblCaixa.Location = New System.Drawing.Point(0, 467)
        Me.lblCaixa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCaixa.Name = "lblCaixa"
        Me.lblCaixa.Size = New System.Drawing.Size(188, 24)
        Me.lblCaixa.TabIndex = 4686
        Me.lblCaixa.Text = "Caixa - 001"
        Me.lblCaixa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnADepBco
        '
        Me.btnADepBco.BackColor = System.Drawing.Color.Transparent
        Me.btnADepBco.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnADepBco.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADepBco.FlatAppearance.BorderSize = 0
        Me.btnADepBco.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnADepBco.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADepBco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnADepBco.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnADepBco.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADepBco.ForeColor = System.Drawing.Color.White
        Me.btnADepBco.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnADepBco.IconColor = System.Drawing.Color.White
        Me.btnADepBco.IconSize = 24
        Me.btnADepBco.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADepBco.Location = New System.Drawing.Point(0, 212)
        Me.btnADepBco.Margin = New System.Windows.Forms.Padding(0)
        Me.btnADepBco.Name = "btnADepBco"
        Me.btnADepBco.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnADepBco.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnADepBco.PN_BorderRadius = 0
        Me.btnADepBco.PN_BorderSize = 0
        Me.btnADepBco.PN_Checked = False
        Me.btnADepBco.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADepBco.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADepBco.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnADepBco.PN_IsCheck = True
        Me.btnADepBco.PN_Style = Nothing
        Me.btnADepBco.Rotation = 0R
        Me.btnADepBco.Size = New System.Drawing.Size(188, 34)
        Me.btnADepBco.TabIndex = 45
        Me.btnADepBco.Text = "Depósito Bco"
        Me.btnADepBco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADepBco.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnADepBco.UseVisualStyleBackColor = False
        Me.btnADepBco.Visible = False
        '
        'btnAPIX
        '
        Me.btnAPIX.BackColor = System.Drawing.Color.Transparent
        Me.btnAPIX.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPIX.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPIX.FlatAppearance.BorderSize = 0
        Me.btnAPIX.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAPIX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPIX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPIX.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPIX.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPIX.ForeColor = System.Drawing.Color.White
        Me.btnAPIX.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAPIX.IconColor = System.Drawing.Color.White
        Me.btnAPIX.IconSize = 24
        Me.btnAPIX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPIX.Location = New System.Drawing.Point(0, 178)
        Me.btnAPIX.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPIX.Name = "btnAPIX"
        Me.btnAPIX.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPIX.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPIX.PN_BorderRadius = 0
        Me.btnAPIX.PN_BorderSize = 0
        Me.btnAPIX.PN_Checked = False
        Me.btnAPIX.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPIX.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPIX.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAPIX.PN_IsCheck = True
        Me.btnAPIX.PN_Style = Nothing
        Me.btnAPIX.Rotation = 0R
        Me.btnAPIX.Size = New System.Drawing.Size(188, 34)
        Me.btnAPIX.TabIndex = 44
        Me.btnAPIX.Text = "PIX"
        Me.btnAPIX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPIX.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPIX.UseVisualStyleBackColor = False
        '
        'btnAPrazo
        '
        Me.btnAPrazo.BackColor = System.Drawing.Color.Transparent
        Me.btnAPrazo.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAPrazo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPrazo.FlatAppearance.BorderSize = 0
        Me.btnAPrazo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAPrazo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPrazo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPrazo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAPrazo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPrazo.ForeColor = System.Drawing.Color.White
        Me.btnAPrazo.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnAPrazo.IconColor = System.Drawing.Color.White
        Me.btnAPrazo.IconSize = 24
        Me.btnAPrazo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPrazo.Location = New System.Drawing.Point(0, 144)
        Me.btnAPrazo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAPrazo.Name = "btnAPrazo"
        Me.btnAPrazo.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAPrazo.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAPrazo.PN_BorderRadius = 0
        Me.btnAPrazo.PN_BorderSize = 0
        Me.btnAPrazo.PN_Checked = False
        Me.btnAPrazo.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPrazo.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAPrazo.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAPrazo.PN_IsCheck = True
        Me.btnAPrazo.PN_Style = Nothing
        Me.btnAPrazo.Rotation = 0R
        Me.btnAPrazo.Size = New System.Drawing.Size(188, 34)
        Me.btnAPrazo.TabIndex = 43
        Me.btnAPrazo.Text = "à Prazo"
        Me.btnAPrazo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAPrazo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAPrazo.UseVisualStyleBackColor = False
        Me.btnAPrazo.Visible = False
        '
        'btnACartaoC
        '
        Me.btnACartaoC.BackColor = System.Drawing.Color.Transparent
        Me.btnACartaoC.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACartaoC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoC.FlatAppearance.BorderSize = 0
        Me.btnACartaoC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnACartaoC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACartaoC.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACartaoC.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACartaoC.ForeColor = System.Drawing.Color.White
        Me.btnACartaoC.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnACartaoC.IconColor = System.Drawing.Color.White
        Me.btnACartaoC.IconSize = 24
        Me.btnACartaoC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACartaoC.Location = New System.Drawing.Point(0, 110)
        Me.btnACartaoC.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACartaoC.Name = "btnACartaoC"
        Me.btnACartaoC.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACartaoC.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACartaoC.PN_BorderRadius = 0
        Me.btnACartaoC.PN_BorderSize = 0
        Me.btnACartaoC.PN_Checked = False
        Me.btnACartaoC.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoC.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoC.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACartaoC.PN_IsCheck = True
        Me.btnACartaoC.PN_Style = Nothing
        Me.btnACartaoC.Rotation = 0R
        Me.btnACartaoC.Size = New System.Drawing.Size(188, 34)
        Me.btnACartaoC.TabIndex = 42
        Me.btnACartaoC.Text = "Cartão Crédito"
        Me.btnACartaoC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACartaoC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACartaoC.UseVisualStyleBackColor = False
        '
        'btnACartaoD
        '
        Me.btnACartaoD.BackColor = System.Drawing.Color.Transparent
        Me.btnACartaoD.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnACartaoD.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoD.FlatAppearance.BorderSize = 0
        Me.btnACartaoD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnACartaoD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnACartaoD.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnACartaoD.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACartaoD.ForeColor = System.Drawing.Color.White
        Me.btnACartaoD.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnACartaoD.IconColor = System.Drawing.Color.White
        Me.btnACartaoD.IconSize = 24
        Me.btnACartaoD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACartaoD.Location = New System.Drawing.Point(0, 76)
        Me.btnACartaoD.Margin = New System.Windows.Forms.Padding(0)
        Me.btnACartaoD.Name = "btnACartaoD"
        Me.btnACartaoD.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnACartaoD.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnACartaoD.PN_BorderRadius = 0
        Me.btnACartaoD.PN_BorderSize = 0
        Me.btnACartaoD.PN_Checked = False
        Me.btnACartaoD.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoD.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnACartaoD.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnACartaoD.PN_IsCheck = True
        Me.btnACartaoD.PN_Style = Nothing
        Me.btnACartaoD.Rotation = 0R
        Me.btnACartaoD.Size = New System.Drawing.Size(188, 34)
        Me.btnACartaoD.TabIndex = 41
        Me.btnACartaoD.Text = "Cartão Débito"
        Me.btnACartaoD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACartaoD.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACartaoD.UseVisualStyleBackColor = False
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
        'btnADinheiro
        '
        Me.btnADinheiro.BackColor = System.Drawing.Color.Transparent
        Me.btnADinheiro.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnADinheiro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADinheiro.FlatAppearance.BorderSize = 0
        Me.btnADinheiro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnADinheiro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADinheiro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnADinheiro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnADinheiro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADinheiro.ForeColor = System.Drawing.Color.White
        Me.btnADinheiro.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnADinheiro.IconColor = System.Drawing.Color.White
        Me.btnADinheiro.IconSize = 24
        Me.btnADinheiro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADinheiro.Location = New System.Drawing.Point(0, 42)
        Me.btnADinheiro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnADinheiro.Name = "btnADinheiro"
        Me.btnADinheiro.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnADinheiro.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnADinheiro.PN_BorderRadius = 0
        Me.btnADinheiro.PN_BorderSize = 0
        Me.btnADinheiro.PN_Checked = False
        Me.btnADinheiro.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADinheiro.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnADinheiro.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnADinheiro.PN_IsCheck = True
        Me.btnADinheiro.PN_Style = Nothing
        Me.btnADinheiro.Rotation = 0R
        Me.btnADinheiro.Size = New System.Drawing.Size(188, 34)
        Me.btnADinheiro.TabIndex = 9
        Me.btnADinheiro.Text = "Dinheiro"
        Me.btnADinheiro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnADinheiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnADinheiro.UseVisualStyleBackColor = False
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
        Me.pnlBorda.Size = New System.Drawing.Size(872, 491)
        Me.pnlBorda.TabIndex = 11
        '
        'TimerPIX
        '
        Me.TimerPIX.Interval = 1000
        '
        'fPagamentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 549)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fPagamentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formas de Pagamento"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlTitulo.PerformLayout()
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        CType(Me.grdPgtos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdContasInc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.pnlCrtCredito.ResumeLayout(False)
        Me.pnlCrtCredito.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.picPIXErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPIXOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPIX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
