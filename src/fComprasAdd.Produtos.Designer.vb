Partial Class fComprasAdd
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentProdutos()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        lblXml.BackColor = System.Drawing.Color.Transparent
        lblXml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblXml.Font = New System.Drawing.Font("Segoe UI", CType(9.75!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXml.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        lblXml.Location = New System.Drawing.Point(53, 84)
        lblXml.Name = "lblXml"
        lblXml.Size = New System.Drawing.Size(724, 24)
        lblXml.TabIndex = 214
        lblXml.Text = "Selecione o arquivo .XML ->"
        lblXml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.DarkGray
        Label13.Location = New System.Drawing.Point(306, 166)
        Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(67, 15)
        Label13.TabIndex = 212
        Label13.Text = "Fornecedor"
        '
        'Label2
        '
        Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.DarkGray
        Label2.Location = New System.Drawing.Point(84, 166)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(46, 15)
        Label2.TabIndex = 207
        Label2.Text = "Código"
        '
        'txtCodigoFornec
        '
        txtCodigoFornec.Anchor = System.Windows.Forms.AnchorStyles.Top
        txtCodigoFornec.BackColor = System.Drawing.Color.Gainsboro
        txtCodigoFornec.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCodigoFornec.Location = New System.Drawing.Point(87, 183)
        txtCodigoFornec.Margin = New System.Windows.Forms.Padding(6)
        txtCodigoFornec.MaxLength = 32767
        txtCodigoFornec.MultiLineScroll = False
        txtCodigoFornec.Name = "txtCodigoFornec"
        txtCodigoFornec.Password = False
        txtCodigoFornec.PN_BackColorText = System.Drawing.SystemColors.Window
        txtCodigoFornec.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        txtCodigoFornec.PNFormato = PN_Text.TextFormato.PString
        txtCodigoFornec.Size = New System.Drawing.Size(66, 24)
        txtCodigoFornec.TabIndex = 206
        txtCodigoFornec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCPF
        '
        txtCPF.Anchor = System.Windows.Forms.AnchorStyles.Top
        txtCPF.BackColor = System.Drawing.Color.Gainsboro
        txtCPF.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCPF.Location = New System.Drawing.Point(159, 183)
        txtCPF.Margin = New System.Windows.Forms.Padding(6)
        txtCPF.MaxLength = 32767
        txtCPF.MultiLineScroll = False
        txtCPF.Name = "txtCPF"
        txtCPF.Password = False
        txtCPF.PN_BackColorText = System.Drawing.SystemColors.Window
        txtCPF.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        txtCPF.PNFormato = PN_Text.TextFormato.PString
        txtCPF.Size = New System.Drawing.Size(140, 24)
        txtCPF.TabIndex = 210
        txtCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label3
        '
        Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.DarkGray
        Label3.Location = New System.Drawing.Point(156, 166)
        Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(66, 15)
        Label3.TabIndex = 211
        Label3.Text = "CPF / CNPJ"
        '
        'btnFindFornec
        '
        btnFindFornec.Anchor = System.Windows.Forms.AnchorStyles.Top
        btnFindFornec.BackColor = System.Drawing.Color.Transparent
        btnFindFornec.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        btnFindFornec.FlatAppearance.BorderSize = 0
        btnFindFornec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        btnFindFornec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        btnFindFornec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnFindFornec.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnFindFornec.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnFindFornec.ForeColor = System.Drawing.SystemColors.Control
        btnFindFornec.IconChar = FontAwesome.Sharp.IconChar.Search
        btnFindFornec.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        btnFindFornec.IconSize = 24
        btnFindFornec.Location = New System.Drawing.Point(674, 176)
        btnFindFornec.Margin = New System.Windows.Forms.Padding(0)
        btnFindFornec.Name = "btnFindFornec"
        btnFindFornec.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        btnFindFornec.PN_BorderBackColor = System.Drawing.Color.Transparent
        btnFindFornec.PN_BorderRadius = 0
        btnFindFornec.PN_BorderSize = 0
        btnFindFornec.PN_Checked = False
        btnFindFornec.PN_ColorChecked = System.Drawing.Color.Empty
        btnFindFornec.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnFindFornec.PN_IconColorHover = System.Drawing.Color.DarkOrange
        btnFindFornec.PN_IsCheck = False
        btnFindFornec.PN_Style = Nothing
        btnFindFornec.Rotation = 0R
        btnFindFornec.Size = New System.Drawing.Size(30, 30)
        btnFindFornec.TabIndex = 208
        btnFindFornec.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnFindFornec.UseVisualStyleBackColor = False
        '
        'lblFornecedor
        '
        lblFornecedor.Anchor = System.Windows.Forms.AnchorStyles.Top
        lblFornecedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        lblFornecedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        lblFornecedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFornecedor.ForeColor = System.Drawing.Color.Black
        lblFornecedor.Location = New System.Drawing.Point(308, 183)
        lblFornecedor.Name = "lblFornecedor"
        lblFornecedor.Size = New System.Drawing.Size(363, 24)
        lblFornecedor.TabIndex = 209
        lblFornecedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Label1.Location = New System.Drawing.Point(28, 30)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Label1.Size = New System.Drawing.Size(391, 47)
        Label1.TabIndex = 12
        Label1.Text = "Busca / Processamento de XML"
        Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage2
        '
        TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        TabPage2.Controls.Add(pnlST)
        TabPage2.Controls.Add(btnProdutoAdd)
        TabPage2.Controls.Add(btnPTributo)
        TabPage2.Controls.Add(btnFindProd)
        TabPage2.Controls.Add(chkDifEstatual)
        TabPage2.Controls.Add(btnPBasico)
        TabPage2.Controls.Add(Label9)
        TabPage2.Controls.Add(tabProd)
        TabPage2.Location = New System.Drawing.Point(0, -4)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(908, 489)
        TabPage2.TabIndex = 1
        TabPage2.Text = "TabPage2"
        '
        'pnlST
        '
        pnlST.Controls.Add(Label34)
        pnlST.Controls.Add(btnCalcSTPF)
        pnlST.Controls.Add(txtDespesasST)
        pnlST.Location = New System.Drawing.Point(646, 24)
        pnlST.Name = "pnlST"
        pnlST.Size = New System.Drawing.Size(209, 63)
        pnlST.TabIndex = 4640
        pnlST.Visible = False
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.DarkGray
        Label34.Location = New System.Drawing.Point(18, 15)
        Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(94, 15)
        Label34.TabIndex = 4638
        Label34.Text = "Despesas ST (R$)"
        '
        'btnCalcSTPF
        '
        btnCalcSTPF.BackColor = System.Drawing.Color.Transparent
        btnCalcSTPF.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        btnCalcSTPF.FlatAppearance.BorderSize = 0
        btnCalcSTPF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        btnCalcSTPF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        btnCalcSTPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCalcSTPF.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnCalcSTPF.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCalcSTPF.ForeColor = System.Drawing.SystemColors.Control
        btnCalcSTPF.IconChar = FontAwesome.Sharp.IconChar.Calculator
        btnCalcSTPF.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        btnCalcSTPF.IconSize = 28
        btnCalcSTPF.Location = New System.Drawing.Point(119, 26)
        btnCalcSTPF.Margin = New System.Windows.Forms.Padding(0)
        btnCalcSTPF.Name = "btnCalcSTPF"
        btnCalcSTPF.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        btnCalcSTPF.PN_BorderBackColor = System.Drawing.Color.Transparent
        btnCalcSTPF.PN_BorderRadius = 0
        btnCalcSTPF.PN_BorderSize = 0
        btnCalcSTPF.PN_Checked = False
        btnCalcSTPF.PN_ColorChecked = System.Drawing.Color.Empty
        btnCalcSTPF.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnCalcSTPF.PN_IconColorHover = System.Drawing.Color.DarkOrange
        btnCalcSTPF.PN_IsCheck = False
        btnCalcSTPF.PN_Style = Nothing
        btnCalcSTPF.Rotation = 0R
        btnCalcSTPF.Size = New System.Drawing.Size(30, 30)
        btnCalcSTPF.TabIndex = 4639
        btnCalcSTPF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnCalcSTPF.UseVisualStyleBackColor = False
        '
        'txtDespesasST
        '
        txtDespesasST.BackColor = System.Drawing.Color.Gainsboro
        txtDespesasST.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDespesasST.Location = New System.Drawing.Point(18, 32)
        txtDespesasST.Margin = New System.Windows.Forms.Padding(6)
        txtDespesasST.MaxLength = 32767
        txtDespesasST.MultiLineScroll = False
        txtDespesasST.Name = "txtDespesasST"
        txtDespesasST.Password = False
        txtDespesasST.PN_BackColorText = System.Drawing.SystemColors.Window
        txtDespesasST.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        txtDespesasST.PNFormato = PN_Text.TextFormato.PMoeda
        txtDespesasST.Size = New System.Drawing.Size(95, 24)
        txtDespesasST.TabIndex = 4637
        txtDespesasST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnProdutoAdd
        '
        btnProdutoAdd.BackColor = System.Drawing.Color.Transparent
        btnProdutoAdd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        btnProdutoAdd.FlatAppearance.BorderSize = 0
        btnProdutoAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        btnProdutoAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        btnProdutoAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnProdutoAdd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnProdutoAdd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnProdutoAdd.ForeColor = System.Drawing.SystemColors.Control
        btnProdutoAdd.IconChar = FontAwesome.Sharp.IconChar.Plus
        btnProdutoAdd.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        btnProdutoAdd.IconSize = 42
        btnProdutoAdd.Location = New System.Drawing.Point(231, 33)
        btnProdutoAdd.Margin = New System.Windows.Forms.Padding(0)
        btnProdutoAdd.Name = "btnProdutoAdd"
        btnProdutoAdd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        btnProdutoAdd.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        btnProdutoAdd.PN_BorderRadius = 0
        btnProdutoAdd.PN_BorderSize = 0
        btnProdutoAdd.PN_Checked = False
        btnProdutoAdd.PN_ColorChecked = System.Drawing.Color.Empty
        btnProdutoAdd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnProdutoAdd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        btnProdutoAdd.PN_IsCheck = False
        btnProdutoAdd.PN_Style = Nothing
        btnProdutoAdd.Rotation = 0R
        btnProdutoAdd.Size = New System.Drawing.Size(40, 40)
        btnProdutoAdd.TabIndex = 4633
        btnProdutoAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnProdutoAdd.UseVisualStyleBackColor = False
        '
        'btnPTributo
        '
        btnPTributo.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        btnPTributo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        btnPTributo.FlatAppearance.BorderSize = 0
        btnPTributo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        btnPTributo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        btnPTributo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnPTributo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnPTributo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPTributo.ForeColor = System.Drawing.Color.White
        btnPTributo.IconChar = FontAwesome.Sharp.IconChar.CaretDown
        btnPTributo.IconColor = System.Drawing.Color.White
        btnPTributo.IconSize = 1
        btnPTributo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btnPTributo.Location = New System.Drawing.Point(481, 11)
        btnPTributo.Margin = New System.Windows.Forms.Padding(0)
        btnPTributo.Name = "btnPTributo"
        btnPTributo.PN_BorderBackColor = System.Drawing.SystemColors.Control
        btnPTributo.PN_BorderRadius = 4
        btnPTributo.PN_BorderSize = 1
        btnPTributo.PN_Checked = False
        btnPTributo.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        btnPTributo.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        btnPTributo.PN_IconColorHover = System.Drawing.Color.Empty
        btnPTributo.PN_IsCheck = True
        btnPTributo.PN_Style = Nothing
        btnPTributo.Rotation = 0R
        btnPTributo.Size = New System.Drawing.Size(118, 34)
        btnPTributo.TabIndex = 4628
        btnPTributo.Text = "Tributação"
        btnPTributo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnPTributo.UseVisualStyleBackColor = False
        btnPTributo.Visible = False
        '
        'btnFindProd
        '
        btnFindProd.BackColor = System.Drawing.Color.Transparent
        btnFindProd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        btnFindProd.FlatAppearance.BorderSize = 0
        btnFindProd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        btnFindProd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        btnFindProd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnFindProd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnFindProd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnFindProd.ForeColor = System.Drawing.SystemColors.Control
        btnFindProd.IconChar = FontAwesome.Sharp.IconChar.Search
        btnFindProd.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        btnFindProd.IconSize = 42
        btnFindProd.Location = New System.Drawing.Point(179, 34)
        btnFindProd.Margin = New System.Windows.Forms.Padding(0)
        btnFindProd.Name = "btnFindProd"
        btnFindProd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        btnFindProd.PN_BorderBackColor = System.Drawing.Color.Transparent
        btnFindProd.PN_BorderRadius = 0
        btnFindProd.PN_BorderSize = 0
        btnFindProd.PN_Checked = False
        btnFindProd.PN_ColorChecked = System.Drawing.Color.Empty
        btnFindProd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnFindProd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        btnFindProd.PN_IsCheck = False
        btnFindProd.PN_Style = Nothing
        btnFindProd.Rotation = 0R
        btnFindProd.Size = New System.Drawing.Size(40, 40)
        btnFindProd.TabIndex = 4629
        btnFindProd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnFindProd.UseVisualStyleBackColor = False
        '
        'chkDifEstatual
        '
        chkDifEstatual.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        chkDifEstatual.AutoSize = True
        chkDifEstatual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        chkDifEstatual.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        chkDifEstatual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        chkDifEstatual.Location = New System.Drawing.Point(277, 46)
        chkDifEstatual.Margin = New System.Windows.Forms.Padding(2)
        chkDifEstatual.Name = "chkDifEstatual"
        chkDifEstatual.Size = New System.Drawing.Size(305, 25)
        chkDifEstatual.TabIndex = 4630
        chkDifEstatual.Text = "Considerar diferença ICMS interestadual"
        chkDifEstatual.UseVisualStyleBackColor = True
        chkDifEstatual.Visible = False
        '
        'btnPBasico
        '
        btnPBasico.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        btnPBasico.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        btnPBasico.FlatAppearance.BorderSize = 0
        btnPBasico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer))
        btnPBasico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        btnPBasico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnPBasico.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnPBasico.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPBasico.ForeColor = System.Drawing.Color.White
        btnPBasico.IconChar = FontAwesome.Sharp.IconChar.None
        btnPBasico.IconColor = System.Drawing.Color.White
        btnPBasico.IconSize = 1
        btnPBasico.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btnPBasico.Location = New System.Drawing.Point(351, 11)
        btnPBasico.Margin = New System.Windows.Forms.Padding(0)
        btnPBasico.Name = "btnPBasico"
        btnPBasico.PN_BorderBackColor = System.Drawing.SystemColors.Control
        btnPBasico.PN_BorderRadius = 4
        btnPBasico.PN_BorderSize = 1
        btnPBasico.PN_Checked = False
        btnPBasico.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        btnPBasico.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(179, Byte), Integer))
        btnPBasico.PN_IconColorHover = System.Drawing.Color.Empty
        btnPBasico.PN_IsCheck = True
        btnPBasico.PN_Style = Nothing
        btnPBasico.Rotation = 0R
        btnPBasico.Size = New System.Drawing.Size(118, 34)
        btnPBasico.TabIndex = 4627
        btnPBasico.Text = "Básico"
        btnPBasico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnPBasico.UseVisualStyleBackColor = False
        btnPBasico.Visible = False
        '
        'Label9
        '
        Label9.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Label9.Location = New System.Drawing.Point(28, 30)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Label9.Size = New System.Drawing.Size(133, 47)
        Label9.TabIndex = 4626
        Label9.Text = "Produtos"
        Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tabProd
        '
        tabProd.Alignment = System.Windows.Forms.TabAlignment.Bottom
        tabProd.Controls.Add(TabPage5)
        tabProd.Controls.Add(TabPage6)
        tabProd.Dock = System.Windows.Forms.DockStyle.Bottom
        tabProd.ItemSize = New System.Drawing.Size(20, 20)
        tabProd.Location = New System.Drawing.Point(3, 74)
        tabProd.Name = "tabProd"
        tabProd.PN_MostraAbas = True
        tabProd.SelectedIndex = 0
        tabProd.Size = New System.Drawing.Size(902, 412)
        tabProd.TabIndex = 0
        '
        'TabPage5
        '
        TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        TabPage5.Controls.Add(Label10)
        TabPage5.Controls.Add(grdProdutos)
        TabPage5.Controls.Add(pnlConcluidoB)
        TabPage5.Location = New System.Drawing.Point(0, -4)
        TabPage5.Name = "TabPage5"
        TabPage5.Padding = New System.Windows.Forms.Padding(3)
        TabPage5.Size = New System.Drawing.Size(902, 397)
        TabPage5.TabIndex = 0
        TabPage5.Text = "TabPage5"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.DarkGray
        Label10.Location = New System.Drawing.Point(40, 2)
        Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(110, 15)
        Label10.TabIndex = 4629
        Label10.Text = "Lançamento básico"
        '
        'grdProdutos
        '
        grdProdutos.AllowUserToDeleteRows = False
        grdProdutos.AllowUserToResizeRows = False
        grdProdutos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        grdProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        grdProdutos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        grdProdutos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        grdProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        grdProdutos.ColumnHeadersHeight = 35
        grdProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        grdProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {colbItem, colbCodigoProduto, colbCodigoFornecedor, colbCodigoBarras, colbDescricao, colbQuantidade, colbCSTCad, colbCST_ICMS, colbQtdEmb, colbQtdTotal, colbUnidade, colbValorUnitario, colbDesconto, colbSubtotal, colbCFOP, colbNCM_XML, colbNCMProd, colbvBcIPI, colbCST_PIS, colbMVAST, colbCSTCadProd, colbCSTICMSDesc, colbBaseICMSNormal, colbPercICMSNormal, colbValorICMSNormal, colbBaseICMSST, colbPercICMSST, colbValorICMSST, colbPDiferencaICMS, colbSugestao, colbPISCofins, colbDespesa, colbDespesaCC, colbValorIPI, colbValorPIS, colbValorCofins, colbCusto, colbMargem, colbFrete, colbCustoMedio, colbEstoque, colbDescricaoXML, colbDescricaoProd, colbDiferencaICMS, colbPercIPI, colbVenda, colbvBC_Temp, colbvPerc_Temp})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        grdProdutos.DefaultCellStyle = DataGridViewCellStyle2
        grdProdutos.Dock = System.Windows.Forms.DockStyle.Bottom
        grdProdutos.EnableHeadersVisualStyles = False
        grdProdutos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        grdProdutos.Location = New System.Drawing.Point(3, 14)
        grdProdutos.MultiSelect = False
        grdProdutos.Name = "grdProdutos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        grdProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        grdProdutos.RowHeadersVisible = False
        grdProdutos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        grdProdutos.RowsDefaultCellStyle = DataGridViewCellStyle4
        grdProdutos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grdProdutos.RowTemplate.Height = 28
        grdProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        grdProdutos.ShowEditingIcon = False
        grdProdutos.Size = New System.Drawing.Size(896, 320)
        grdProdutos.TabIndex = 4626
        '
        'colbItem
        '
        colbItem.HeaderText = "Item"
        colbItem.Name = "colbItem"
        colbItem.Visible = False
        '
        'colbCodigoProduto
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colbCodigoProduto.DefaultCellStyle = DataGridViewCellStyle5
        colbCodigoProduto.HeaderText = "Cód. Interno"
        colbCodigoProduto.Name = "colbCodigoProduto"
        colbCodigoProduto.Width = 105
        '
        'colbCodigoFornecedor
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colbCodigoFornecedor.DefaultCellStyle = DataGridViewCellStyle6
        colbCodigoFornecedor.HeaderText = "Cód. Forn."
        colbCodigoFornecedor.Name = "colbCodigoFornecedor"
        '
        'colbCodigoBarras
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colbCodigoBarras.DefaultCellStyle = DataGridViewCellStyle7
        colbCodigoBarras.HeaderText = "Cód. Barras"
        colbCodigoBarras.Name = "colbCodigoBarras"
        colbCodigoBarras.Width = 130
        '
        'colbDescricao
        '
        colbDescricao.HeaderText = "Descrição"
        colbDescricao.Name = "colbDescricao"
        colbDescricao.ReadOnly = True
        colbDescricao.Width = 210
        '
        'colbQuantidade
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colbQuantidade.DefaultCellStyle = DataGridViewCellStyle8
        colbQuantidade.HeaderText = "Quant."
        colbQuantidade.Name = "colbQuantidade"
        colbQuantidade.Width = 60
        '
        'colbCSTCad
        '
        colbCSTCad.HeaderText = "CST Cadastro"
        colbCSTCad.Name = "colbCSTCad"
        colbCSTCad.Visible = False
        colbCSTCad.Width = 120
        '
        'colbCST_ICMS
        '
        colbCST_ICMS.HeaderText = "pCST_ICMS"
        colbCST_ICMS.Name = "colbCST_ICMS"
        colbCST_ICMS.Visible = False
        '
        'colbQtdEmb
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colbQtdEmb.DefaultCellStyle = DataGridViewCellStyle9
        colbQtdEmb.HeaderText = "(x)"
        colbQtdEmb.Name = "colbQtdEmb"
        colbQtdEmb.Width = 50
        '
        'colbQtdTotal
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colbQtdTotal.DefaultCellStyle = DataGridViewCellStyle10
        colbQtdTotal.HeaderText = "Qtd. Total"
        colbQtdTotal.Name = "colbQtdTotal"
        colbQtdTotal.ReadOnly = True
        '
        'colbUnidade
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        colbUnidade.DefaultCellStyle = DataGridViewCellStyle11
        colbUnidade.HeaderText = "Unid."
        colbUnidade.Name = "colbUnidade"
        colbUnidade.ReadOnly = True
        colbUnidade.Width = 50
        '
        'colbValorUnitario
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colbValorUnitario.DefaultCellStyle = DataGridViewCellStyle12
        colbValorUnitario.HeaderText = "Vlr. Unit."
        colbValorUnitario.Name = "colbValorUnitario"
        '
        'colbDesconto
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colbDesconto.DefaultCellStyle = DataGridViewCellStyle13
        colbDesconto.HeaderText = "Desc. R$"
        colbDesconto.Name = "colbDesconto"
        '
        'colbSubtotal
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        colbSubtotal.DefaultCellStyle = DataGridViewCellStyle14
        colbSubtotal.HeaderText = "Subtotal"
        colbSubtotal.Name = "colbSubtotal"
        '
        'colbCFOP
        '
        colbCFOP.HeaderText = "CFOP"
        colbCFOP.Name = "colbCFOP"
        colbCFOP.Visible = False
        '
        'colbNCM_XML
        '
        colbNCM_XML.HeaderText = "pNCM_XML"
        colbNCM_XML.Name = "colbNCM_XML"
        colbNCM_XML.Visible = False
        '
        'colbNCMProd
        '
        colbNCMProd.HeaderText = "pNCMProd"
        colbNCMProd.Name = "colbNCMProd"
        colbNCMProd.Visible = False
        '
        'colbvBcIPI
        '
        colbvBcIPI.HeaderText = "vBcIPI"
        colbvBcIPI.Name = "colbvBcIPI"
        colbvBcIPI.Visible = False
        '
        'colbCST_PIS
        '
        colbCST_PIS.HeaderText = "pCST_PIS"
        colbCST_PIS.Name = "colbCST_PIS"
        colbCST_PIS.Visible = False
        '
        'colbMVAST
        '
        colbMVAST.HeaderText = "pMVAST"
        colbMVAST.Name = "colbMVAST"
        colbMVAST.Visible = False
        '
        'colbCSTCadProd
        '
        colbCSTCadProd.HeaderText = "CSTCadProd"
        colbCSTCadProd.Name = "colbCSTCadProd"
        colbCSTCadProd.Visible = False
        '
        'colbCSTICMSDesc
        '
        colbCSTICMSDesc.HeaderText = "CSTICMSDescricao"
        colbCSTICMSDesc.Name = "colbCSTICMSDesc"
        colbCSTICMSDesc.Visible = False
        '
        'colbBaseICMSNormal
        '
        colbBaseICMSNormal.HeaderText = "BaseICMSNormal"
        colbBaseICMSNormal.Name = "colbBaseICMSNormal"
        colbBaseICMSNormal.Visible = False
        '
        'colbPercICMSNormal
        '
        colbPercICMSNormal.HeaderText = "PercICMSNormal"
        colbPercICMSNormal.Name = "colbPercICMSNormal"
        colbPercICMSNormal.Visible = False
        '
        'colbValorICMSNormal
        '
        colbValorICMSNormal.HeaderText = "ValorICMSNormal"
        colbValorICMSNormal.Name = "colbValorICMSNormal"
        colbValorICMSNormal.Visible = False
        '
        'colbBaseICMSST
        '
        colbBaseICMSST.HeaderText = "BaseICMSST"
        colbBaseICMSST.Name = "colbBaseICMSST"
        colbBaseICMSST.Visible = False
        '
        'colbPercICMSST
        '
        colbPercICMSST.HeaderText = "PercICMSST"
        colbPercICMSST.Name = "colbPercICMSST"
        colbPercICMSST.Visible = False
        '
        'colbValorICMSST
        '
        colbValorICMSST.HeaderText = "ValorICMSST"
        colbValorICMSST.Name = "colbValorICMSST"
        colbValorICMSST.Visible = False
        '
        'colbPDiferencaICMS
        '
        colbPDiferencaICMS.HeaderText = "pDiferencaICMS"
        colbPDiferencaICMS.Name = "colbPDiferencaICMS"
        colbPDiferencaICMS.Visible = False
        '
        'colbSugestao
        '
        colbSugestao.HeaderText = "pSugestao"
        colbSugestao.Name = "colbSugestao"
        colbSugestao.Visible = False
        '
        'colbPISCofins
        '
        colbPISCofins.HeaderText = "pPISCofins"
        colbPISCofins.Name = "colbPISCofins"
        colbPISCofins.Visible = False
        '
        'colbDespesa
        '
        colbDespesa.HeaderText = "pDespesa"
        colbDespesa.Name = "colbDespesa"
        colbDespesa.Visible = False
        '
        'colbDespesaCC
        '
        colbDespesaCC.HeaderText = "pDespesaCC"
        colbDespesaCC.Name = "colbDespesaCC"
        colbDespesaCC.Visible = False
        '
        'colbValorIPI
        '
        colbValorIPI.HeaderText = "pValorIPI"
        colbValorIPI.Name = "colbValorIPI"
        colbValorIPI.Visible = False
        '
        'colbValorPIS
        '
        colbValorPIS.HeaderText = "pValorPIS"
        colbValorPIS.Name = "colbValorPIS"
        colbValorPIS.Visible = False
        '
        'colbValorCofins
        '
        colbValorCofins.HeaderText = "pValorCofins"
        colbValorCofins.Name = "colbValorCofins"
        colbValorCofins.Visible = False
        '
        'colbCusto
        '
        colbCusto.HeaderText = "pCusto"
        colbCusto.Name = "colbCusto"
        colbCusto.Visible = False
        '
        'colbMargem
        '
        colbMargem.HeaderText = "pMargem"
        colbMargem.Name = "colbMargem"
        colbMargem.Visible = False
        '
        'colbFrete
        '
        colbFrete.HeaderText = "pFrete"
        colbFrete.Name = "colbFrete"
        colbFrete.Visible = False
        '
        'colbCustoMedio
        '
        colbCustoMedio.HeaderText = "pCustoMedio"
        colbCustoMedio.Name = "colbCustoMedio"
        colbCustoMedio.Visible = False
        '
        'colbEstoque
        '
        colbEstoque.HeaderText = "pEstoque"
        colbEstoque.Name = "colbEstoque"
        colbEstoque.Visible = False
        '
        'colbDescricaoXML
        '
        colbDescricaoXML.HeaderText = "pDescricaoXML"
        colbDescricaoXML.Name = "colbDescricaoXML"
        colbDescricaoXML.Visible = False
        '
        'colbDescricaoProd
        '
        colbDescricaoProd.HeaderText = "pDescricaoProd"
        colbDescricaoProd.Name = "colbDescricaoProd"
        colbDescricaoProd.Visible = False
        '
        'colbDiferencaICMS
        '
        colbDiferencaICMS.HeaderText = "DiferencaICMS"
        colbDiferencaICMS.Name = "colbDiferencaICMS"
        colbDiferencaICMS.Visible = False
        '
        'colbPercIPI
        '
        colbPercIPI.HeaderText = "pPercIPI"
        colbPercIPI.Name = "colbPercIPI"
        colbPercIPI.Visible = False
        '
        'colbVenda
        '
        colbVenda.HeaderText = "pVenda"
        colbVenda.Name = "colbVenda"
        colbVenda.Visible = False
        '
        'colbvBC_Temp
        '
        colbvBC_Temp.HeaderText = "vBC_Temp"
        colbvBC_Temp.Name = "colbvBC_Temp"
        colbvBC_Temp.Visible = False
        '
        'colbvPerc_Temp
        '
        colbvPerc_Temp.HeaderText = "vPerc_Temp"
        colbvPerc_Temp.Name = "colbvPerc_Temp"
        colbvPerc_Temp.Visible = False
        '
        'pnlConcluidoB
        '
        pnlConcluidoB.Controls.Add(btnExcluirItem)
        pnlConcluidoB.Controls.Add(btnVoltarB)
        pnlConcluidoB.Controls.Add(btnProximoB)
        pnlConcluidoB.Controls.Add(LblConcluidoB)
        pnlConcluidoB.Dock = System.Windows.Forms.DockStyle.Bottom
        pnlConcluidoB.Location = New System.Drawing.Point(3, 334)
        pnlConcluidoB.Name = "pnlConcluidoB"
        pnlConcluidoB.Size = New System.Drawing.Size(896, 60)
        pnlConcluidoB.TabIndex = 4628
        '
        'btnExcluirItem
        '
        btnExcluirItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        btnExcluirItem.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        btnExcluirItem.FlatAppearance.BorderSize = 0
        btnExcluirItem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        btnExcluirItem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(91, Byte), Integer))
        btnExcluirItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnExcluirItem.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnExcluirItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnExcluirItem.ForeColor = System.Drawing.Color.White
        btnExcluirItem.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        btnExcluirItem.IconColor = System.Drawing.Color.White
        btnExcluirItem.IconSize = 16
        btnExcluirItem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btnExcluirItem.Location = New System.Drawing.Point(29, 10)
        btnExcluirItem.Margin = New System.Windows.Forms.Padding(0)
        btnExcluirItem.Name = "btnExcluirItem"
        btnExcluirItem.PN_BorderBackColor = System.Drawing.SystemColors.Control
        btnExcluirItem.PN_BorderRadius = 4
        btnExcluirItem.PN_BorderSize = 1
        btnExcluirItem.PN_Checked = False
        btnExcluirItem.PN_ColorChecked = System.Drawing.Color.Empty
        btnExcluirItem.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnExcluirItem.PN_IconColorHover = System.Drawing.Color.Empty
        btnExcluirItem.PN_IsCheck = False
        btnExcluirItem.PN_Style = "Danger"
        btnExcluirItem.Rotation = 0R
        btnExcluirItem.Size = New System.Drawing.Size(112, 28)
        btnExcluirItem.TabIndex = 4633
        btnExcluirItem.Text = "Exclui item"
        btnExcluirItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnExcluirItem.UseVisualStyleBackColor = False
        '
        'btnVoltarB
        '
        btnVoltarB.Anchor = System.Windows.Forms.AnchorStyles.Top
        btnVoltarB.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        btnVoltarB.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        btnVoltarB.FlatAppearance.BorderSize = 0
        btnVoltarB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        btnVoltarB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        btnVoltarB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnVoltarB.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnVoltarB.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnVoltarB.ForeColor = System.Drawing.Color.White
        btnVoltarB.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleLeft
        btnVoltarB.IconColor = System.Drawing.Color.White
        btnVoltarB.IconSize = 24
        btnVoltarB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btnVoltarB.Location = New System.Drawing.Point(313, 10)
        btnVoltarB.Margin = New System.Windows.Forms.Padding(0)
        btnVoltarB.Name = "btnVoltarB"
        btnVoltarB.PN_BorderBackColor = System.Drawing.SystemColors.Control
        btnVoltarB.PN_BorderRadius = 4
        btnVoltarB.PN_BorderSize = 1
        btnVoltarB.PN_Checked = False
        btnVoltarB.PN_ColorChecked = System.Drawing.Color.Empty
        btnVoltarB.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnVoltarB.PN_IconColorHover = System.Drawing.Color.Empty
        btnVoltarB.PN_IsCheck = False
        btnVoltarB.PN_Style = "Info"
        btnVoltarB.Rotation = 0R
        btnVoltarB.Size = New System.Drawing.Size(132, 38)
        btnVoltarB.TabIndex = 4632
        btnVoltarB.Text = "Voltar"
        btnVoltarB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnVoltarB.UseVisualStyleBackColor = False
        '
        'btnProximoB
        '
        btnProximoB.Anchor = System.Windows.Forms.AnchorStyles.Top
        btnProximoB.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        btnProximoB.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        btnProximoB.FlatAppearance.BorderSize = 0
        btnProximoB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        btnProximoB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        btnProximoB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnProximoB.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        btnProximoB.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnProximoB.ForeColor = System.Drawing.Color.White
        btnProximoB.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleRight
        btnProximoB.IconColor = System.Drawing.Color.White
        btnProximoB.IconSize = 24
        btnProximoB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btnProximoB.Location = New System.Drawing.Point(457, 10)
        btnProximoB.Margin = New System.Windows.Forms.Padding(0)
        btnProximoB.Name = "btnProximoB"
        btnProximoB.PN_BorderBackColor = System.Drawing.SystemColors.Control
        btnProximoB.PN_BorderRadius = 4
        btnProximoB.PN_BorderSize = 1
        btnProximoB.PN_Checked = False
        btnProximoB.PN_ColorChecked = System.Drawing.Color.Empty
        btnProximoB.PN_ColorCheckedHover = System.Drawing.Color.Empty
        btnProximoB.PN_IconColorHover = System.Drawing.Color.Empty
        btnProximoB.PN_IsCheck = False
        btnProximoB.PN_Style = "Info"
        btnProximoB.Rotation = 0R
        btnProximoB.Size = New System.Drawing.Size(132, 38)
        btnProximoB.TabIndex = 4631
        btnProximoB.Text = "Próximo"
        btnProximoB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnProximoB.UseVisualStyleBackColor = False
        '
        'LblConcluidoB
        '
        LblConcluidoB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblConcluidoB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        LblConcluidoB.Location = New System.Drawing.Point(651, 20)
        LblConcluidoB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LblConcluidoB.Name = "LblConcluidoB"
        LblConcluidoB.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        LblConcluidoB.Size = New System.Drawing.Size(61, 20)
        LblConcluidoB.TabIndex = 4630
        LblConcluidoB.Text = "Editando"
        LblConcluidoB.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        LblConcluidoB.Visible = False
        '
        'TabPage6
        '
        TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        TabPage6.Controls.Add(Label11)
        TabPage6.Controls.Add(grdTributacao)
        TabPage6.Controls.Add(pnlConcluidoT)
        TabPage6.Location = New System.Drawing.Point(0, -4)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(3)
        TabPage6.Size = New System.Drawing.Size(902, 397)
        TabPage6.TabIndex = 1
        TabPage6.Text = "TabPage6"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.DarkGray
        Label11.Location = New System.Drawing.Point(40, 2)
        Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(209, 15)
        Label11.TabIndex = 4632
        Label11.Text = "Conferência fiscal, custo da nota fiscal"
        '
        'grdTributacao
        '
        grdTributacao.AllowUserToAddRows = False
        grdTributacao.AllowUserToDeleteRows = False
        grdTributacao.AllowUserToOrderColumns = True
        grdTributacao.AllowUserToResizeRows = False
        grdTributacao.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        grdTributacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        grdTributacao.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        grdTributacao.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        grdTributacao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        grdTributacao.ColumnHeadersHeight = 35
        grdTributacao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    End Sub

End Class
