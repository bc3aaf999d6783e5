<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fConsultaPedidos
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConsultaPedidos))
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.dtPrDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.dtPrDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblContEB = New System.Windows.Forms.Label()
        Me.cboSituacao = New System.Windows.Forms.ComboBox()
        Me.grdPedidosC = New System.Windows.Forms.DataGridView()
        Me.colcId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcDataPed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcDataPrev = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcDataPraz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcCodForn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcNomeForn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcTotalProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcValorFrete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcVendedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdPedidosI = New System.Windows.Forms.DataGridView()
        Me.coliCodProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coliDescProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coliQuantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coliUnidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coliValorUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coliSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnEditar = New SolviVo.PN_BtnFA()
        Me.btnEfetuado = New SolviVo.PN_BtnFA()
        Me.btnCancelado = New SolviVo.PN_BtnFA()
        Me.btnRecebido = New SolviVo.PN_BtnFA()
        Me.btnExcluir = New SolviVo.PN_BtnFA()
        Me.btnAtualizar = New SolviVo.PN_BtnFA()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtProduto = New SolviVo.PN_Text()
        Me.btnFindProd = New SolviVo.PN_BtnFA()
        Me.lblProduto = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtPeDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.dtPeDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFornecedor = New SolviVo.PN_Text()
        Me.txtCPFForn = New SolviVo.PN_Text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFindFornec = New SolviVo.PN_BtnFA()
        Me.lblFornecedor = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnLFaltas = New SolviVo.PN_BtnFA()
        Me.btnLPedidos = New SolviVo.PN_BtnFA()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAOutros = New SolviVo.PN_BtnFA()
        Me.btnACadastro = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        CType(Me.grdPedidosC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPedidosI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1185, 58)
        Me.pnlTitulo.TabIndex = 3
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
        Me.btnMenuH.Location = New System.Drawing.Point(972, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(1013, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(1053, 0)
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
        Me.lblTitulo.Size = New System.Drawing.Size(341, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Consulta Pedidos"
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
        Me.btnMax.Location = New System.Drawing.Point(1095, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1131, 0)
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
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.dtPrDataFinal)
        Me.pnlBody.Controls.Add(Me.dtPrDataInicio)
        Me.pnlBody.Controls.Add(Me.Label1)
        Me.pnlBody.Controls.Add(Me.lblContEB)
        Me.pnlBody.Controls.Add(Me.cboSituacao)
        Me.pnlBody.Controls.Add(Me.grdPedidosC)
        Me.pnlBody.Controls.Add(Me.grdPedidosI)
        Me.pnlBody.Controls.Add(Me.Panel1)
        Me.pnlBody.Controls.Add(Me.btnAtualizar)
        Me.pnlBody.Controls.Add(Me.Label4)
        Me.pnlBody.Controls.Add(Me.Label5)
        Me.pnlBody.Controls.Add(Me.txtProduto)
        Me.pnlBody.Controls.Add(Me.btnFindProd)
        Me.pnlBody.Controls.Add(Me.lblProduto)
        Me.pnlBody.Controls.Add(Me.Label15)
        Me.pnlBody.Controls.Add(Me.dtPeDataFinal)
        Me.pnlBody.Controls.Add(Me.dtPeDataInicio)
        Me.pnlBody.Controls.Add(Me.Label13)
        Me.pnlBody.Controls.Add(Me.Label2)
        Me.pnlBody.Controls.Add(Me.txtFornecedor)
        Me.pnlBody.Controls.Add(Me.txtCPFForn)
        Me.pnlBody.Controls.Add(Me.Label3)
        Me.pnlBody.Controls.Add(Me.btnFindFornec)
        Me.pnlBody.Controls.Add(Me.lblFornecedor)
        Me.pnlBody.Controls.Add(Me.Label21)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlBody.Size = New System.Drawing.Size(995, 580)
        Me.pnlBody.TabIndex = 8
        '
        'dtPrDataFinal
        '
        Me.dtPrDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPrDataFinal.Checked = False
        Me.dtPrDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPrDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPrDataFinal.Location = New System.Drawing.Point(179, 86)
        Me.dtPrDataFinal.Name = "dtPrDataFinal"
        Me.dtPrDataFinal.ShowCheckBox = True
        Me.dtPrDataFinal.Size = New System.Drawing.Size(137, 27)
        Me.dtPrDataFinal.TabIndex = 4662
        Me.dtPrDataFinal.Tag = ""
        '
        'dtPrDataInicio
        '
        Me.dtPrDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPrDataInicio.Checked = False
        Me.dtPrDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPrDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPrDataInicio.Location = New System.Drawing.Point(179, 56)
        Me.dtPrDataInicio.Name = "dtPrDataInicio"
        Me.dtPrDataInicio.ShowCheckBox = True
        Me.dtPrDataInicio.Size = New System.Drawing.Size(137, 27)
        Me.dtPrDataInicio.TabIndex = 4661
        Me.dtPrDataInicio.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(769, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 4660
        Me.Label1.Text = "Situação"
        '
        'lblContEB
        '
        Me.lblContEB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContEB.ForeColor = System.Drawing.Color.DimGray
        Me.lblContEB.Location = New System.Drawing.Point(23, 122)
        Me.lblContEB.Margin = New System.Windows.Forms.Padding(0)
        Me.lblContEB.Name = "lblContEB"
        Me.lblContEB.Size = New System.Drawing.Size(293, 20)
        Me.lblContEB.TabIndex = 4651
        Me.lblContEB.Text = "999 notas, no valor total de R$ 9.999,99"
        Me.lblContEB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboSituacao
        '
        Me.cboSituacao.BackColor = System.Drawing.Color.White
        Me.cboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSituacao.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboSituacao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSituacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboSituacao.FormattingEnabled = True
        Me.cboSituacao.Items.AddRange(New Object() {"Todos"})
        Me.cboSituacao.Location = New System.Drawing.Point(773, 53)
        Me.cboSituacao.Margin = New System.Windows.Forms.Padding(2)
        Me.cboSituacao.Name = "cboSituacao"
        Me.cboSituacao.Size = New System.Drawing.Size(124, 25)
        Me.cboSituacao.TabIndex = 4659
        '
        'grdPedidosC
        '
        Me.grdPedidosC.AllowUserToAddRows = False
        Me.grdPedidosC.AllowUserToDeleteRows = False
        Me.grdPedidosC.AllowUserToOrderColumns = True
        Me.grdPedidosC.AllowUserToResizeRows = False
        Me.grdPedidosC.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdPedidosC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPedidosC.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPedidosC.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPedidosC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.grdPedidosC.ColumnHeadersHeight = 35
        Me.grdPedidosC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPedidosC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colcId, Me.colcDataPed, Me.colcDataPrev, Me.colcDataPraz, Me.colcSituacao, Me.colcCodForn, Me.colcNomeForn, Me.colcTotalProd, Me.colcValorFrete, Me.colcVendedor, Me.colcObservacao})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPedidosC.DefaultCellStyle = DataGridViewCellStyle23
        Me.grdPedidosC.EnableHeadersVisualStyles = False
        Me.grdPedidosC.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPedidosC.Location = New System.Drawing.Point(20, 161)
        Me.grdPedidosC.MultiSelect = False
        Me.grdPedidosC.Name = "grdPedidosC"
        Me.grdPedidosC.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPedidosC.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.grdPedidosC.RowHeadersVisible = False
        Me.grdPedidosC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPedidosC.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.grdPedidosC.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPedidosC.RowTemplate.Height = 28
        Me.grdPedidosC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdPedidosC.ShowEditingIcon = False
        Me.grdPedidosC.Size = New System.Drawing.Size(955, 146)
        Me.grdPedidosC.TabIndex = 4653
        '
        'colcId
        '
        Me.colcId.DataPropertyName = "Id"
        Me.colcId.HeaderText = "Id"
        Me.colcId.Name = "colcId"
        Me.colcId.ReadOnly = True
        Me.colcId.Visible = False
        '
        'colcDataPed
        '
        Me.colcDataPed.DataPropertyName = "DataPedido"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "d"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.colcDataPed.DefaultCellStyle = DataGridViewCellStyle26
        Me.colcDataPed.HeaderText = "Pedido"
        Me.colcDataPed.Name = "colcDataPed"
        Me.colcDataPed.ReadOnly = True
        '
        'colcDataPrev
        '
        Me.colcDataPrev.DataPropertyName = "PrevisaoEntrega"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Format = "d"
        Me.colcDataPrev.DefaultCellStyle = DataGridViewCellStyle27
        Me.colcDataPrev.HeaderText = "Previsão"
        Me.colcDataPrev.Name = "colcDataPrev"
        Me.colcDataPrev.ReadOnly = True
        '
        'colcDataPraz
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colcDataPraz.DefaultCellStyle = DataGridViewCellStyle28
        Me.colcDataPraz.HeaderText = "Prazo"
        Me.colcDataPraz.Name = "colcDataPraz"
        Me.colcDataPraz.ReadOnly = True
        Me.colcDataPraz.Width = 75
        '
        'colcSituacao
        '
        Me.colcSituacao.DataPropertyName = "Situacao"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colcSituacao.DefaultCellStyle = DataGridViewCellStyle29
        Me.colcSituacao.HeaderText = "Situação"
        Me.colcSituacao.Name = "colcSituacao"
        Me.colcSituacao.ReadOnly = True
        Me.colcSituacao.Width = 90
        '
        'colcCodForn
        '
        Me.colcCodForn.DataPropertyName = "CodigoFornecedor"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colcCodForn.DefaultCellStyle = DataGridViewCellStyle30
        Me.colcCodForn.HeaderText = "Código"
        Me.colcCodForn.Name = "colcCodForn"
        Me.colcCodForn.ReadOnly = True
        Me.colcCodForn.Visible = False
        Me.colcCodForn.Width = 80
        '
        'colcNomeForn
        '
        Me.colcNomeForn.DataPropertyName = "NomeFornecedor"
        Me.colcNomeForn.HeaderText = "Fornecedor"
        Me.colcNomeForn.Name = "colcNomeForn"
        Me.colcNomeForn.ReadOnly = True
        Me.colcNomeForn.Width = 320
        '
        'colcTotalProd
        '
        Me.colcTotalProd.DataPropertyName = "TotalProdutos"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N2"
        Me.colcTotalProd.DefaultCellStyle = DataGridViewCellStyle31
        Me.colcTotalProd.HeaderText = "Valor Total"
        Me.colcTotalProd.Name = "colcTotalProd"
        Me.colcTotalProd.ReadOnly = True
        Me.colcTotalProd.Width = 120
        '
        'colcValorFrete
        '
        Me.colcValorFrete.DataPropertyName = "ValorFrete"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.colcValorFrete.DefaultCellStyle = DataGridViewCellStyle32
        Me.colcValorFrete.HeaderText = "Valor Frete"
        Me.colcValorFrete.Name = "colcValorFrete"
        Me.colcValorFrete.ReadOnly = True
        '
        'colcVendedor
        '
        Me.colcVendedor.DataPropertyName = "NomeRepresentante"
        Me.colcVendedor.HeaderText = "Representante"
        Me.colcVendedor.Name = "colcVendedor"
        Me.colcVendedor.ReadOnly = True
        Me.colcVendedor.Width = 120
        '
        'colcObservacao
        '
        Me.colcObservacao.DataPropertyName = "Observacao"
        Me.colcObservacao.HeaderText = "Observação"
        Me.colcObservacao.Name = "colcObservacao"
        Me.colcObservacao.ReadOnly = True
        Me.colcObservacao.Width = 250
        '
        'grdPedidosI
        '
        Me.grdPedidosI.AllowUserToAddRows = False
        Me.grdPedidosI.AllowUserToDeleteRows = False
        Me.grdPedidosI.AllowUserToOrderColumns = True
        Me.grdPedidosI.AllowUserToResizeRows = False
        Me.grdPedidosI.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdPedidosI.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPedidosI.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPedidosI.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPedidosI.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.grdPedidosI.ColumnHeadersHeight = 35
        Me.grdPedidosI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPedidosI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coliCodProd, Me.coliDescProd, Me.coliQuantidade, Me.coliUnidade, Me.coliValorUnitario, Me.coliSubtotal})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPedidosI.DefaultCellStyle = DataGridViewCellStyle34
        Me.grdPedidosI.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdPedidosI.EnableHeadersVisualStyles = False
        Me.grdPedidosI.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPedidosI.Location = New System.Drawing.Point(20, 330)
        Me.grdPedidosI.MultiSelect = False
        Me.grdPedidosI.Name = "grdPedidosI"
        Me.grdPedidosI.ReadOnly = True
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPedidosI.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.grdPedidosI.RowHeadersVisible = False
        Me.grdPedidosI.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPedidosI.RowsDefaultCellStyle = DataGridViewCellStyle36
        Me.grdPedidosI.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPedidosI.RowTemplate.Height = 28
        Me.grdPedidosI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdPedidosI.ShowEditingIcon = False
        Me.grdPedidosI.Size = New System.Drawing.Size(955, 181)
        Me.grdPedidosI.TabIndex = 4652
        '
        'coliCodProd
        '
        Me.coliCodProd.DataPropertyName = "CodigoProduto"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coliCodProd.DefaultCellStyle = DataGridViewCellStyle1
        Me.coliCodProd.HeaderText = "Código"
        Me.coliCodProd.Name = "coliCodProd"
        Me.coliCodProd.ReadOnly = True
        '
        'coliDescProd
        '
        Me.coliDescProd.DataPropertyName = "DescProd"
        Me.coliDescProd.HeaderText = "Produto"
        Me.coliDescProd.Name = "coliDescProd"
        Me.coliDescProd.ReadOnly = True
        Me.coliDescProd.Width = 400
        '
        'coliQuantidade
        '
        Me.coliQuantidade.DataPropertyName = "Quantidade"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.coliQuantidade.DefaultCellStyle = DataGridViewCellStyle2
        Me.coliQuantidade.HeaderText = "Quantidade"
        Me.coliQuantidade.Name = "coliQuantidade"
        Me.coliQuantidade.ReadOnly = True
        '
        'coliUnidade
        '
        Me.coliUnidade.DataPropertyName = "Unidade"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.coliUnidade.DefaultCellStyle = DataGridViewCellStyle3
        Me.coliUnidade.HeaderText = "Unid."
        Me.coliUnidade.Name = "coliUnidade"
        Me.coliUnidade.ReadOnly = True
        Me.coliUnidade.Width = 80
        '
        'coliValorUnitario
        '
        Me.coliValorUnitario.DataPropertyName = "ValorUnitario"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.coliValorUnitario.DefaultCellStyle = DataGridViewCellStyle4
        Me.coliValorUnitario.HeaderText = "Vlr Unitário"
        Me.coliValorUnitario.Name = "coliValorUnitario"
        Me.coliValorUnitario.ReadOnly = True
        Me.coliValorUnitario.Width = 123
        '
        'coliSubtotal
        '
        Me.coliSubtotal.DataPropertyName = "Subtotal"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.coliSubtotal.DefaultCellStyle = DataGridViewCellStyle5
        Me.coliSubtotal.HeaderText = "Subtotal"
        Me.coliSubtotal.Name = "coliSubtotal"
        Me.coliSubtotal.ReadOnly = True
        Me.coliSubtotal.Width = 123
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnEditar)
        Me.Panel1.Controls.Add(Me.btnEfetuado)
        Me.Panel1.Controls.Add(Me.btnCancelado)
        Me.Panel1.Controls.Add(Me.btnRecebido)
        Me.Panel1.Controls.Add(Me.btnExcluir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(20, 511)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 69)
        Me.Panel1.TabIndex = 4658
        '
        'btnEditar
        '
        Me.btnEditar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEditar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEditar.FlatAppearance.BorderSize = 0
        Me.btnEditar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnEditar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnEditar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEditar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.ForeColor = System.Drawing.Color.White
        Me.btnEditar.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnEditar.IconColor = System.Drawing.Color.White
        Me.btnEditar.IconSize = 24
        Me.btnEditar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEditar.Location = New System.Drawing.Point(20, 16)
        Me.btnEditar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEditar.PN_BorderRadius = 4
        Me.btnEditar.PN_BorderSize = 1
        Me.btnEditar.PN_Checked = False
        Me.btnEditar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEditar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEditar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEditar.PN_IsCheck = False
        Me.btnEditar.PN_Style = "Info"
        Me.btnEditar.Rotation = 0R
        Me.btnEditar.Size = New System.Drawing.Size(132, 38)
        Me.btnEditar.TabIndex = 4658
        Me.btnEditar.Text = "Editar"
        Me.btnEditar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEditar.UseVisualStyleBackColor = False
        '
        'btnEfetuado
        '
        Me.btnEfetuado.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEfetuado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnEfetuado.FlatAppearance.BorderSize = 0
        Me.btnEfetuado.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnEfetuado.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.btnEfetuado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEfetuado.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEfetuado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEfetuado.ForeColor = System.Drawing.Color.White
        Me.btnEfetuado.IconChar = FontAwesome.Sharp.IconChar.HourglassHalf
        Me.btnEfetuado.IconColor = System.Drawing.Color.White
        Me.btnEfetuado.IconSize = 24
        Me.btnEfetuado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEfetuado.Location = New System.Drawing.Point(184, 16)
        Me.btnEfetuado.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEfetuado.Name = "btnEfetuado"
        Me.btnEfetuado.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnEfetuado.PN_BorderRadius = 4
        Me.btnEfetuado.PN_BorderSize = 1
        Me.btnEfetuado.PN_Checked = False
        Me.btnEfetuado.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnEfetuado.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnEfetuado.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnEfetuado.PN_IsCheck = False
        Me.btnEfetuado.PN_Style = "Primary"
        Me.btnEfetuado.Rotation = 0R
        Me.btnEfetuado.Size = New System.Drawing.Size(132, 38)
        Me.btnEfetuado.TabIndex = 4655
        Me.btnEfetuado.Text = "Efetuado"
        Me.btnEfetuado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEfetuado.UseVisualStyleBackColor = False
        '
        'btnCancelado
        '
        Me.btnCancelado.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.btnCancelado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnCancelado.FlatAppearance.BorderSize = 0
        Me.btnCancelado.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnCancelado.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnCancelado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelado.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCancelado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelado.ForeColor = System.Drawing.Color.White
        Me.btnCancelado.IconChar = FontAwesome.Sharp.IconChar.Ban
        Me.btnCancelado.IconColor = System.Drawing.Color.White
        Me.btnCancelado.IconSize = 24
        Me.btnCancelado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelado.Location = New System.Drawing.Point(464, 16)
        Me.btnCancelado.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelado.Name = "btnCancelado"
        Me.btnCancelado.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCancelado.PN_BorderRadius = 4
        Me.btnCancelado.PN_BorderSize = 1
        Me.btnCancelado.PN_Checked = False
        Me.btnCancelado.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCancelado.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCancelado.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCancelado.PN_IsCheck = False
        Me.btnCancelado.PN_Style = "Warning"
        Me.btnCancelado.Rotation = 0R
        Me.btnCancelado.Size = New System.Drawing.Size(132, 38)
        Me.btnCancelado.TabIndex = 4657
        Me.btnCancelado.Text = "Cancelado"
        Me.btnCancelado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancelado.UseVisualStyleBackColor = False
        '
        'btnRecebido
        '
        Me.btnRecebido.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnRecebido.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnRecebido.FlatAppearance.BorderSize = 0
        Me.btnRecebido.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnRecebido.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnRecebido.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecebido.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnRecebido.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecebido.ForeColor = System.Drawing.Color.White
        Me.btnRecebido.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnRecebido.IconColor = System.Drawing.Color.White
        Me.btnRecebido.IconSize = 24
        Me.btnRecebido.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRecebido.Location = New System.Drawing.Point(324, 16)
        Me.btnRecebido.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRecebido.Name = "btnRecebido"
        Me.btnRecebido.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnRecebido.PN_BorderRadius = 4
        Me.btnRecebido.PN_BorderSize = 1
        Me.btnRecebido.PN_Checked = False
        Me.btnRecebido.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnRecebido.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnRecebido.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnRecebido.PN_IsCheck = False
        Me.btnRecebido.PN_Style = "Success"
        Me.btnRecebido.Rotation = 0R
        Me.btnRecebido.Size = New System.Drawing.Size(132, 38)
        Me.btnRecebido.TabIndex = 4654
        Me.btnRecebido.Text = "Recebido"
        Me.btnRecebido.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRecebido.UseVisualStyleBackColor = False
        '
        'btnExcluir
        '
        Me.btnExcluir.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnExcluir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluir.FlatAppearance.BorderSize = 0
        Me.btnExcluir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnExcluir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcluir.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExcluir.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluir.ForeColor = System.Drawing.Color.White
        Me.btnExcluir.IconChar = FontAwesome.Sharp.IconChar.TrashAlt
        Me.btnExcluir.IconColor = System.Drawing.Color.White
        Me.btnExcluir.IconSize = 24
        Me.btnExcluir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExcluir.Location = New System.Drawing.Point(625, 16)
        Me.btnExcluir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnExcluir.PN_BorderRadius = 4
        Me.btnExcluir.PN_BorderSize = 1
        Me.btnExcluir.PN_Checked = False
        Me.btnExcluir.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnExcluir.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnExcluir.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnExcluir.PN_IsCheck = False
        Me.btnExcluir.PN_Style = "Danger"
        Me.btnExcluir.Rotation = 0R
        Me.btnExcluir.Size = New System.Drawing.Size(132, 38)
        Me.btnExcluir.TabIndex = 4656
        Me.btnExcluir.Text = "Excluir"
        Me.btnExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluir.UseVisualStyleBackColor = False
        '
        'btnAtualizar
        '
        Me.btnAtualizar.BackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.BorderSize = 0
        Me.btnAtualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAtualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAtualizar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAtualizar.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAtualizar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(920, 38)
        Me.btnAtualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizar.Name = "btnAtualizar"
        Me.btnAtualizar.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.PN_BorderRadius = 0
        Me.btnAtualizar.PN_BorderSize = 0
        Me.btnAtualizar.PN_Checked = False
        Me.btnAtualizar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnAtualizar.PN_IsCheck = False
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4648
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(415, 38)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 15)
        Me.Label4.TabIndex = 4647
        Me.Label4.Text = "Produto"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(341, 38)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 4644
        Me.Label5.Text = "Código"
        '
        'txtProduto
        '
        Me.txtProduto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProduto.Location = New System.Drawing.Point(345, 55)
        Me.txtProduto.Margin = New System.Windows.Forms.Padding(6)
        Me.txtProduto.MaxLength = 32767
        Me.txtProduto.MultiLineScroll = False
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Password = False
        Me.txtProduto.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtProduto.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtProduto.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtProduto.Size = New System.Drawing.Size(66, 24)
        Me.txtProduto.TabIndex = 4643
        Me.txtProduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnFindProd
        '
        Me.btnFindProd.BackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindProd.FlatAppearance.BorderSize = 0
        Me.btnFindProd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindProd.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindProd.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindProd.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindProd.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindProd.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindProd.IconSize = 24
        Me.btnFindProd.Location = New System.Drawing.Point(727, 50)
        Me.btnFindProd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindProd.Name = "btnFindProd"
        Me.btnFindProd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindProd.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindProd.PN_BorderRadius = 0
        Me.btnFindProd.PN_BorderSize = 0
        Me.btnFindProd.PN_Checked = False
        Me.btnFindProd.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindProd.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindProd.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindProd.PN_IsCheck = False
        Me.btnFindProd.PN_Style = Nothing
        Me.btnFindProd.Rotation = 0R
        Me.btnFindProd.Size = New System.Drawing.Size(30, 30)
        Me.btnFindProd.TabIndex = 4645
        Me.btnFindProd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindProd.UseVisualStyleBackColor = False
        '
        'lblProduto
        '
        Me.lblProduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblProduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProduto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduto.ForeColor = System.Drawing.Color.Black
        Me.lblProduto.Location = New System.Drawing.Point(418, 55)
        Me.lblProduto.Name = "lblProduto"
        Me.lblProduto.Size = New System.Drawing.Size(306, 24)
        Me.lblProduto.TabIndex = 4646
        Me.lblProduto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(23, 38)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 15)
        Me.Label15.TabIndex = 4642
        Me.Label15.Text = "Pedido entre"
        '
        'dtPeDataFinal
        '
        Me.dtPeDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataFinal.Checked = False
        Me.dtPeDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPeDataFinal.Location = New System.Drawing.Point(26, 86)
        Me.dtPeDataFinal.Name = "dtPeDataFinal"
        Me.dtPeDataFinal.ShowCheckBox = True
        Me.dtPeDataFinal.Size = New System.Drawing.Size(137, 27)
        Me.dtPeDataFinal.TabIndex = 4641
        Me.dtPeDataFinal.Tag = ""
        '
        'dtPeDataInicio
        '
        Me.dtPeDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataInicio.Checked = False
        Me.dtPeDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPeDataInicio.Location = New System.Drawing.Point(26, 56)
        Me.dtPeDataInicio.Name = "dtPeDataInicio"
        Me.dtPeDataInicio.ShowCheckBox = True
        Me.dtPeDataInicio.Size = New System.Drawing.Size(137, 27)
        Me.dtPeDataInicio.TabIndex = 4640
        Me.dtPeDataInicio.Tag = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(563, 91)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 15)
        Me.Label13.TabIndex = 4639
        Me.Label13.Text = "Fornecedor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(341, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 4634
        Me.Label2.Text = "Código"
        '
        'txtFornecedor
        '
        Me.txtFornecedor.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFornecedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFornecedor.Location = New System.Drawing.Point(345, 108)
        Me.txtFornecedor.Margin = New System.Windows.Forms.Padding(6)
        Me.txtFornecedor.MaxLength = 32767
        Me.txtFornecedor.MultiLineScroll = False
        Me.txtFornecedor.Name = "txtFornecedor"
        Me.txtFornecedor.Password = False
        Me.txtFornecedor.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtFornecedor.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtFornecedor.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtFornecedor.Size = New System.Drawing.Size(66, 24)
        Me.txtFornecedor.TabIndex = 4633
        Me.txtFornecedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCPFForn
        '
        Me.txtCPFForn.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCPFForn.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPFForn.Location = New System.Drawing.Point(417, 108)
        Me.txtCPFForn.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCPFForn.MaxLength = 32767
        Me.txtCPFForn.MultiLineScroll = False
        Me.txtCPFForn.Name = "txtCPFForn"
        Me.txtCPFForn.Password = False
        Me.txtCPFForn.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCPFForn.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCPFForn.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCPFForn.Size = New System.Drawing.Size(140, 24)
        Me.txtCPFForn.TabIndex = 4637
        Me.txtCPFForn.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(413, 91)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 4638
        Me.Label3.Text = "CPF / CNPJ"
        '
        'btnFindFornec
        '
        Me.btnFindFornec.BackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnFindFornec.FlatAppearance.BorderSize = 0
        Me.btnFindFornec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindFornec.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnFindFornec.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindFornec.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFindFornec.IconChar = FontAwesome.Sharp.IconChar.Search
        Me.btnFindFornec.IconColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.btnFindFornec.IconSize = 24
        Me.btnFindFornec.Location = New System.Drawing.Point(932, 101)
        Me.btnFindFornec.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFindFornec.Name = "btnFindFornec"
        Me.btnFindFornec.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnFindFornec.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFindFornec.PN_BorderRadius = 0
        Me.btnFindFornec.PN_BorderSize = 0
        Me.btnFindFornec.PN_Checked = False
        Me.btnFindFornec.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFindFornec.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFindFornec.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFindFornec.PN_IsCheck = False
        Me.btnFindFornec.PN_Style = Nothing
        Me.btnFindFornec.Rotation = 0R
        Me.btnFindFornec.Size = New System.Drawing.Size(30, 30)
        Me.btnFindFornec.TabIndex = 4635
        Me.btnFindFornec.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFindFornec.UseVisualStyleBackColor = False
        '
        'lblFornecedor
        '
        Me.lblFornecedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblFornecedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFornecedor.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedor.ForeColor = System.Drawing.Color.Black
        Me.lblFornecedor.Location = New System.Drawing.Point(566, 108)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Size = New System.Drawing.Size(363, 24)
        Me.lblFornecedor.TabIndex = 4636
        Me.lblFornecedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(175, 38)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 15)
        Me.Label21.TabIndex = 4590
        Me.Label21.Text = "Previsão para"
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnLFaltas)
        Me.pnlMenuL.Controls.Add(Me.btnLPedidos)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAOutros)
        Me.pnlMenuL.Controls.Add(Me.btnACadastro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 582)
        Me.pnlMenuL.TabIndex = 10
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
        Me.btnLFaltas.Location = New System.Drawing.Point(0, 186)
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
        Me.btnLFaltas.PN_IsCheck = False
        Me.btnLFaltas.PN_Style = Nothing
        Me.btnLFaltas.Rotation = 0R
        Me.btnLFaltas.Size = New System.Drawing.Size(188, 34)
        Me.btnLFaltas.TabIndex = 41
        Me.btnLFaltas.Text = "Produtos Faltas"
        Me.btnLFaltas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLFaltas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLFaltas.UseVisualStyleBackColor = False
        '
        'btnLPedidos
        '
        Me.btnLPedidos.BackColor = System.Drawing.Color.Transparent
        Me.btnLPedidos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLPedidos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLPedidos.FlatAppearance.BorderSize = 0
        Me.btnLPedidos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnLPedidos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLPedidos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLPedidos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLPedidos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPedidos.ForeColor = System.Drawing.Color.White
        Me.btnLPedidos.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnLPedidos.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnLPedidos.IconSize = 24
        Me.btnLPedidos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPedidos.Location = New System.Drawing.Point(0, 152)
        Me.btnLPedidos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLPedidos.Name = "btnLPedidos"
        Me.btnLPedidos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnLPedidos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnLPedidos.PN_BorderRadius = 0
        Me.btnLPedidos.PN_BorderSize = 0
        Me.btnLPedidos.PN_Checked = False
        Me.btnLPedidos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLPedidos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLPedidos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLPedidos.PN_IsCheck = False
        Me.btnLPedidos.PN_Style = Nothing
        Me.btnLPedidos.Rotation = 0R
        Me.btnLPedidos.Size = New System.Drawing.Size(188, 34)
        Me.btnLPedidos.TabIndex = 42
        Me.btnLPedidos.Text = "Pedidos"
        Me.btnLPedidos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPedidos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLPedidos.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.Location = New System.Drawing.Point(0, 110)
        Me.btnTitMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTitMenuH.Name = "btnTitMenuH"
        Me.btnTitMenuH.Rotation = 0R
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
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
        'btnAOutros
        '
        Me.btnAOutros.BackColor = System.Drawing.Color.Transparent
        Me.btnAOutros.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAOutros.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAOutros.FlatAppearance.BorderSize = 0
        Me.btnAOutros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAOutros.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAOutros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAOutros.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAOutros.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAOutros.ForeColor = System.Drawing.Color.White
        Me.btnAOutros.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnAOutros.IconColor = System.Drawing.Color.White
        Me.btnAOutros.IconSize = 24
        Me.btnAOutros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAOutros.Location = New System.Drawing.Point(0, 76)
        Me.btnAOutros.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAOutros.Name = "btnAOutros"
        Me.btnAOutros.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAOutros.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAOutros.PN_BorderRadius = 0
        Me.btnAOutros.PN_BorderSize = 0
        Me.btnAOutros.PN_Checked = False
        Me.btnAOutros.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAOutros.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAOutros.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAOutros.PN_IsCheck = True
        Me.btnAOutros.PN_Style = Nothing
        Me.btnAOutros.Rotation = 0R
        Me.btnAOutros.Size = New System.Drawing.Size(188, 34)
        Me.btnAOutros.TabIndex = 10
        Me.btnAOutros.Text = "Outros"
        Me.btnAOutros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAOutros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAOutros.UseVisualStyleBackColor = False
        Me.btnAOutros.Visible = False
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
        Me.btnACadastro.Size = New System.Drawing.Size(188, 34)
        Me.btnACadastro.TabIndex = 9
        Me.btnACadastro.Text = "Cadastro"
        Me.btnACadastro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACadastro.UseVisualStyleBackColor = False
        Me.btnACadastro.Visible = False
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
        Me.btnTitMenuL.Visible = False
        '
        'pnlBorda
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.Silver
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Location = New System.Drawing.Point(188, 58)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(997, 582)
        Me.pnlBorda.TabIndex = 11
        '
        'fConsultaPedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 640)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fConsultaPedidos"
        Me.Text = "Consulta Pedidos"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        CType(Me.grdPedidosC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPedidosI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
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
    Friend WithEvents pnlBody As Panel
    Friend WithEvents pnlMenuL As Panel
    Friend WithEvents btnTitMenuH As FontAwesome.Sharp.IconButton
    Friend WithEvents btnMFechar As PN_BtnFA
    Friend WithEvents btnAOutros As PN_BtnFA
    Friend WithEvents btnACadastro As PN_BtnFA
    Friend WithEvents btnTitMenuL As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlBorda As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents lblContEB As Label
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtProduto As PN_Text
    Friend WithEvents btnFindProd As PN_BtnFA
    Friend WithEvents lblProduto As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents dtPeDataFinal As DateTimePicker
    Friend WithEvents dtPeDataInicio As DateTimePicker
    Friend WithEvents Label13 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtFornecedor As PN_Text
    Friend WithEvents txtCPFForn As PN_Text
    Friend WithEvents Label3 As Label
    Friend WithEvents btnFindFornec As PN_BtnFA
    Friend WithEvents lblFornecedor As Label
    Friend WithEvents grdPedidosC As DataGridView
    Friend WithEvents grdPedidosI As DataGridView
    Friend WithEvents btnExcluir As PN_BtnFA
    Friend WithEvents btnEfetuado As PN_BtnFA
    Friend WithEvents btnRecebido As PN_BtnFA
    Friend WithEvents btnCancelado As PN_BtnFA
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents cboSituacao As ComboBox
    Friend WithEvents dtPrDataFinal As DateTimePicker
    Friend WithEvents dtPrDataInicio As DateTimePicker
    Friend WithEvents btnLFaltas As PN_BtnFA
    Friend WithEvents btnLPedidos As PN_BtnFA
    Friend WithEvents btnEditar As PN_BtnFA
    Friend WithEvents colcId As DataGridViewTextBoxColumn
    Friend WithEvents colcDataPed As DataGridViewTextBoxColumn
    Friend WithEvents colcDataPrev As DataGridViewTextBoxColumn
    Friend WithEvents colcDataPraz As DataGridViewTextBoxColumn
    Friend WithEvents colcSituacao As DataGridViewTextBoxColumn
    Friend WithEvents colcCodForn As DataGridViewTextBoxColumn
    Friend WithEvents colcNomeForn As DataGridViewTextBoxColumn
    Friend WithEvents colcTotalProd As DataGridViewTextBoxColumn
    Friend WithEvents colcValorFrete As DataGridViewTextBoxColumn
    Friend WithEvents colcVendedor As DataGridViewTextBoxColumn
    Friend WithEvents colcObservacao As DataGridViewTextBoxColumn
    Friend WithEvents coliCodProd As DataGridViewTextBoxColumn
    Friend WithEvents coliDescProd As DataGridViewTextBoxColumn
    Friend WithEvents coliQuantidade As DataGridViewTextBoxColumn
    Friend WithEvents coliUnidade As DataGridViewTextBoxColumn
    Friend WithEvents coliValorUnitario As DataGridViewTextBoxColumn
    Friend WithEvents coliSubtotal As DataGridViewTextBoxColumn
End Class
