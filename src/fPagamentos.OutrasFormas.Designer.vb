Imports FontAwesome.Sharp

Partial Class fPagamentos
    Inherits System.Windows.Forms.Form

    'ATENÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentOutrasFormas()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPagamentos))
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = PN_Text.TextFormato.PString
        Me.txtCodigoCliente.ReadOnly2 = False
        Me.txtCodigoCliente.Size = New System.Drawing.Size(66, 24)
        Me.txtCodigoCliente.TabIndex = 4
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCodigoCliente.Visible = False
        '
        'txtCPF
        '
        Me.txtCPF.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Location = New System.Drawing.Point(314, 40)
        Me.txtCPF.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPF.MaxLength = 32767
        Me.txtCPF.MultiLineScroll = False
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Password = False
        Me.txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPF.PNFormato = PN_Text.TextFormato.PString
        Me.txtCPF.ReadOnly2 = False
        Me.txtCPF.Size = New System.Drawing.Size(140, 24)
        Me.txtCPF.TabIndex = 4649
        Me.txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPF.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.pnlCrtCredito)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.cboBandeiras)
        Me.TabPage3.Controls.Add(Me.lblTituloCartao)
        Me.TabPage3.Controls.Add(Me.txtValorCartao)
        Me.TabPage3.Controls.Add(Me.btnConfirmaCart)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(870, 297)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'pnlCrtCredito
        '
        Me.pnlCrtCredito.Controls.Add(Me.Label29)
        Me.pnlCrtCredito.Controls.Add(Me.Label30)
        Me.pnlCrtCredito.Controls.Add(Me.txtParcelasCartao)
        Me.pnlCrtCredito.Controls.Add(Me.lblValParcCartao)
        Me.pnlCrtCredito.Controls.Add(Me.Label28)
        Me.pnlCrtCredito.Location = New System.Drawing.Point(516, 51)
        Me.pnlCrtCredito.Name = "pnlCrtCredito"
        Me.pnlCrtCredito.Size = New System.Drawing.Size(183, 63)
        Me.pnlCrtCredito.TabIndex = 4668
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(3, 13)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 15)
        Me.Label29.TabIndex = 4664
        Me.Label29.Text = "Parcelas"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGray
        Me.Label30.Location = New System.Drawing.Point(76, 13)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 15)
        Me.Label30.TabIndex = 4667
        Me.Label30.Text = "Valor da parcela"
        '
        'txtParcelasCartao
        '
        Me.txtParcelasCartao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtParcelasCartao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParcelasCartao.Location = New System.Drawing.Point(6, 31)
        Me.txtParcelasCartao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtParcelasCartao.MaxLength = 32767
        Me.txtParcelasCartao.MultiLineScroll = False
        Me.txtParcelasCartao.Name = "txtParcelasCartao"
        Me.txtParcelasCartao.Password = False
        Me.txtParcelasCartao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtParcelasCartao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtParcelasCartao.PNFormato = PN_Text.TextFormato.PInteiro
        Me.txtParcelasCartao.ReadOnly2 = False
        Me.txtParcelasCartao.Size = New System.Drawing.Size(47, 24)
        Me.txtParcelasCartao.TabIndex = 9
        Me.txtParcelasCartao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblValParcCartao
        '
        Me.lblValParcCartao.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblValParcCartao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblValParcCartao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValParcCartao.ForeColor = System.Drawing.Color.Black
        Me.lblValParcCartao.Location = New System.Drawing.Point(78, 31)
        Me.lblValParcCartao.Name = "lblValParcCartao"
        Me.lblValParcCartao.Size = New System.Drawing.Size(88, 24)
        Me.lblValParcCartao.TabIndex = 4666
        Me.lblValParcCartao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGray
        Me.Label28.Location = New System.Drawing.Point(53, 37)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 15)
        Me.Label28.TabIndex = 4665
        Me.Label28.Text = "X"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(307, 86)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 15)
        Me.Label27.TabIndex = 4661
        Me.Label27.Text = "Valor pago R$"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(298, 154)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 15)
        Me.Label25.TabIndex = 4659
        Me.Label25.Text = "Bandeira"
        '
        'cboBandeiras
        '
        Me.cboBandeiras.BackColor = System.Drawing.Color.White
        Me.cboBandeiras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBandeiras.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboBandeiras.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBandeiras.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboBandeiras.FormattingEnabled = True
        Me.cboBandeiras.Location = New System.Drawing.Point(364, 148)
        Me.cboBandeiras.Margin = New System.Windows.Forms.Padding(2)
        Me.cboBandeiras.Name = "cboBandeiras"
        Me.cboBandeiras.Size = New System.Drawing.Size(140, 25)
        Me.cboBandeiras.TabIndex = 4658
        '
        'lblTituloCartao
        '
        Me.lblTituloCartao.AutoSize = True
        Me.lblTituloCartao.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTituloCartao.ForeColor = System.Drawing.Color.SeaGreen
        Me.lblTituloCartao.Location = New System.Drawing.Point(15, 15)
        Me.lblTituloCartao.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTituloCartao.Name = "lblTituloCartao"
        Me.lblTituloCartao.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblTituloCartao.Size = New System.Drawing.Size(175, 36)
        Me.lblTituloCartao.TabIndex = 4637
        Me.lblTituloCartao.Text = "Cartão Débito"
        Me.lblTituloCartao.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtValorCartao
        '
        Me.txtValorCartao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValorCartao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorCartao.Location = New System.Drawing.Point(394, 82)
        Me.txtValorCartao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValorCartao.MaxLength = 32767
        Me.txtValorCartao.MultiLineScroll = False
        Me.txtValorCartao.Name = "txtValorCartao"
        Me.txtValorCartao.Password = False
        Me.txtValorCartao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValorCartao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValorCartao.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtValorCartao.ReadOnly2 = False
        Me.txtValorCartao.Size = New System.Drawing.Size(95, 24)
        Me.txtValorCartao.TabIndex = 8
        Me.txtValorCartao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfirmaCart
        '
        Me.btnConfirmaCart.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaCart.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaCart.FlatAppearance.BorderSize = 0
        Me.btnConfirmaCart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaCart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaCart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaCart.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaCart.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaCart.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaCart.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaCart.IconColor = System.Drawing.Color.White
        Me.btnConfirmaCart.IconSize = 24
        Me.btnConfirmaCart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaCart.Location = New System.Drawing.Point(370, 210)
        Me.btnConfirmaCart.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaCart.Name = "btnConfirmaCart"
        Me.btnConfirmaCart.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaCart.PN_BorderRadius = 4
        Me.btnConfirmaCart.PN_BorderSize = 1
        Me.btnConfirmaCart.PN_Checked = False
        Me.btnConfirmaCart.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaCart.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaCart.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaCart.PN_IsCheck = False
        Me.btnConfirmaCart.PN_Style = "Success"
        Me.btnConfirmaCart.Rotation = 0R
        Me.btnConfirmaCart.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaCart.TabIndex = 4660
        Me.btnConfirmaCart.Text = "Confirma"
        Me.btnConfirmaCart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaCart.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.picPIXErr)
        Me.TabPage4.Controls.Add(Me.picPIXOK)
        Me.TabPage4.Controls.Add(Me.lblPIXIdConfirmacao)
        Me.TabPage4.Controls.Add(Me.lblPIXStatus)
        Me.TabPage4.Controls.Add(Me.lblPIXMinhaKey)
        Me.TabPage4.Controls.Add(Me.lblPIXIdBanco)
        Me.TabPage4.Controls.Add(Me.lblPIXCont)
        Me.TabPage4.Controls.Add(Me.picPIX)
        Me.TabPage4.Controls.Add(Me.btnPIX)
        Me.TabPage4.Controls.Add(Me.txtPIXRecebido)
        Me.TabPage4.Controls.Add(Me.btnConfirmaPIX)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(870, 297)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "PIX"
        '
        'picPIXErr
        '
        Me.picPIXErr.Image = CType(resources.GetObject("picPIXErr.Image"), System.Drawing.Image)
        Me.picPIXErr.Location = New System.Drawing.Point(555, 10)
        Me.picPIXErr.Name = "picPIXErr"
        Me.picPIXErr.Size = New System.Drawing.Size(19, 16)
        Me.picPIXErr.TabIndex = 4693
        Me.picPIXErr.TabStop = False
        Me.picPIXErr.Visible = False
        '
        'picPIXOK
        '
        Me.picPIXOK.Image = CType(resources.GetObject("picPIXOK.Image"), System.Drawing.Image)
        Me.picPIXOK.Location = New System.Drawing.Point(530, 10)
        Me.picPIXOK.Name = "picPIXOK"
        Me.picPIXOK.Size = New System.Drawing.Size(19, 16)
        Me.picPIXOK.TabIndex = 4692
        Me.picPIXOK.TabStop = False
        Me.picPIXOK.Visible = False
        '
        'lblPIXIdConfirmacao
        '
        Me.lblPIXIdConfirmacao.AutoSize = True
        Me.lblPIXIdConfirmacao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIXIdConfirmacao.ForeColor = System.Drawing.Color.Silver
        Me.lblPIXIdConfirmacao.Location = New System.Drawing.Point(18, 265)
        Me.lblPIXIdConfirmacao.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPIXIdConfirmacao.Name = "lblPIXIdConfirmacao"
        Me.lblPIXIdConfirmacao.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblPIXIdConfirmacao.Size = New System.Drawing.Size(13, 21)
        Me.lblPIXIdConfirmacao.TabIndex = 4691
        Me.lblPIXIdConfirmacao.Text = "-"
        Me.lblPIXIdConfirmacao.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPIXStatus
        '
        Me.lblPIXStatus.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblPIXStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPIXStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIXStatus.ForeColor = System.Drawing.Color.Teal
        Me.lblPIXStatus.Location = New System.Drawing.Point(101, 15)
        Me.lblPIXStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPIXStatus.Name = "lblPIXStatus"
        Me.lblPIXStatus.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblPIXStatus.Size = New System.Drawing.Size(403, 26)
        Me.lblPIXStatus.TabIndex = 4690
        Me.lblPIXStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPIXMinhaKey
        '
        Me.lblPIXMinhaKey.AutoSize = True
        Me.lblPIXMinhaKey.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIXMinhaKey.ForeColor = System.Drawing.Color.Silver
        Me.lblPIXMinhaKey.Location = New System.Drawing.Point(18, 234)
        Me.lblPIXMinhaKey.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPIXMinhaKey.Name = "lblPIXMinhaKey"
        Me.lblPIXMinhaKey.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblPIXMinhaKey.Size = New System.Drawing.Size(13, 21)
        Me.lblPIXMinhaKey.TabIndex = 4689
        Me.lblPIXMinhaKey.Text = "-"
        Me.lblPIXMinhaKey.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPIXIdBanco
        '
        Me.lblPIXIdBanco.AutoSize = True
        Me.lblPIXIdBanco.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIXIdBanco.ForeColor = System.Drawing.Color.Silver
        Me.lblPIXIdBanco.Location = New System.Drawing.Point(18, 210)
        Me.lblPIXIdBanco.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPIXIdBanco.Name = "lblPIXIdBanco"
        Me.lblPIXIdBanco.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblPIXIdBanco.Size = New System.Drawing.Size(13, 21)
        Me.lblPIXIdBanco.TabIndex = 4688
        Me.lblPIXIdBanco.Text = "-"
        Me.lblPIXIdBanco.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPIXCont
        '
        Me.lblPIXCont.AutoSize = True
        Me.lblPIXCont.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIXCont.ForeColor = System.Drawing.Color.SeaGreen
        Me.lblPIXCont.Location = New System.Drawing.Point(681, 284)
        Me.lblPIXCont.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPIXCont.Name = "lblPIXCont"
        Me.lblPIXCont.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblPIXCont.Size = New System.Drawing.Size(72, 25)
        Me.lblPIXCont.TabIndex = 4687
        Me.lblPIXCont.Text = "00:00:00"
        Me.lblPIXCont.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblPIXCont.Visible = False
        '
        'picPIX
        '
        Me.picPIX.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.picPIX.BackColor = System.Drawing.Color.White
        Me.picPIX.Location = New System.Drawing.Point(580, 20)
        Me.picPIX.Name = "picPIX"
        Me.picPIX.Padding = New System.Windows.Forms.Padding(5)
        Me.picPIX.Size = New System.Drawing.Size(260, 260)
        Me.picPIX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picPIX.TabIndex = 4655
        Me.picPIX.TabStop = False
        Me.picPIX.Visible = False
        '
        'btnPIX
        '
        Me.btnPIX.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPIX.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnPIX.FlatAppearance.BorderSize = 0
        Me.btnPIX.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnPIX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnPIX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPIX.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnPIX.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPIX.ForeColor = System.Drawing.Color.White
        Me.btnPIX.IconChar = FontAwesome.Sharp.IconChar.Qrcode
        Me.btnPIX.IconColor = System.Drawing.Color.White
        Me.btnPIX.IconSize = 24
        Me.btnPIX.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPIX.Location = New System.Drawing.Point(232, 210)
        Me.btnPIX.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPIX.Name = "btnPIX"
        Me.btnPIX.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnPIX.PN_BorderRadius = 4
        Me.btnPIX.PN_BorderSize = 1
        Me.btnPIX.PN_Checked = False
        Me.btnPIX.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnPIX.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnPIX.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnPIX.PN_IsCheck = False
        Me.btnPIX.PN_Style = Nothing
        Me.btnPIX.Rotation = 0R
        Me.btnPIX.Size = New System.Drawing.Size(132, 38)
        Me.btnPIX.TabIndex = 4654
        Me.btnPIX.Text = "Gerar PIX"
        Me.btnPIX.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPIX.UseVisualStyleBackColor = False
        Me.btnPIX.Visible = False
        '
        'txtPIXRecebido
        '
        Me.txtPIXRecebido.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPIXRecebido.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIXRecebido.Location = New System.Drawing.Point(391, 93)
        Me.txtPIXRecebido.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPIXRecebido.MaxLength = 32767
        Me.txtPIXRecebido.MultiLineScroll = False
        Me.txtPIXRecebido.Name = "txtPIXRecebido"
        Me.txtPIXRecebido.Password = False
        Me.txtPIXRecebido.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtPIXRecebido.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtPIXRecebido.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtPIXRecebido.ReadOnly2 = False
        Me.txtPIXRecebido.Size = New System.Drawing.Size(80, 24)
        Me.txtPIXRecebido.TabIndex = 4652
        Me.txtPIXRecebido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfirmaPIX
        '
        Me.btnConfirmaPIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaPIX.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaPIX.FlatAppearance.BorderSize = 0
        Me.btnConfirmaPIX.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaPIX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaPIX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaPIX.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaPIX.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaPIX.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaPIX.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaPIX.IconColor = System.Drawing.Color.White
        Me.btnConfirmaPIX.IconSize = 24
        Me.btnConfirmaPIX.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaPIX.Location = New System.Drawing.Point(369, 210)
        Me.btnConfirmaPIX.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaPIX.Name = "btnConfirmaPIX"
        Me.btnConfirmaPIX.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaPIX.PN_BorderRadius = 4
        Me.btnConfirmaPIX.PN_BorderSize = 1
        Me.btnConfirmaPIX.PN_Checked = False
        Me.btnConfirmaPIX.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaPIX.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaPIX.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaPIX.PN_IsCheck = False
        Me.btnConfirmaPIX.PN_Style = "Success"
        Me.btnConfirmaPIX.Rotation = 0R
        Me.btnConfirmaPIX.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaPIX.TabIndex = 4653
        Me.btnConfirmaPIX.Text = "Confirma"
        Me.btnConfirmaPIX.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaPIX.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(292, 93)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 15)
        Me.Label11.TabIndex = 4651
        Me.Label11.Text = "Recebido R$"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label32.Location = New System.Drawing.Point(15, 15)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label32.Size = New System.Drawing.Size(54, 36)
        Me.Label32.TabIndex = 4650
        Me.Label32.Text = "PIX"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.txtCaixa)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.btnFindCaixa)
        Me.TabPage5.Controls.Add(Me.lblCaixaBco)
        Me.TabPage5.Controls.Add(Me.txtDepBcoRecebido)
        Me.TabPage5.Controls.Add(Me.btnConfirmaDepBco)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(870, 297)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        '
        'txtCaixa
        '
        Me.txtCaixa.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaixa.Location = New System.Drawing.Point(283, 90)
        Me.txtCaixa.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCaixa.MaxLength = 32767
        Me.txtCaixa.MultiLineScroll = False
        Me.txtCaixa.Name = "txtCaixa"
        Me.txtCaixa.Password = False
        Me.txtCaixa.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCaixa.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCaixa.PNFormato = PN_Text.TextFormato.PString
        Me.txtCaixa.ReadOnly2 = False
        Me.txtCaixa.Size = New System.Drawing.Size(44, 24)
        Me.txtCaixa.TabIndex = 4658
        Me.txtCaixa.Text = "000"
        Me.txtCaixa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DarkGray
        Me.Label34.Location = New System.Drawing.Point(280, 75)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 15)
        Me.Label34.TabIndex = 4659
        Me.Label34.Text = "Caixa"
        '
        'btnFindCaixa
        '
        Me.btnFindCaixa.BackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixa.FlatAppearance.BorderSize = 0
        Me.btnFindCaixa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindCaixa.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindCaixa.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindCaixa.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindCaixa.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindCaixa.IconColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.btnFindCaixa.IconSize = 24
        Me.btnFindCaixa.Location = New System.Drawing.Point(504, 83)
        Me.btnFindCaixa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindCaixa.Name = "btnFindCaixa"
        Me.btnFindCaixa.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindCaixa.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindCaixa.PN_BorderRadius = 0
        Me.btnFindCaixa.PN_BorderSize = 0
        Me.btnFindCaixa.PN_Checked = False
        Me.btnFindCaixa.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindCaixa.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindCaixa.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindCaixa.PN_IsCheck = False
        Me.btnFindCaixa.PN_Style = Nothing
        Me.btnFindCaixa.Rotation = 0R
        Me.btnFindCaixa.Size = New System.Drawing.Size(30, 30)
        Me.btnFindCaixa.TabIndex = 4661
        Me.btnFindCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindCaixa.UseVisualStyleBackColor = False
        '
        'lblCaixaBco
        '
        Me.lblCaixaBco.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCaixaBco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCaixaBco.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblCaixaBco.ForeColor = System.Drawing.Color.Black
        Me.lblCaixaBco.Location = New System.Drawing.Point(329, 90)
        Me.lblCaixaBco.Name = "lblCaixaBco"
        Me.lblCaixaBco.Size = New System.Drawing.Size(172, 24)
        Me.lblCaixaBco.TabIndex = 4660
        Me.lblCaixaBco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDepBcoRecebido
        '
        Me.txtDepBcoRecebido.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDepBcoRecebido.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepBcoRecebido.Location = New System.Drawing.Point(421, 141)
        Me.txtDepBcoRecebido.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDepBcoRecebido.MaxLength = 32767
        Me.txtDepBcoRecebido.MultiLineScroll = False
        Me.txtDepBcoRecebido.Name = "txtDepBcoRecebido"
        Me.txtDepBcoRecebido.Password = False
        Me.txtDepBcoRecebido.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDepBcoRecebido.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDepBcoRecebido.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtDepBcoRecebido.ReadOnly2 = False
        Me.txtDepBcoRecebido.Size = New System.Drawing.Size(80, 24)
        Me.txtDepBcoRecebido.TabIndex = 4656
        Me.txtDepBcoRecebido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfirmaDepBco
        '
        Me.btnConfirmaDepBco.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaDepBco.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaDepBco.FlatAppearance.BorderSize = 0
        Me.btnConfirmaDepBco.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaDepBco.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaDepBco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaDepBco.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaDepBco.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaDepBco.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaDepBco.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaDepBco.IconColor = System.Drawing.Color.White
        Me.btnConfirmaDepBco.IconSize = 24
        Me.btnConfirmaDepBco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaDepBco.Location = New System.Drawing.Point(369, 210)
        Me.btnConfirmaDepBco.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaDepBco.Name = "btnConfirmaDepBco"
        Me.btnConfirmaDepBco.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaDepBco.PN_BorderRadius = 4
        Me.btnConfirmaDepBco.PN_BorderSize = 1
        Me.btnConfirmaDepBco.PN_Checked = False
        Me.btnConfirmaDepBco.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaDepBco.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaDepBco.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaDepBco.PN_IsCheck = False
        Me.btnConfirmaDepBco.PN_Style = "Success"
        Me.btnConfirmaDepBco.Rotation = 0R
        Me.btnConfirmaDepBco.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaDepBco.TabIndex = 4657
        Me.btnConfirmaDepBco.Text = "Confirma"
        Me.btnConfirmaDepBco.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaDepBco.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGray
        Me.Label31.Location = New System.Drawing.Point(322, 141)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 15)
        Me.Label31.TabIndex = 4655
        Me.Label31.Text = "Recebido R$"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label33.Location = New System.Drawing.Point(15, 15)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label33.Size = New System.Drawing.Size(225, 36)
        Me.Label33.TabIndex = 4654
        Me.Label33.Text = "Depósito Bancário"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Controls.Add(Me.txtValeRecebido)
        Me.TabPage6.Controls.Add(Me.btnConfirmaVale)
        Me.TabPage6.Controls.Add(Me.Label35)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Location = New System.Drawing.Point(0, -4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(870, 297)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Vale Credito"
        '
        'txtValeRecebido
        '
        Me.txtValeRecebido.BackColor = System.Drawing.Color.Gainsboro
        Me.txtValeRecebido.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValeRecebido.Location = New System.Drawing.Point(391, 93)
        Me.txtValeRecebido.Margin = New System.Windows.Forms.Padding(6)
        Me.txtValeRecebido.MaxLength = 32767
        Me.txtValeRecebido.MultiLineScroll = False
        Me.txtValeRecebido.Name = "txtValeRecebido"
        Me.txtValeRecebido.Password = False
        Me.txtValeRecebido.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtValeRecebido.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtValeRecebido.PNFormato = PN_Text.TextFormato.PMoeda
        Me.txtValeRecebido.ReadOnly2 = False
        Me.txtValeRecebido.Size = New System.Drawing.Size(80, 24)
        Me.txtValeRecebido.TabIndex = 4656
        Me.txtValeRecebido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfirmaVale
        '
        Me.btnConfirmaVale.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnConfirmaVale.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirmaVale.FlatAppearance.BorderSize = 0
        Me.btnConfirmaVale.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnConfirmaVale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnConfirmaVale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmaVale.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConfirmaVale.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmaVale.ForeColor = System.Drawing.Color.White
        Me.btnConfirmaVale.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnConfirmaVale.IconColor = System.Drawing.Color.White
        Me.btnConfirmaVale.IconSize = 24
        Me.btnConfirmaVale.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirmaVale.Location = New System.Drawing.Point(369, 210)
        Me.btnConfirmaVale.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfirmaVale.Name = "btnConfirmaVale"
        Me.btnConfirmaVale.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnConfirmaVale.PN_BorderRadius = 4
        Me.btnConfirmaVale.PN_BorderSize = 1
        Me.btnConfirmaVale.PN_Checked = False
        Me.btnConfirmaVale.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnConfirmaVale.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnConfirmaVale.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnConfirmaVale.PN_IsCheck = False
        Me.btnConfirmaVale.PN_Style = "Success"
        Me.btnConfirmaVale.Rotation = 0R
        Me.btnConfirmaVale.Size = New System.Drawing.Size(132, 38)
        Me.btnConfirmaVale.TabIndex = 4657
        Me.btnConfirmaVale.Text = "Confirma"
        Me.btnConfirmaVale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConfirmaVale.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGray
        Me.Label35.Location = New System.Drawing.Point(292, 93)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 15)
        Me.Label35.TabIndex = 4655
        Me.Label35.Text = "Recebido R$"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label36.Location = New System.Drawing.Point(21, 16)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label36.Size = New System.Drawing.Size(153, 36)
        Me.Label36.TabIndex = 4654
        Me.Label36.Text = "Vale Crédito"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.lblArquivoTEF)
        Me.TabPage7.Controls.Add(Me.btnAtualizaTEF)
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.cboTEFPgto)
        Me.TabPage7.Controls.Add(Me.lblTEFNSU)
        Me.TabPage7.Controls.Add(Me.lblTEFFinanciamento)
        Me.TabPage7.Controls.Add(Me.lblTEFCartao)
        Me.TabPage7.Controls.Add(Me.lblTEFAutorizador)
        Me.TabPage7.Controls.Add(Me.lblTEFBandeira)
        Me.TabPage7.Controls.Add(Me.lblTEFStatus)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.ComboBox1)
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.txtTEFRecebido)
        Me.TabPage7.Controls.Add(Me.btnConfirmaTEF)
        Me.TabPage7.Location = New System.Drawing.Point(0, -4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(870, 297)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TEF"
        '
        'lblArquivoTEF
        '
        Me.lblArquivoTEF.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArquivoTEF.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblArquivoTEF.Location = New System.Drawing.Point(57, 182)
        Me.lblArquivoTEF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblArquivoTEF.Name = "lblArquivoTEF"
        Me.lblArquivoTEF.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblArquivoTEF.Size = New System.Drawing.Size(256, 25)
        Me.lblArquivoTEF.TabIndex = 4687
        Me.lblArquivoTEF.Text = "S202311222019-0QJ3.txt"
        Me.lblArquivoTEF.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblArquivoTEF.Visible = False
        '
        'btnAtualizaTEF
        '
        Me.btnAtualizaTEF.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnAtualizaTEF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAtualizaTEF.FlatAppearance.BorderSize = 0
        Me.btnAtualizaTEF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnAtualizaTEF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.btnAtualizaTEF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizaTEF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizaTEF.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizaTEF.ForeColor = System.Drawing.Color.White
        Me.btnAtualizaTEF.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizaTEF.IconColor = System.Drawing.Color.White
        Me.btnAtualizaTEF.IconSize = 24
        Me.btnAtualizaTEF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAtualizaTEF.Location = New System.Drawing.Point(181, 210)
        Me.btnAtualizaTEF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizaTEF.Name = "btnAtualizaTEF"
        Me.btnAtualizaTEF.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnAtualizaTEF.PN_BorderRadius = 4
        Me.btnAtualizaTEF.PN_BorderSize = 1
        Me.btnAtualizaTEF.PN_Checked = False
        Me.btnAtualizaTEF.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizaTEF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizaTEF.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAtualizaTEF.PN_IsCheck = False
        Me.btnAtualizaTEF.PN_Style = "Primary"
        Me.btnAtualizaTEF.Rotation = 0R
        Me.btnAtualizaTEF.Size = New System.Drawing.Size(132, 38)
        Me.btnAtualizaTEF.TabIndex = 4680
        Me.btnAtualizaTEF.Text = "Atualizar"
        Me.btnAtualizaTEF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizaTEF.UseVisualStyleBackColor = False
        Me.btnAtualizaTEF.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkGray
        Me.Label40.Location = New System.Drawing.Point(311, 138)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 15)
        Me.Label40.TabIndex = 4679
        Me.Label40.Text = "Pagamento"
        Me.Label40.Visible = False
        '
        'cboTEFPgto
        '
        Me.cboTEFPgto.BackColor = System.Drawing.Color.White
        Me.cboTEFPgto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTEFPgto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboTEFPgto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTEFPgto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTEFPgto.FormattingEnabled = True
        Me.cboTEFPgto.Location = New System.Drawing.Point(394, 133)
        Me.cboTEFPgto.Margin = New System.Windows.Forms.Padding(2)
        Me.cboTEFPgto.Name = "cboTEFPgto"
        Me.cboTEFPgto.Size = New System.Drawing.Size(140, 25)
        Me.cboTEFPgto.TabIndex = 4678
        Me.cboTEFPgto.Visible = False
        '
        'lblTEFNSU
        '
        Me.lblTEFNSU.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFNSU.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEFNSU.ForeColor = System.Drawing.Color.Teal
        Me.lblTEFNSU.Location = New System.Drawing.Point(622, 159)
        Me.lblTEFNSU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTEFNSU.Name = "lblTEFNSU"
        Me.lblTEFNSU.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTEFNSU.Size = New System.Drawing.Size(214, 26)
        Me.lblTEFNSU.TabIndex = 4677
        Me.lblTEFNSU.Text = "-"
        Me.lblTEFNSU.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblTEFFinanciamento
        '
        Me.lblTEFFinanciamento.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFFinanciamento.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEFFinanciamento.ForeColor = System.Drawing.Color.Teal
        Me.lblTEFFinanciamento.Location = New System.Drawing.Point(622, 133)
        Me.lblTEFFinanciamento.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTEFFinanciamento.Name = "lblTEFFinanciamento"
        Me.lblTEFFinanciamento.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTEFFinanciamento.Size = New System.Drawing.Size(214, 26)
        Me.lblTEFFinanciamento.TabIndex = 4676
        Me.lblTEFFinanciamento.Text = "-"
        Me.lblTEFFinanciamento.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblTEFCartao
        '
        Me.lblTEFCartao.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFCartao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEFCartao.ForeColor = System.Drawing.Color.Teal
        Me.lblTEFCartao.Location = New System.Drawing.Point(622, 107)
        Me.lblTEFCartao.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTEFCartao.Name = "lblTEFCartao"
        Me.lblTEFCartao.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTEFCartao.Size = New System.Drawing.Size(214, 26)
        Me.lblTEFCartao.TabIndex = 4674
        Me.lblTEFCartao.Text = "-"
        Me.lblTEFCartao.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblTEFAutorizador
        '
        Me.lblTEFAutorizador.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFAutorizador.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEFAutorizador.ForeColor = System.Drawing.Color.Teal
        Me.lblTEFAutorizador.Location = New System.Drawing.Point(622, 55)
        Me.lblTEFAutorizador.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTEFAutorizador.Name = "lblTEFAutorizador"
        Me.lblTEFAutorizador.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTEFAutorizador.Size = New System.Drawing.Size(214, 26)
        Me.lblTEFAutorizador.TabIndex = 4670
        Me.lblTEFAutorizador.Text = "-"
        Me.lblTEFAutorizador.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblTEFBandeira
        '
        Me.lblTEFBandeira.BackColor = System.Drawing.Color.Transparent
        Me.lblTEFBandeira.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTEFBandeira.ForeColor = System.Drawing.Color.Teal
        Me.lblTEFBandeira.Location = New System.Drawing.Point(622, 81)
        Me.lblTEFBandeira.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTEFBandeira.Name = "lblTEFBandeira"
        Me.lblTEFBandeira.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblTEFBandeira.Size = New System.Drawing.Size(214, 26)
        Me.lblTEFBandeira.TabIndex = 4672
        Me.lblTEFBandeira.Text = "-"
    End Sub

End Class
