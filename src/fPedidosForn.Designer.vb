<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fPedidosForn
	Inherits System.Windows.Forms.Form

	'Descartar substituições de formulário para limpar a lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Exigido pelo Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
	'Pode ser modificado usando o Windows Form Designer.  
	'Não o modifique usando o editor de códigos.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPedidosForn))
		Me.pnlTitulo = New System.Windows.Forms.Panel()
		Me.btnMenuH = New PN_BtnFA()
		Me.btnFlutuar = New PN_BtnFA()
		Me.btnMin = New PN_BtnFA()
		Me.lblTitulo = New System.Windows.Forms.Label()
		Me.picIcon = New FontAwesome.Sharp.IconButton()
		Me.btnMax = New PN_BtnFA()
		Me.btnFechar = New PN_BtnFA()
		Me.pnlMenuL = New System.Windows.Forms.Panel()
		Me.btnLFaltas = New PN_BtnFA()
		Me.btnAConsPedidos = New FontAwesome.Sharp.IconButton()
		Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
		Me.btnAFaturas = New PN_BtnFA()
		Me.btnMFechar = New PN_BtnFA()
		Me.btnATransporte = New PN_BtnFA()
		Me.btnACadastro = New PN_BtnFA()
		Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
		Me.pnlBody = New System.Windows.Forms.Panel()
		Me.lblId = New System.Windows.Forms.Label()
		Me.txtValorFrete = New PN_Text()
		Me.chkEfetuado = New System.Windows.Forms.CheckBox()
		Me.btnGravar = New PN_BtnFA()
		Me.btnDesfazer = New PN_BtnFA()
		Me.txtObservacao = New PN_Text()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.txtCondPag = New PN_Text()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.txtRepresentante = New PN_Text()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.dtPrevChegar = New System.Windows.Forms.DateTimePicker()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.dtDataCompra = New System.Windows.Forms.DateTimePicker()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.lblMunicipio = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.lblEndereco = New System.Windows.Forms.Label()
		Me.btnExcluirProduto = New PN_BtnFA()
		Me.btnFindProdutos = New PN_BtnFA()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.txtDescontoRS = New PN_Text()
		Me.txtDscntPrcnt = New PN_Text()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.grdProdutos = New System.Windows.Forms.DataGridView()
		Me.colbId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbCodigoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbValorUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colbSubTotalOrig = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.lblTotalLiquido = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.lblSubTotal = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.txtCodigoForn = New PN_Text()
		Me.txtCPFForn = New PN_Text()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.btnFindForn = New PN_BtnFA()
		Me.lblFornecedor = New System.Windows.Forms.Label()
		Me.pnlBorda = New System.Windows.Forms.Panel()
		Me.pnlTitulo.SuspendLayout()
		Me.pnlMenuL.SuspendLayout()
		Me.pnlBody.SuspendLayout()
		CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlBorda.SuspendLayout()
		Me.SuspendLayout()
		'
		'pnlTitulo
		'
		Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
		Me.pnlTitulo.Controls.Add(Me.btnMenuH)
		Me.pnlTitulo.Controls.Add(Me.btnFlutuar)
		Me.pnlTitulo.Controls.Add(Me.btnMin)
		Me.pnlTitulo.Controls.Add(Me.lblTitulo)
		Me.pnlTitulo.Controls.Add(Me.picIcon)
		Me.pnlTitulo.Controls.Add(Me.btnMax)
		Me.pnlTitulo.Controls.Add(Me.btnFechar)
		Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlTitulo.Location = New System.Drawing.Point(0, 0)
		Me.pnlTitulo.Name = "pnlTitulo"
		Me.pnlTitulo.Size = New System.Drawing.Size(1100, 58)
		Me.pnlTitulo.TabIndex = 4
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
		Me.btnMenuH.Location = New System.Drawing.Point(887, 0)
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
		Me.btnMenuH.PN_Style = Nothing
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
		Me.btnFlutuar.Location = New System.Drawing.Point(928, 0)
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
		Me.btnFlutuar.PN_Style = Nothing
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
		Me.btnMin.Location = New System.Drawing.Point(968, 0)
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
		Me.btnMin.PN_Style = Nothing
		Me.btnMin.Rotation = 0R
		Me.btnMin.Size = New System.Drawing.Size(42, 58)
		Me.btnMin.TabIndex = 6
		Me.btnMin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnMin.UseVisualStyleBackColor = False
		Me.btnMin.Visible = False
		'
		'lblTitulo
		'
		Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Left
		Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitulo.ForeColor = System.Drawing.Color.White
		Me.lblTitulo.Location = New System.Drawing.Point(58, 0)
		Me.lblTitulo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblTitulo.Name = "lblTitulo"
		Me.lblTitulo.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
		Me.lblTitulo.Size = New System.Drawing.Size(710, 58)
		Me.lblTitulo.TabIndex = 4
		Me.lblTitulo.Text = "Pedidos com Fornecedor"
		Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'picIcon
		'
		Me.picIcon.BackColor = System.Drawing.Color.Transparent
		Me.picIcon.Dock = System.Windows.Forms.DockStyle.Left
		Me.picIcon.FlatAppearance.BorderSize = 0
		Me.picIcon.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
		Me.picIcon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
		Me.picIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.picIcon.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.picIcon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
		Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
		Me.picIcon.IconColor = System.Drawing.Color.White
		Me.picIcon.IconSize = 48
		Me.picIcon.Location = New System.Drawing.Point(0, 0)
		Me.picIcon.Margin = New System.Windows.Forms.Padding(0)
		Me.picIcon.Name = "picIcon"
		Me.picIcon.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
		Me.picIcon.Rotation = 0R
		Me.picIcon.Size = New System.Drawing.Size(58, 58)
		Me.picIcon.TabIndex = 5
		Me.picIcon.UseVisualStyleBackColor = False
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
		Me.btnMax.Location = New System.Drawing.Point(1010, 0)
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
		Me.btnMax.PN_Style = Nothing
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
		Me.btnFechar.Location = New System.Drawing.Point(1046, 0)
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
		Me.btnFechar.PN_Style = Nothing
		Me.btnFechar.Rotation = 0R
		Me.btnFechar.Size = New System.Drawing.Size(54, 58)
		Me.btnFechar.TabIndex = 2
		Me.btnFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnFechar.UseVisualStyleBackColor = False
		'
		'pnlMenuL
		'
		Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
		Me.pnlMenuL.Controls.Add(Me.btnLFaltas)
		Me.pnlMenuL.Controls.Add(Me.btnAConsPedidos)
		Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
		Me.pnlMenuL.Controls.Add(Me.btnAFaturas)
		Me.pnlMenuL.Controls.Add(Me.btnMFechar)
		Me.pnlMenuL.Controls.Add(Me.btnATransporte)
		Me.pnlMenuL.Controls.Add(Me.btnACadastro)
		Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
		Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
		Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
		Me.pnlMenuL.Name = "pnlMenuL"
		Me.pnlMenuL.Size = New System.Drawing.Size(186, 582)
		Me.pnlMenuL.TabIndex = 11
		'
		'btnLFaltas
		'
		Me.btnLFaltas.BackColor = System.Drawing.Color.Transparent
		Me.btnLFaltas.Dock = System.Windows.Forms.DockStyle.Top
		Me.btnLFaltas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnLFaltas.FlatAppearance.BorderSize = 0
		Me.btnLFaltas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
		Me.btnLFaltas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnLFaltas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnLFaltas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnLFaltas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnLFaltas.ForeColor = System.Drawing.Color.White
		Me.btnLFaltas.IconChar = FontAwesome.Sharp.IconChar.ExclamationTriangle
		Me.btnLFaltas.IconColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(140, Byte), Integer))
		Me.btnLFaltas.IconSize = 24
		Me.btnLFaltas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnLFaltas.Location = New System.Drawing.Point(0, 216)
		Me.btnLFaltas.Margin = New System.Windows.Forms.Padding(0)
		Me.btnLFaltas.Name = "btnLFaltas"
		Me.btnLFaltas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
		Me.btnLFaltas.PN_BorderBackColor = System.Drawing.Color.Transparent
		Me.btnLFaltas.PN_BorderRadius = 0
		Me.btnLFaltas.PN_BorderSize = 0
		Me.btnLFaltas.PN_Checked = False
		Me.btnLFaltas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnLFaltas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnLFaltas.PN_IconColorHover = System.Drawing.Color.Empty
		Me.btnLFaltas.PN_IsCheck = True
		Me.btnLFaltas.PN_Style = Nothing
		Me.btnLFaltas.Rotation = 0R
		Me.btnLFaltas.Size = New System.Drawing.Size(186, 34)
		Me.btnLFaltas.TabIndex = 42
		Me.btnLFaltas.Text = "Produtos Faltas"
		Me.btnLFaltas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnLFaltas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnLFaltas.UseVisualStyleBackColor = False
		'
		'btnAConsPedidos
		'
		Me.btnAConsPedidos.BackColor = System.Drawing.Color.Transparent
		Me.btnAConsPedidos.Dock = System.Windows.Forms.DockStyle.Top
		Me.btnAConsPedidos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnAConsPedidos.FlatAppearance.BorderSize = 0
		Me.btnAConsPedidos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
		Me.btnAConsPedidos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnAConsPedidos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnAConsPedidos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnAConsPedidos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAConsPedidos.ForeColor = System.Drawing.Color.White
		Me.btnAConsPedidos.IconChar = FontAwesome.Sharp.IconChar.Search
		Me.btnAConsPedidos.IconColor = System.Drawing.Color.White
		Me.btnAConsPedidos.IconSize = 22
		Me.btnAConsPedidos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnAConsPedidos.Location = New System.Drawing.Point(0, 186)
		Me.btnAConsPedidos.Margin = New System.Windows.Forms.Padding(0)
		Me.btnAConsPedidos.Name = "btnAConsPedidos"
		Me.btnAConsPedidos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
		Me.btnAConsPedidos.Rotation = 0R
		Me.btnAConsPedidos.Size = New System.Drawing.Size(186, 30)
		Me.btnAConsPedidos.TabIndex = 45
		Me.btnAConsPedidos.Text = "Pedidos"
		Me.btnAConsPedidos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnAConsPedidos.UseVisualStyleBackColor = False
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
		Me.btnTitMenuH.Location = New System.Drawing.Point(0, 144)
		Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
		Me.btnTitMenuH.Name = "btnTitMenuH"
		Me.btnTitMenuH.Rotation = 0R
		Me.btnTitMenuH.Size = New System.Drawing.Size(186, 42)
		Me.btnTitMenuH.TabIndex = 29
		Me.btnTitMenuH.Text = "Atalhos"
		Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnTitMenuH.UseVisualStyleBackColor = False
		'
		'btnAFaturas
		'
		Me.btnAFaturas.BackColor = System.Drawing.Color.Transparent
		Me.btnAFaturas.Dock = System.Windows.Forms.DockStyle.Top
		Me.btnAFaturas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnAFaturas.FlatAppearance.BorderSize = 0
		Me.btnAFaturas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
		Me.btnAFaturas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnAFaturas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnAFaturas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnAFaturas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAFaturas.ForeColor = System.Drawing.Color.White
		Me.btnAFaturas.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
		Me.btnAFaturas.IconColor = System.Drawing.Color.White
		Me.btnAFaturas.IconSize = 24
		Me.btnAFaturas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnAFaturas.Location = New System.Drawing.Point(0, 110)
		Me.btnAFaturas.Margin = New System.Windows.Forms.Padding(0)
		Me.btnAFaturas.Name = "btnAFaturas"
		Me.btnAFaturas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
		Me.btnAFaturas.PN_BorderBackColor = System.Drawing.Color.Transparent
		Me.btnAFaturas.PN_BorderRadius = 0
		Me.btnAFaturas.PN_BorderSize = 0
		Me.btnAFaturas.PN_Checked = False
		Me.btnAFaturas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnAFaturas.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnAFaturas.PN_IconColorHover = System.Drawing.Color.Empty
		Me.btnAFaturas.PN_IsCheck = True
		Me.btnAFaturas.PN_Style = Nothing
		Me.btnAFaturas.Rotation = 0R
		Me.btnAFaturas.Size = New System.Drawing.Size(186, 34)
		Me.btnAFaturas.TabIndex = 41
		Me.btnAFaturas.Text = "Faturas"
		Me.btnAFaturas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnAFaturas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnAFaturas.UseVisualStyleBackColor = False
		Me.btnAFaturas.Visible = False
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
		Me.btnMFechar.Location = New System.Drawing.Point(146, 6)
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
		'btnATransporte
		'
		Me.btnATransporte.BackColor = System.Drawing.Color.Transparent
		Me.btnATransporte.Dock = System.Windows.Forms.DockStyle.Top
		Me.btnATransporte.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnATransporte.FlatAppearance.BorderSize = 0
		Me.btnATransporte.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
		Me.btnATransporte.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnATransporte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnATransporte.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnATransporte.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnATransporte.ForeColor = System.Drawing.Color.White
		Me.btnATransporte.IconChar = FontAwesome.Sharp.IconChar.Truck
		Me.btnATransporte.IconColor = System.Drawing.Color.White
		Me.btnATransporte.IconSize = 24
		Me.btnATransporte.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnATransporte.Location = New System.Drawing.Point(0, 76)
		Me.btnATransporte.Margin = New System.Windows.Forms.Padding(0)
		Me.btnATransporte.Name = "btnATransporte"
		Me.btnATransporte.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
		Me.btnATransporte.PN_BorderBackColor = System.Drawing.Color.Transparent
		Me.btnATransporte.PN_BorderRadius = 0
		Me.btnATransporte.PN_BorderSize = 0
		Me.btnATransporte.PN_Checked = False
		Me.btnATransporte.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnATransporte.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnATransporte.PN_IconColorHover = System.Drawing.Color.Empty
		Me.btnATransporte.PN_IsCheck = True
		Me.btnATransporte.PN_Style = Nothing
		Me.btnATransporte.Rotation = 0R
		Me.btnATransporte.Size = New System.Drawing.Size(186, 34)
		Me.btnATransporte.TabIndex = 10
		Me.btnATransporte.Text = "Transporte"
		Me.btnATransporte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnATransporte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnATransporte.UseVisualStyleBackColor = False
		Me.btnATransporte.Visible = False
		'
		'btnACadastro
		'
		Me.btnACadastro.BackColor = System.Drawing.Color.Transparent
		Me.btnACadastro.Dock = System.Windows.Forms.DockStyle.Top
		Me.btnACadastro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnACadastro.FlatAppearance.BorderSize = 0
		Me.btnACadastro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
		Me.btnACadastro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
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
		Me.btnACadastro.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnACadastro.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
		Me.btnACadastro.PN_IconColorHover = System.Drawing.Color.Empty
		Me.btnACadastro.PN_IsCheck = True
		Me.btnACadastro.PN_Style = Nothing
		Me.btnACadastro.Rotation = 0R
		Me.btnACadastro.Size = New System.Drawing.Size(186, 34)
		Me.btnACadastro.TabIndex = 9
		Me.btnACadastro.Text = "Edição"
		Me.btnACadastro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnACadastro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnACadastro.UseVisualStyleBackColor = False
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
		Me.btnTitMenuL.Size = New System.Drawing.Size(186, 42)
		Me.btnTitMenuL.TabIndex = 20
		Me.btnTitMenuL.Text = "Abas"
		Me.btnTitMenuL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnTitMenuL.UseVisualStyleBackColor = False
		'
		'pnlBody
		'
		Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
		Me.pnlBody.Controls.Add(Me.lblId)
		Me.pnlBody.Controls.Add(Me.txtValorFrete)
		Me.pnlBody.Controls.Add(Me.chkEfetuado)
		Me.pnlBody.Controls.Add(Me.btnGravar)
		Me.pnlBody.Controls.Add(Me.btnDesfazer)
		Me.pnlBody.Controls.Add(Me.txtObservacao)
		Me.pnlBody.Controls.Add(Me.Label16)
		Me.pnlBody.Controls.Add(Me.txtCondPag)
		Me.pnlBody.Controls.Add(Me.Label15)
		Me.pnlBody.Controls.Add(Me.txtRepresentante)
		Me.pnlBody.Controls.Add(Me.Label10)
		Me.pnlBody.Controls.Add(Me.Label1)
		Me.pnlBody.Controls.Add(Me.dtPrevChegar)
		Me.pnlBody.Controls.Add(Me.Label21)
		Me.pnlBody.Controls.Add(Me.dtDataCompra)
		Me.pnlBody.Controls.Add(Me.Label11)
		Me.pnlBody.Controls.Add(Me.Label12)
		Me.pnlBody.Controls.Add(Me.lblMunicipio)
		Me.pnlBody.Controls.Add(Me.Label4)
		Me.pnlBody.Controls.Add(Me.lblEndereco)
		Me.pnlBody.Controls.Add(Me.btnExcluirProduto)
		Me.pnlBody.Controls.Add(Me.btnFindProdutos)
		Me.pnlBody.Controls.Add(Me.Label14)
		Me.pnlBody.Controls.Add(Me.txtDescontoRS)
		Me.pnlBody.Controls.Add(Me.txtDscntPrcnt)
		Me.pnlBody.Controls.Add(Me.Label8)
		Me.pnlBody.Controls.Add(Me.Label9)
		Me.pnlBody.Controls.Add(Me.grdProdutos)
		Me.pnlBody.Controls.Add(Me.Label7)
		Me.pnlBody.Controls.Add(Me.lblTotalLiquido)
		Me.pnlBody.Controls.Add(Me.Label6)
		Me.pnlBody.Controls.Add(Me.lblSubTotal)
		Me.pnlBody.Controls.Add(Me.Label13)
		Me.pnlBody.Controls.Add(Me.Label2)
		Me.pnlBody.Controls.Add(Me.txtCodigoForn)
		Me.pnlBody.Controls.Add(Me.txtCPFForn)
		Me.pnlBody.Controls.Add(Me.Label3)
		Me.pnlBody.Controls.Add(Me.btnFindForn)
		Me.pnlBody.Controls.Add(Me.lblFornecedor)
		Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.pnlBody.Location = New System.Drawing.Point(1, 1)
		Me.pnlBody.Name = "pnlBody"
		Me.pnlBody.Size = New System.Drawing.Size(912, 580)
		Me.pnlBody.TabIndex = 12
		'
		'lblId
		'
		Me.lblId.AutoSize = True
		Me.lblId.BackColor = System.Drawing.Color.Transparent
		Me.lblId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblId.ForeColor = System.Drawing.Color.DarkGray
		Me.lblId.Location = New System.Drawing.Point(29, 5)
		Me.lblId.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblId.Name = "lblId"
		Me.lblId.Size = New System.Drawing.Size(30, 15)
		Me.lblId.TabIndex = 4683
		Me.lblId.Text = "lblId"
		Me.lblId.Visible = False
		'
		'txtValorFrete
		'
		Me.txtValorFrete.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.txtValorFrete.BackColor = System.Drawing.Color.Gainsboro
		Me.txtValorFrete.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtValorFrete.Location = New System.Drawing.Point(434, 413)
		Me.txtValorFrete.Margin = New System.Windows.Forms.Padding(6)
		Me.txtValorFrete.MaxLength = 32767
		Me.txtValorFrete.MultiLineScroll = False
		Me.txtValorFrete.Name = "txtValorFrete"
		Me.txtValorFrete.Password = False
		Me.txtValorFrete.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtValorFrete.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtValorFrete.PNFormato = PN_Text.TextFormato.PMoeda
		Me.txtValorFrete.Size = New System.Drawing.Size(135, 24)
		Me.txtValorFrete.TabIndex = 4682
		Me.txtValorFrete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'chkEfetuado
		'
		Me.chkEfetuado.AutoSize = True
		Me.chkEfetuado.Checked = True
		Me.chkEfetuado.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkEfetuado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.chkEfetuado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkEfetuado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
		Me.chkEfetuado.Location = New System.Drawing.Point(36, 527)
		Me.chkEfetuado.Margin = New System.Windows.Forms.Padding(2)
		Me.chkEfetuado.Name = "chkEfetuado"
		Me.chkEfetuado.Size = New System.Drawing.Size(252, 25)
		Me.chkEfetuado.TabIndex = 4681
		Me.chkEfetuado.Text = "Pedido efetuado com fornecedor"
		Me.chkEfetuado.UseVisualStyleBackColor = True
		'
		'btnGravar
		'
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
		Me.btnGravar.Location = New System.Drawing.Point(319, 527)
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
		Me.btnGravar.TabIndex = 199
		Me.btnGravar.Text = "Salvar"
		Me.btnGravar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnGravar.UseVisualStyleBackColor = False
		'
		'btnDesfazer
		'
		Me.btnDesfazer.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.btnDesfazer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
		Me.btnDesfazer.FlatAppearance.BorderSize = 0
		Me.btnDesfazer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
		Me.btnDesfazer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
		Me.btnDesfazer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnDesfazer.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnDesfazer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDesfazer.ForeColor = System.Drawing.Color.White
		Me.btnDesfazer.IconChar = FontAwesome.Sharp.IconChar.Undo
		Me.btnDesfazer.IconColor = System.Drawing.Color.White
		Me.btnDesfazer.IconSize = 24
		Me.btnDesfazer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.btnDesfazer.Location = New System.Drawing.Point(461, 527)
		Me.btnDesfazer.Margin = New System.Windows.Forms.Padding(0)
		Me.btnDesfazer.Name = "btnDesfazer"
		Me.btnDesfazer.PN_BorderBackColor = System.Drawing.SystemColors.Control
		Me.btnDesfazer.PN_BorderRadius = 4
		Me.btnDesfazer.PN_BorderSize = 1
		Me.btnDesfazer.PN_Checked = False
		Me.btnDesfazer.PN_ColorChecked = System.Drawing.Color.Empty
		Me.btnDesfazer.PN_ColorCheckedHover = System.Drawing.Color.Empty
		Me.btnDesfazer.PN_IconColorHover = System.Drawing.Color.Empty
		Me.btnDesfazer.PN_IsCheck = False
		Me.btnDesfazer.PN_Style = "Warning"
		Me.btnDesfazer.Rotation = 0R
		Me.btnDesfazer.Size = New System.Drawing.Size(132, 38)
		Me.btnDesfazer.TabIndex = 200
		Me.btnDesfazer.Text = "Limpar"
		Me.btnDesfazer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnDesfazer.UseVisualStyleBackColor = False
		'
		'txtObservacao
		'
		Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
		Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtObservacao.Location = New System.Drawing.Point(36, 413)
		Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
		Me.txtObservacao.MaxLength = 32767
		Me.txtObservacao.MultiLineScroll = True
		Me.txtObservacao.Name = "txtObservacao"
		Me.txtObservacao.Password = False
		Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtObservacao.PNFormato = PN_Text.TextFormato.PString
		Me.txtObservacao.Size = New System.Drawing.Size(363, 84)
		Me.txtObservacao.TabIndex = 4679
		Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.DarkGray
		Me.Label16.Location = New System.Drawing.Point(33, 396)
		Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(69, 15)
		Me.Label16.TabIndex = 4680
		Me.Label16.Text = "Observação"
		'
		'txtCondPag
		'
		Me.txtCondPag.BackColor = System.Drawing.Color.Gainsboro
		Me.txtCondPag.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCondPag.Location = New System.Drawing.Point(434, 473)
		Me.txtCondPag.Margin = New System.Windows.Forms.Padding(6)
		Me.txtCondPag.MaxLength = 32767
		Me.txtCondPag.MultiLineScroll = False
		Me.txtCondPag.Name = "txtCondPag"
		Me.txtCondPag.Password = False
		Me.txtCondPag.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtCondPag.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtCondPag.PNFormato = PN_Text.TextFormato.PString
		Me.txtCondPag.Size = New System.Drawing.Size(135, 24)
		Me.txtCondPag.TabIndex = 4677
		Me.txtCondPag.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.DarkGray
		Me.Label15.Location = New System.Drawing.Point(431, 456)
		Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(127, 15)
		Me.Label15.TabIndex = 4678
		Me.Label15.Text = "Condições Pagamento"
		'
		'txtRepresentante
		'
		Me.txtRepresentante.BackColor = System.Drawing.Color.Gainsboro
		Me.txtRepresentante.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRepresentante.Location = New System.Drawing.Point(607, 103)
		Me.txtRepresentante.Margin = New System.Windows.Forms.Padding(6)
		Me.txtRepresentante.MaxLength = 32767
		Me.txtRepresentante.MultiLineScroll = False
		Me.txtRepresentante.Name = "txtRepresentante"
		Me.txtRepresentante.Password = False
		Me.txtRepresentante.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtRepresentante.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtRepresentante.PNFormato = PN_Text.TextFormato.PString
		Me.txtRepresentante.Size = New System.Drawing.Size(246, 24)
		Me.txtRepresentante.TabIndex = 4675
		Me.txtRepresentante.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.DarkGray
		Me.Label10.Location = New System.Drawing.Point(604, 86)
		Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(143, 15)
		Me.Label10.TabIndex = 4676
		Me.Label10.Text = "Representante / vendedor"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.DarkGray
		Me.Label1.Location = New System.Drawing.Point(736, 27)
		Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(74, 15)
		Me.Label1.TabIndex = 4672
		Me.Label1.Text = "Prev. Chegar"
		'
		'dtPrevChegar
		'
		Me.dtPrevChegar.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dtPrevChegar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dtPrevChegar.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtPrevChegar.Location = New System.Drawing.Point(739, 45)
		Me.dtPrevChegar.Name = "dtPrevChegar"
		Me.dtPrevChegar.Size = New System.Drawing.Size(114, 27)
		Me.dtPrevChegar.TabIndex = 4671
		Me.dtPrevChegar.Tag = ""
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.BackColor = System.Drawing.Color.Transparent
		Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.Color.DarkGray
		Me.Label21.Location = New System.Drawing.Point(604, 27)
		Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(77, 15)
		Me.Label21.TabIndex = 4670
		Me.Label21.Text = "Data Compra"
		'
		'dtDataCompra
		'
		Me.dtDataCompra.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dtDataCompra.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dtDataCompra.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtDataCompra.Location = New System.Drawing.Point(607, 45)
		Me.dtDataCompra.Name = "dtDataCompra"
		Me.dtDataCompra.Size = New System.Drawing.Size(114, 27)
		Me.dtDataCompra.TabIndex = 4669
		Me.dtDataCompra.Tag = ""
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.DarkGray
		Me.Label11.Location = New System.Drawing.Point(431, 396)
		Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(103, 15)
		Me.Label11.TabIndex = 4668
		Me.Label11.Text = "Valor do Frete (R$)"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.DarkGray
		Me.Label12.Location = New System.Drawing.Point(398, 86)
		Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(61, 15)
		Me.Label12.TabIndex = 4666
		Me.Label12.Text = "Município"
		'
		'lblMunicipio
		'
		Me.lblMunicipio.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
		Me.lblMunicipio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblMunicipio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMunicipio.ForeColor = System.Drawing.Color.Black
		Me.lblMunicipio.Location = New System.Drawing.Point(400, 103)
		Me.lblMunicipio.Name = "lblMunicipio"
		Me.lblMunicipio.Size = New System.Drawing.Size(166, 24)
		Me.lblMunicipio.TabIndex = 4665
		Me.lblMunicipio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.DarkGray
		Me.Label4.Location = New System.Drawing.Point(30, 86)
		Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(56, 15)
		Me.Label4.TabIndex = 4664
		Me.Label4.Text = "Endereço"
		'
		'lblEndereco
		'
		Me.lblEndereco.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
		Me.lblEndereco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblEndereco.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEndereco.ForeColor = System.Drawing.Color.Black
		Me.lblEndereco.Location = New System.Drawing.Point(32, 103)
		Me.lblEndereco.Name = "lblEndereco"
		Me.lblEndereco.Size = New System.Drawing.Size(351, 24)
		Me.lblEndereco.TabIndex = 4663
		Me.lblEndereco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnExcluirProduto
		'
		Me.btnExcluirProduto.BackColor = System.Drawing.Color.Transparent
		Me.btnExcluirProduto.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
		Me.btnExcluirProduto.FlatAppearance.BorderSize = 0
		Me.btnExcluirProduto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
		Me.btnExcluirProduto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
		Me.btnExcluirProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnExcluirProduto.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnExcluirProduto.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnExcluirProduto.ForeColor = System.Drawing.SystemColors.Control
		Me.btnExcluirProduto.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
		Me.btnExcluirProduto.IconColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
		Me.btnExcluirProduto.IconSize = 24
		Me.btnExcluirProduto.Location = New System.Drawing.Point(150, 136)
		Me.btnExcluirProduto.Margin = New System.Windows.Forms.Padding(0)
		Me.btnExcluirProduto.Name = "btnExcluirProduto"
		Me.btnExcluirProduto.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
		Me.btnExcluirProduto.PN_BorderBackColor = System.Drawing.Color.Transparent
		Me.btnExcluirProduto.PN_BorderRadius = 0
		Me.btnExcluirProduto.PN_BorderSize = 0
		Me.btnExcluirProduto.PN_Checked = False
		Me.btnExcluirProduto.PN_ColorChecked = System.Drawing.Color.Empty
		Me.btnExcluirProduto.PN_ColorCheckedHover = System.Drawing.Color.Empty
		Me.btnExcluirProduto.PN_IconColorHover = System.Drawing.Color.DarkOrange
		Me.btnExcluirProduto.PN_IsCheck = False
		Me.btnExcluirProduto.PN_Style = Nothing
		Me.btnExcluirProduto.Rotation = 0R
		Me.btnExcluirProduto.Size = New System.Drawing.Size(30, 30)
		Me.btnExcluirProduto.TabIndex = 4662
		Me.btnExcluirProduto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnExcluirProduto.UseVisualStyleBackColor = False
		'
		'btnFindProdutos
		'
		Me.btnFindProdutos.BackColor = System.Drawing.Color.Transparent
		Me.btnFindProdutos.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
		Me.btnFindProdutos.FlatAppearance.BorderSize = 0
		Me.btnFindProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
		Me.btnFindProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
		Me.btnFindProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnFindProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnFindProdutos.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFindProdutos.ForeColor = System.Drawing.SystemColors.Control
		Me.btnFindProdutos.IconChar = FontAwesome.Sharp.IconChar.Search
		Me.btnFindProdutos.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
		Me.btnFindProdutos.IconSize = 24
		Me.btnFindProdutos.Location = New System.Drawing.Point(116, 136)
		Me.btnFindProdutos.Margin = New System.Windows.Forms.Padding(0)
		Me.btnFindProdutos.Name = "btnFindProdutos"
		Me.btnFindProdutos.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
		Me.btnFindProdutos.PN_BorderBackColor = System.Drawing.Color.Transparent
		Me.btnFindProdutos.PN_BorderRadius = 0
		Me.btnFindProdutos.PN_BorderSize = 0
		Me.btnFindProdutos.PN_Checked = False
		Me.btnFindProdutos.PN_ColorChecked = System.Drawing.Color.Empty
		Me.btnFindProdutos.PN_ColorCheckedHover = System.Drawing.Color.Empty
		Me.btnFindProdutos.PN_IconColorHover = System.Drawing.Color.DarkOrange
		Me.btnFindProdutos.PN_IsCheck = False
		Me.btnFindProdutos.PN_Style = Nothing
		Me.btnFindProdutos.Rotation = 0R
		Me.btnFindProdutos.Size = New System.Drawing.Size(30, 30)
		Me.btnFindProdutos.TabIndex = 4661
		Me.btnFindProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnFindProdutos.UseVisualStyleBackColor = False
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
		Me.Label14.Location = New System.Drawing.Point(27, 140)
		Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
		Me.Label14.Size = New System.Drawing.Size(103, 26)
		Me.Label14.TabIndex = 4660
		Me.Label14.Text = "Produtos"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'txtDescontoRS
		'
		Me.txtDescontoRS.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.txtDescontoRS.BackColor = System.Drawing.Color.Gainsboro
		Me.txtDescontoRS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescontoRS.Location = New System.Drawing.Point(796, 430)
		Me.txtDescontoRS.Margin = New System.Windows.Forms.Padding(6)
		Me.txtDescontoRS.MaxLength = 32767
		Me.txtDescontoRS.MultiLineScroll = False
		Me.txtDescontoRS.Name = "txtDescontoRS"
		Me.txtDescontoRS.Password = False
		Me.txtDescontoRS.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtDescontoRS.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtDescontoRS.PNFormato = PN_Text.TextFormato.PMoeda
		Me.txtDescontoRS.Size = New System.Drawing.Size(70, 24)
		Me.txtDescontoRS.TabIndex = 4655
		Me.txtDescontoRS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtDscntPrcnt
		'
		Me.txtDscntPrcnt.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.txtDscntPrcnt.BackColor = System.Drawing.Color.Gainsboro
		Me.txtDscntPrcnt.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDscntPrcnt.Location = New System.Drawing.Point(720, 430)
		Me.txtDscntPrcnt.Margin = New System.Windows.Forms.Padding(6)
		Me.txtDscntPrcnt.MaxLength = 32767
		Me.txtDscntPrcnt.MultiLineScroll = False
		Me.txtDscntPrcnt.Name = "txtDscntPrcnt"
		Me.txtDscntPrcnt.Password = False
		Me.txtDscntPrcnt.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtDscntPrcnt.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtDscntPrcnt.PNFormato = PN_Text.TextFormato.PString
		Me.txtDscntPrcnt.Size = New System.Drawing.Size(37, 24)
		Me.txtDscntPrcnt.TabIndex = 4652
		Me.txtDscntPrcnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label8
		'
		Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.DarkGray
		Me.Label8.Location = New System.Drawing.Point(756, 435)
		Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(39, 15)
		Me.Label8.TabIndex = 4654
		Me.Label8.Text = "%   R$"
		'
		'Label9
		'
		Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.DarkGray
		Me.Label9.Location = New System.Drawing.Point(650, 435)
		Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(62, 15)
		Me.Label9.TabIndex = 4653
		Me.Label9.Text = "Descontos"
		'
		'grdProdutos
		'
		Me.grdProdutos.AllowUserToDeleteRows = False
		Me.grdProdutos.AllowUserToResizeRows = False
		Me.grdProdutos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.grdProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.grdProdutos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
		Me.grdProdutos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
		DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
		DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.grdProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
		Me.grdProdutos.ColumnHeadersHeight = 35
		Me.grdProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.grdProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colbId, Me.colbItem, Me.colbCodigoProduto, Me.colbDescricao, Me.colbQuantidade, Me.colbUnidade, Me.colbValorUnitario, Me.colbDesconto, Me.colbSubtotal, Me.colbSubTotalOrig})
		DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
		DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.grdProdutos.DefaultCellStyle = DataGridViewCellStyle2
		Me.grdProdutos.EnableHeadersVisualStyles = False
		Me.grdProdutos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
		Me.grdProdutos.Location = New System.Drawing.Point(32, 174)
		Me.grdProdutos.MultiSelect = False
		Me.grdProdutos.Name = "grdProdutos"
		DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
		DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.grdProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
		Me.grdProdutos.RowHeadersVisible = False
		Me.grdProdutos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
		DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
		DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
		DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
		DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
		Me.grdProdutos.RowsDefaultCellStyle = DataGridViewCellStyle4
		Me.grdProdutos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grdProdutos.RowTemplate.Height = 28
		Me.grdProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		Me.grdProdutos.ShowEditingIcon = False
		Me.grdProdutos.Size = New System.Drawing.Size(842, 206)
		Me.grdProdutos.TabIndex = 4641
		'
		'colbId
		'
		Me.colbId.HeaderText = "Id"
		Me.colbId.Name = "colbId"
		Me.colbId.Visible = False
		'
		'colbItem
		'
		Me.colbItem.HeaderText = "Item"
		Me.colbItem.Name = "colbItem"
		Me.colbItem.Visible = False
		'
		'colbCodigoProduto
		'
		DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.colbCodigoProduto.DefaultCellStyle = DataGridViewCellStyle5
		Me.colbCodigoProduto.HeaderText = "Código"
		Me.colbCodigoProduto.Name = "colbCodigoProduto"
		Me.colbCodigoProduto.Width = 90
		'
		'colbDescricao
		'
		Me.colbDescricao.HeaderText = "Descrição"
		Me.colbDescricao.Name = "colbDescricao"
		Me.colbDescricao.ReadOnly = True
		Me.colbDescricao.Width = 300
		'
		'colbQuantidade
		'
		DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		Me.colbQuantidade.DefaultCellStyle = DataGridViewCellStyle6
		Me.colbQuantidade.HeaderText = "Quant."
		Me.colbQuantidade.Name = "colbQuantidade"
		Me.colbQuantidade.Width = 60
		'
		'colbUnidade
		'
		DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.colbUnidade.DefaultCellStyle = DataGridViewCellStyle7
		Me.colbUnidade.HeaderText = "Unid."
		Me.colbUnidade.Name = "colbUnidade"
		Me.colbUnidade.ReadOnly = True
		Me.colbUnidade.Width = 50
		'
		'colbValorUnitario
		'
		DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle8.Format = "N2"
		DataGridViewCellStyle8.NullValue = Nothing
		Me.colbValorUnitario.DefaultCellStyle = DataGridViewCellStyle8
		Me.colbValorUnitario.HeaderText = "Vlr. Unit."
		Me.colbValorUnitario.Name = "colbValorUnitario"
		'
		'colbDesconto
		'
		DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		Me.colbDesconto.DefaultCellStyle = DataGridViewCellStyle9
		Me.colbDesconto.HeaderText = "Desconto %"
		Me.colbDesconto.Name = "colbDesconto"
		Me.colbDesconto.Width = 120
		'
		'colbSubtotal
		'
		DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle10.Format = "N2"
		Me.colbSubtotal.DefaultCellStyle = DataGridViewCellStyle10
		Me.colbSubtotal.HeaderText = "Subtotal"
		Me.colbSubtotal.Name = "colbSubtotal"
		Me.colbSubtotal.ReadOnly = True
		'
		'colbSubTotalOrig
		'
		DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle11.Format = "N2"
		Me.colbSubTotalOrig.DefaultCellStyle = DataGridViewCellStyle11
		Me.colbSubTotalOrig.HeaderText = "SubTotalOrig"
		Me.colbSubTotalOrig.Name = "colbSubTotalOrig"
		Me.colbSubTotalOrig.ReadOnly = True
		Me.colbSubTotalOrig.Visible = False
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.DarkGray
		Me.Label7.Location = New System.Drawing.Point(645, 469)
		Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(76, 15)
		Me.Label7.TabIndex = 4640
		Me.Label7.Text = "Valor Líquido"
		'
		'lblTotalLiquido
		'
		Me.lblTotalLiquido.BackColor = System.Drawing.Color.Transparent
		Me.lblTotalLiquido.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTotalLiquido.ForeColor = System.Drawing.Color.Black
		Me.lblTotalLiquido.Location = New System.Drawing.Point(725, 460)
		Me.lblTotalLiquido.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblTotalLiquido.Name = "lblTotalLiquido"
		Me.lblTotalLiquido.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
		Me.lblTotalLiquido.Size = New System.Drawing.Size(140, 26)
		Me.lblTotalLiquido.TabIndex = 4639
		Me.lblTotalLiquido.Text = "0,00"
		Me.lblTotalLiquido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.DarkGray
		Me.Label6.Location = New System.Drawing.Point(653, 405)
		Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(51, 15)
		Me.Label6.TabIndex = 4638
		Me.Label6.Text = "Subtotal"
		'
		'lblSubTotal
		'
		Me.lblSubTotal.BackColor = System.Drawing.Color.Transparent
		Me.lblSubTotal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSubTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.lblSubTotal.Location = New System.Drawing.Point(750, 398)
		Me.lblSubTotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblSubTotal.Name = "lblSubTotal"
		Me.lblSubTotal.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
		Me.lblSubTotal.Size = New System.Drawing.Size(119, 26)
		Me.lblSubTotal.TabIndex = 4637
		Me.lblSubTotal.Text = "0,00"
		Me.lblSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.DarkGray
		Me.Label13.Location = New System.Drawing.Point(251, 32)
		Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(67, 15)
		Me.Label13.TabIndex = 4635
		Me.Label13.Text = "Fornecedor"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.DarkGray
		Me.Label2.Location = New System.Drawing.Point(29, 32)
		Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(46, 15)
		Me.Label2.TabIndex = 4629
		Me.Label2.Text = "Código"
		'
		'txtCodigoForn
		'
		Me.txtCodigoForn.BackColor = System.Drawing.Color.Gainsboro
		Me.txtCodigoForn.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodigoForn.Location = New System.Drawing.Point(32, 48)
		Me.txtCodigoForn.Margin = New System.Windows.Forms.Padding(6)
		Me.txtCodigoForn.MaxLength = 32767
		Me.txtCodigoForn.MultiLineScroll = False
		Me.txtCodigoForn.Name = "txtCodigoForn"
		Me.txtCodigoForn.Password = False
		Me.txtCodigoForn.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtCodigoForn.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtCodigoForn.PNFormato = PN_Text.TextFormato.PInteiro
		Me.txtCodigoForn.Size = New System.Drawing.Size(66, 24)
		Me.txtCodigoForn.TabIndex = 4628
		Me.txtCodigoForn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtCPFForn
		'
		Me.txtCPFForn.BackColor = System.Drawing.Color.Gainsboro
		Me.txtCPFForn.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCPFForn.Location = New System.Drawing.Point(104, 48)
		Me.txtCPFForn.Margin = New System.Windows.Forms.Padding(6)
		Me.txtCPFForn.MaxLength = 32767
		Me.txtCPFForn.MultiLineScroll = False
		Me.txtCPFForn.Name = "txtCPFForn"
		Me.txtCPFForn.Password = False
		Me.txtCPFForn.PN_BackColorText = System.Drawing.SystemColors.Window
		Me.txtCPFForn.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
		Me.txtCPFForn.PNFormato = PN_Text.TextFormato.PString
		Me.txtCPFForn.Size = New System.Drawing.Size(140, 24)
		Me.txtCPFForn.TabIndex = 4633
		Me.txtCPFForn.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.DarkGray
		Me.Label3.Location = New System.Drawing.Point(101, 32)
		Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(66, 15)
		Me.Label3.TabIndex = 4634
		Me.Label3.Text = "CPF / CNPJ"
		'
		'btnFindForn
		'
		Me.btnFindForn.BackColor = System.Drawing.Color.Transparent
		Me.btnFindForn.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
		Me.btnFindForn.FlatAppearance.BorderSize = 0
		Me.btnFindForn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
		Me.btnFindForn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
		Me.btnFindForn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnFindForn.Flip = FontAwesome.Sharp.FlipOrientation.Normal
		Me.btnFindForn.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFindForn.ForeColor = System.Drawing.SystemColors.Control
		Me.btnFindForn.IconChar = FontAwesome.Sharp.IconChar.Search
		Me.btnFindForn.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
		Me.btnFindForn.IconSize = 24
		Me.btnFindForn.Location = New System.Drawing.Point(569, 41)
		Me.btnFindForn.Margin = New System.Windows.Forms.Padding(0)
		Me.btnFindForn.Name = "btnFindForn"
		Me.btnFindForn.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
		Me.btnFindForn.PN_BorderBackColor = System.Drawing.Color.Transparent
		Me.btnFindForn.PN_BorderRadius = 0
		Me.btnFindForn.PN_BorderSize = 0
		Me.btnFindForn.PN_Checked = False
		Me.btnFindForn.PN_ColorChecked = System.Drawing.Color.Empty
		Me.btnFindForn.PN_ColorCheckedHover = System.Drawing.Color.Empty
		Me.btnFindForn.PN_IconColorHover = System.Drawing.Color.DarkOrange
		Me.btnFindForn.PN_IsCheck = False
		Me.btnFindForn.PN_Style = Nothing
		Me.btnFindForn.Rotation = 0R
		Me.btnFindForn.Size = New System.Drawing.Size(30, 30)
		Me.btnFindForn.TabIndex = 4630
		Me.btnFindForn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnFindForn.UseVisualStyleBackColor = False
		'
		'lblFornecedor
		'
		Me.lblFornecedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
		Me.lblFornecedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblFornecedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFornecedor.ForeColor = System.Drawing.Color.Black
		Me.lblFornecedor.Location = New System.Drawing.Point(253, 48)
		Me.lblFornecedor.Name = "lblFornecedor"
		Me.lblFornecedor.Size = New System.Drawing.Size(313, 24)
		Me.lblFornecedor.TabIndex = 4632
		Me.lblFornecedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pnlBorda
		'
		Me.pnlBorda.BackColor = System.Drawing.Color.Silver
		Me.pnlBorda.Controls.Add(Me.pnlBody)
		Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlBorda.Location = New System.Drawing.Point(186, 58)
		Me.pnlBorda.Name = "pnlBorda"
		Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
		Me.pnlBorda.Size = New System.Drawing.Size(914, 582)
		Me.pnlBorda.TabIndex = 4681
		'
		'fPedidosForn
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1100, 640)
		Me.Controls.Add(Me.pnlBorda)
		Me.Controls.Add(Me.pnlMenuL)
		Me.Controls.Add(Me.pnlTitulo)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "fPedidosForn"
		Me.Text = "Pedidos com Fornecedor"
		Me.pnlTitulo.ResumeLayout(False)
		Me.pnlMenuL.ResumeLayout(False)
		Me.pnlBody.ResumeLayout(False)
		Me.pnlBody.PerformLayout()
		CType(Me.grdProdutos, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlBorda.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents pnlTitulo As Panel
	Friend WithEvents btnMenuH As PN_BtnFA
	Friend WithEvents btnFlutuar As PN_BtnFA
	Friend WithEvents btnMin As PN_BtnFA
	Friend WithEvents lblTitulo As Label
	Friend WithEvents picIcon As FontAwesome.Sharp.IconButton
	Friend WithEvents btnMax As PN_BtnFA
	Friend WithEvents btnFechar As PN_BtnFA
	Friend WithEvents pnlMenuL As Panel
	Friend WithEvents btnTitMenuH As FontAwesome.Sharp.IconButton
	Friend WithEvents btnAFaturas As PN_BtnFA
	Friend WithEvents btnMFechar As PN_BtnFA
	Friend WithEvents btnATransporte As PN_BtnFA
	Friend WithEvents btnACadastro As PN_BtnFA
	Friend WithEvents btnTitMenuL As FontAwesome.Sharp.IconButton
	Friend WithEvents pnlBody As Panel
	Friend WithEvents Label12 As Label
	Friend WithEvents lblMunicipio As Label
	Friend WithEvents Label4 As Label
	Friend WithEvents lblEndereco As Label
	Friend WithEvents btnExcluirProduto As PN_BtnFA
	Friend WithEvents btnFindProdutos As PN_BtnFA
	Friend WithEvents Label14 As Label
	Friend WithEvents txtDescontoRS As PN_Text
	Friend WithEvents txtDscntPrcnt As PN_Text
	Friend WithEvents Label8 As Label
	Friend WithEvents Label9 As Label
	Friend WithEvents grdProdutos As DataGridView
	Friend WithEvents Label7 As Label
	Friend WithEvents lblTotalLiquido As Label
	Friend WithEvents Label6 As Label
	Friend WithEvents lblSubTotal As Label
	Friend WithEvents Label13 As Label
	Friend WithEvents Label2 As Label
	Friend WithEvents txtCodigoForn As PN_Text
	Friend WithEvents txtCPFForn As PN_Text
	Friend WithEvents Label3 As Label
	Friend WithEvents btnFindForn As PN_BtnFA
	Friend WithEvents lblFornecedor As Label
	Friend WithEvents Label11 As Label
	Friend WithEvents Label1 As Label
	Friend WithEvents dtPrevChegar As DateTimePicker
	Friend WithEvents Label21 As Label
	Friend WithEvents dtDataCompra As DateTimePicker
	Friend WithEvents txtRepresentante As PN_Text
	Friend WithEvents Label10 As Label
	Friend WithEvents txtObservacao As PN_Text
	Friend WithEvents Label16 As Label
	Friend WithEvents txtCondPag As PN_Text
	Friend WithEvents Label15 As Label
	Friend WithEvents btnGravar As PN_BtnFA
	Friend WithEvents pnlBorda As Panel
	Friend WithEvents btnLFaltas As PN_BtnFA
	Friend WithEvents btnAConsPedidos As FontAwesome.Sharp.IconButton
	Friend WithEvents chkEfetuado As CheckBox
	Friend WithEvents txtValorFrete As PN_Text
	Friend WithEvents lblId As Label
	Friend WithEvents colbId As DataGridViewTextBoxColumn
	Friend WithEvents colbItem As DataGridViewTextBoxColumn
	Friend WithEvents colbCodigoProduto As DataGridViewTextBoxColumn
	Friend WithEvents colbDescricao As DataGridViewTextBoxColumn
	Friend WithEvents colbQuantidade As DataGridViewTextBoxColumn
	Friend WithEvents colbUnidade As DataGridViewTextBoxColumn
	Friend WithEvents colbValorUnitario As DataGridViewTextBoxColumn
	Friend WithEvents colbDesconto As DataGridViewTextBoxColumn
	Friend WithEvents colbSubtotal As DataGridViewTextBoxColumn
	Friend WithEvents colbSubTotalOrig As DataGridViewTextBoxColumn
	Friend WithEvents btnDesfazer As PN_BtnFA
End Class
