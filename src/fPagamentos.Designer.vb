Partial Class fPagamentos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.lblDocOrigem = New System.Windows.Forms.Label()
        Me.LblPrePagamento = New System.Windows.Forms.Label()
        Me.lblTipoES = New System.Windows.Forms.Label()
        Me.btnCancel = New SolviVo.PN_BtnFA()
        Me.btnAutoFechar = New SolviVo.PN_BtnFA()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PN_Text1 = New SolviVo.PN_Text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOrigPagamento = New System.Windows.Forms.Label()
        Me.lblValorLiquido = New System.Windows.Forms.Label()
        Me.lblVendedor = New System.Windows.Forms.Label()
        Me.LblConfirmado = New System.Windows.Forms.Label()
        Me.grdPgtos = New System.Windows.Forms.DataGridView()
        Me.pTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pcolXML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pcolDescXML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pValorBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtAcrescimo = New SolviVo.PN_Text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDescontoRS = New SolviVo.PN_Text()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblValorBruto = New System.Windows.Forms.Label()
        Me.pnlLinha = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblValorReceber = New System.Windows.Forms.Label()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtDinRecebido = New SolviVo.PN_Text()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTroco = New System.Windows.Forms.Label()
        Me.Labelx = New System.Windows.Forms.Label()
        Me.btnConfirmaDin = New SolviVo.PN_BtnFA()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblTotalParcelado = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblCentroCusto = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPlanoContas = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboFormaCobranca = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboPrazo = New System.Windows.Forms.ComboBox()
        Me.grdContasInc = New System.Windows.Forms.DataGridView()
        Me.cParcela = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPrazo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtObservacao = New SolviVo.PN_Text()
        Me.txtValorTotal = New SolviVo.PN_Text()
        Me.btnConfirmaPrz = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA7 = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA8 = New SolviVo.PN_BtnFA()
        Me.btnFindCC = New SolviVo.PN_BtnFA()
        Me.txtCentroCusto = New SolviVo.PN_Text()
        Me.btnFindPC = New SolviVo.PN_BtnFA()
        Me.txtPlanoContas = New SolviVo.PN_Text()
        Me.txtDia = New SolviVo.PN_Text()
        Me.btnGerar = New SolviVo.PN_BtnFA()
        Me.txtParcelas = New SolviVo.PN_Text()
        Me.btnFindCliente = New SolviVo.PN_BtnFA()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.txtCPF = New SolviVo.PN_Text()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.pnlCrtCredito = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtParcelasCartao = New SolviVo.PN_Text()
        Me.lblValParcCartao = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboBandeiras = New System.Windows.Forms.ComboBox()
        Me.lblTituloCartao = New System.Windows.Forms.Label()
        Me.txtValorCartao = New SolviVo.PN_Text()
        Me.btnConfirmaCart = New SolviVo.PN_BtnFA()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.picPIXErr = New System.Windows.Forms.PictureBox()
        Me.picPIXOK = New System.Windows.Forms.PictureBox()
        Me.lblPIXIdConfirmacao = New System.Windows.Forms.Label()
        Me.lblPIXStatus = New System.Windows.Forms.Label()
        Me.lblPIXMinhaKey = New System.Windows.Forms.Label()
        Me.lblPIXIdBanco = New System.Windows.Forms.Label()
        Me.lblPIXCont = New System.Windows.Forms.Label()
        Me.picPIX = New System.Windows.Forms.PictureBox()
        Me.btnPIX = New SolviVo.PN_BtnFA()
        Me.txtPIXRecebido = New SolviVo.PN_Text()
        Me.btnConfirmaPIX = New SolviVo.PN_BtnFA()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtCaixa = New SolviVo.PN_Text()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnFindCaixa = New SolviVo.PN_BtnFA()
        Me.lblCaixaBco = New System.Windows.Forms.Label()
        Me.txtDepBcoRecebido = New SolviVo.PN_Text()
        Me.btnConfirmaDepBco = New SolviVo.PN_BtnFA()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.txtValeRecebido = New SolviVo.PN_Text()
        Me.btnConfirmaVale = New SolviVo.PN_BtnFA()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lblArquivoTEF = New System.Windows.Forms.Label()
        Me.btnAtualizaTEF = New SolviVo.PN_BtnFA()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cboTEFPgto = New System.Windows.Forms.ComboBox()
        Me.lblTEFNSU = New System.Windows.Forms.Label()
        Me.lblTEFFinanciamento = New System.Windows.Forms.Label()
        Me.lblTEFCartao = New System.Windows.Forms.Label()
        Me.lblTEFAutorizador = New System.Windows.Forms.Label()
        Me.lblTEFBandeira = New System.Windows.Forms.Label()
        Me.lblTEFStatus = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtTEFRecebido = New SolviVo.PN_Text()
        Me.btnConfirmaTEF = New SolviVo.PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnACancelar = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnTEF = New SolviVo.PN_BtnFA()
        Me.lblDataPgto = New System.Windows.Forms.Label()
        Me.btnAVale = New SolviVo.PN_BtnFA()
        Me.lblCaixa = New System.Windows.Forms.Label()
        Me.btnADepBco = New SolviVo.PN_BtnFA()
        Me.btnAPIX = New SolviVo.PN_BtnFA()
        Me.btnAPrazo = New SolviVo.PN_BtnFA()
        Me.btnACartaoC = New SolviVo.PN_BtnFA()
        Me.btnACartaoD = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnADinheiro = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.TimerPIX = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        CType(Me.grdPgtos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdContasInc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.pnlCrtCredito.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.picPIXErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPIXOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPIX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1060, 58)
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
        Me.btnMenuH.Location = New System.Drawing.Point(847, 0)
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
        Me.btnFlutuar.IconChar = FontAwesome.Sharp.IconChar.UpRightFromSquare
        Me.btnFlutuar.IconColor = System.Drawing.Color.White
        Me.btnFlutuar.IconSize = 32
        Me.btnFlutuar.Location = New System.Drawing.Point(888, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(928, 0)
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
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(58, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblTitulo.Size = New System.Drawing.Size(339, 49)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Formas de Pagamento"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.MoneyBill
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
        Me.btnMax.Location = New System.Drawing.Point(970, 0)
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
        Me.btnFechar.IconChar = FontAwesome.Sharp.IconChar.CircleXmark
        Me.btnFechar.IconColor = System.Drawing.Color.White
        Me.btnFechar.IconSize = 42
        Me.btnFechar.Location = New System.Drawing.Point(1006, 0)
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
        Me.pnlBody.Controls.Add(Me.lblDocOrigem)
        Me.pnlBody.Controls.Add(Me.LblPrePagamento)
        Me.pnlBody.Controls.Add(Me.lblTipoES)
        Me.pnlBody.Controls.Add(Me.btnCancel)
        Me.pnlBody.Controls.Add(Me.btnAutoFechar)
        Me.pnlBody.Controls.Add(Me.Label2)
        Me.pnlBody.Controls.Add(Me.PN_Text1)
        Me.pnlBody.Controls.Add(Me.Label1)
        Me.pnlBody.Controls.Add(Me.lblOrigPagamento)
        Me.pnlBody.Controls.Add(Me.lblValorLiquido)
        Me.pnlBody.Controls.Add(Me.lblVendedor)
        Me.pnlBody.Controls.Add(Me.LblConfirmado)
        Me.pnlBody.Controls.Add(Me.grdPgtos)
        Me.pnlBody.Controls.Add(Me.Label15)
        Me.pnlBody.Controls.Add(Me.txtAcrescimo)
        Me.pnlBody.Controls.Add(Me.Label5)
        Me.pnlBody.Controls.Add(Me.txtDescontoRS)
        Me.pnlBody.Controls.Add(Me.Label4)
        Me.pnlBody.Controls.Add(Me.Label9)
        Me.pnlBody.Controls.Add(Me.Label6)
        Me.pnlBody.Controls.Add(Me.lblValorBruto)
        Me.pnlBody.Controls.Add(Me.pnlLinha)
        Me.pnlBody.Controls.Add(Me.Label3)
        Me.pnlBody.Controls.Add(Me.lblValorReceber)
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(870, 489)
        Me.pnlBody.TabIndex = 8
        '
        'lblDocOrigem
        '
        Me.lblDocOrigem.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblDocOrigem.AutoSize = True
        Me.lblDocOrigem.BackColor = System.Drawing.Color.Transparent
        Me.lblDocOrigem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocOrigem.ForeColor = System.Drawing.Color.DarkGray
        Me.lblDocOrigem.Location = New System.Drawing.Point(383, 20)
        Me.lblDocOrigem.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDocOrigem.Name = "lblDocOrigem"
        Me.lblDocOrigem.Size = New System.Drawing.Size(81, 15)
        Me.lblDocOrigem.TabIndex = 4687
        Me.lblDocOrigem.Text = ""
        Me.lblDocOrigem.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LblPrePagamento
        '
        Me.LblPrePagamento.AutoSize = True
        Me.LblPrePagamento.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrePagamento.ForeColor = System.Drawing.Color.SeaGreen
        Me.LblPrePagamento.Location = New System.Drawing.Point(362, 48)
        Me.LblPrePagamento.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblPrePagamento.Name = "LblPrePagamento"
        Me.LblPrePagamento.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.LblPrePagamento.Size = New System.Drawing.Size(129, 25)
        Me.LblPrePagamento.TabIndex = 4686
        Me.LblPrePagamento.Text = "Pré-pagamento"
        Me.LblPrePagamento.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTipoES
        '
        Me.lblTipoES.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTipoES.AutoSize = True
        Me.lblTipoES.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoES.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoES.ForeColor = System.Drawing.Color.DarkGray
        Me.lblTipoES.Location = New System.Drawing.Point(309, 20)
        Me.lblTipoES.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTipoES.Name = "lblTipoES"
        Me.lblTipoES.Size = New System.Drawing.Size(55, 15)
        Me.lblTipoES.TabIndex = 4685
        Me.lblTipoES.Text = "lblTipoES"
        Me.lblTipoES.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblTipoES.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.IconChar = FontAwesome.Sharp.IconChar.ArrowRotateLeft
        Me.btnCancel.IconColor = System.Drawing.Color.White
        Me.btnCancel.IconSize = 14
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(566, 143)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.PN_BorderRadius = 4
        Me.btnCancel.PN_BorderSize = 1
        Me.btnCancel.PN_Checked = False
        Me.btnCancel.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCancel.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCancel.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCancel.PN_IsCheck = False
        Me.btnCancel.PN_Style = "Warning"
        Me.btnCancel.Rotation = 0R
        Me.btnCancel.Size = New System.Drawing.Size(92, 24)
        Me.btnCancel.TabIndex = 4684
        Me.btnCancel.Text = "Cancelar"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnAutoFechar
        '
        Me.btnAutoFechar.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnAutoFechar.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnAutoFechar.FlatAppearance.BorderSize = 0
        Me.btnAutoFechar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnAutoFechar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnAutoFechar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoFechar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAutoFechar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoFechar.ForeColor = System.Drawing.Color.White
        Me.btnAutoFechar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnAutoFechar.IconColor = System.Drawing.Color.White
        Me.btnAutoFechar.IconSize = 18
        Me.btnAutoFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAutoFechar.Location = New System.Drawing.Point(670, 143)
        Me.btnAutoFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAutoFechar.Name = "btnAutoFechar"
        Me.btnAutoFechar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnAutoFechar.PN_BorderRadius = 4
        Me.btnAutoFechar.PN_BorderSize = 1
        Me.btnAutoFechar.PN_Checked = False
        Me.btnAutoFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAutoFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAutoFechar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAutoFechar.PN_IsCheck = False
        Me.btnAutoFechar.PN_Style = "Success"
        Me.btnAutoFechar.Rotation = 0R
        Me.btnAutoFechar.Size = New System.Drawing.Size(177, 24)
        Me.btnAutoFechar.TabIndex = 4683
        Me.btnAutoFechar.Text = "Confirma e encerra"
        Me.btnAutoFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAutoFechar.UseVisualStyleBackColor = False
        Me.btnAutoFechar.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(178, 146)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 4682
        Me.Label2.Text = "%   R$"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Label2.Visible = False
        '
        'PN_Text1
        '
        Me.PN_Text1.BackColor = System.Drawing.Color.Gainsboro
        Me.PN_Text1.Enabled = False
        Me.PN_Text1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_Text1.Location = New System.Drawing.Point(140, 142)
        Me.PN_Text1.Margin = New System.Windows.Forms.Padding(6)
        Me.PN_Text1.MaxLength = 32767
        Me.PN_Text1.MultiLineScroll = False
        Me.PN_Text1.Name = "PN_Text1"
        Me.PN_Text1.Password = False
        Me.PN_Text1.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.PN_Text1.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.PN_Text1.PNFormato = SolviVo.PN_Text.TextFormato.PInteiro
        Me.PN_Text1.ReadOnly2 = False
        Me.PN_Text1.Size = New System.Drawing.Size(37, 24)
        Me.PN_Text1.TabIndex = 4681
        Me.PN_Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PN_Text1.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(49, 60)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 15)
        Me.Label1.TabIndex = 4639
        Me.Label1.Text = "Valor Líquido"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblOrigPagamento
        '
        Me.lblOrigPagamento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblOrigPagamento.AutoSize = True
        Me.lblOrigPagamento.BackColor = System.Drawing.Color.Transparent
        Me.lblOrigPagamento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigPagamento.ForeColor = System.Drawing.Color.DarkGray
        Me.lblOrigPagamento.Location = New System.Drawing.Point(309, 50)
        Me.lblOrigPagamento.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblOrigPagamento.Name = "lblOrigPagamento"
        Me.lblOrigPagamento.Size = New System.Drawing.Size(104, 15)
        Me.lblOrigPagamento.TabIndex = 4680
        Me.lblOrigPagamento.Text = "lblOrigPagamento"
        Me.lblOrigPagamento.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblOrigPagamento.Visible = False
        '
        'lblValorLiquido
        '
        Me.lblValorLiquido.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblValorLiquido.BackColor = System.Drawing.Color.Transparent
        Me.lblValorLiquido.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorLiquido.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.lblValorLiquido.Location = New System.Drawing.Point(171, 53)
        Me.lblValorLiquido.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorLiquido.Name = "lblValorLiquido"
        Me.lblValorLiquido.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorLiquido.Size = New System.Drawing.Size(104, 26)
        Me.lblValorLiquido.TabIndex = 4638
        Me.lblValorLiquido.Text = "0,00"
        Me.lblValorLiquido.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblVendedor
        '
        Me.lblVendedor.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblVendedor.AutoSize = True
        Me.lblVendedor.BackColor = System.Drawing.Color.Transparent
        Me.lblVendedor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendedor.ForeColor = System.Drawing.Color.DarkGray
        Me.lblVendedor.Location = New System.Drawing.Point(309, 35)
        Me.lblVendedor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New System.Drawing.Size(70, 15)
        Me.lblVendedor.TabIndex = 4679
        Me.lblVendedor.Text = "lblVendedor"
        Me.lblVendedor.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblVendedor.Visible = False
        '
        'LblConfirmado
        '
        Me.LblConfirmado.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LblConfirmado.AutoSize = True
        Me.LblConfirmado.BackColor = System.Drawing.Color.Transparent
        Me.LblConfirmado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblConfirmado.ForeColor = System.Drawing.Color.DarkGray
        Me.LblConfirmado.Location = New System.Drawing.Point(214, 20)
        Me.LblConfirmado.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblConfirmado.Name = "LblConfirmado"
        Me.LblConfirmado.Size = New System.Drawing.Size(33, 15)
        Me.LblConfirmado.TabIndex = 4678
        Me.LblConfirmado.Text = "False"
        Me.LblConfirmado.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.LblConfirmado.Visible = False
        '
        'grdPgtos
        '
        Me.grdPgtos.AllowUserToAddRows = False
        Me.grdPgtos.AllowUserToOrderColumns = True
        Me.grdPgtos.AllowUserToResizeRows = False
        Me.grdPgtos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.grdPgtos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdPgtos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdPgtos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(93, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPgtos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdPgtos.ColumnHeadersHeight = 35
        Me.grdPgtos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdPgtos.ColumnHeadersVisible = False
        Me.grdPgtos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pTipo, Me.pDescricao, Me.pValor, Me.pcolXML, Me.pcolDescXML, Me.pValorBruto})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPgtos.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdPgtos.EnableHeadersVisualStyles = False
        Me.grdPgtos.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdPgtos.Location = New System.Drawing.Point(566, 53)
        Me.grdPgtos.MultiSelect = False
        Me.grdPgtos.Name = "grdPgtos"
        Me.grdPgtos.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPgtos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdPgtos.RowHeadersVisible = False
        Me.grdPgtos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.grdPgtos.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdPgtos.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPgtos.RowTemplate.Height = 28
        Me.grdPgtos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdPgtos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdPgtos.ShowEditingIcon = False
        Me.grdPgtos.Size = New System.Drawing.Size(281, 85)
        Me.grdPgtos.TabIndex = 4677
        '
        'pTipo
        '
        Me.pTipo.HeaderText = "Tipo"
        Me.pTipo.Name = "pTipo"
        Me.pTipo.ReadOnly = True
        Me.pTipo.Visible = False
        '
        'pDescricao
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.pDescricao.DefaultCellStyle = DataGridViewCellStyle5
        Me.pDescricao.HeaderText = "Descrição"
        Me.pDescricao.Name = "pDescricao"
        Me.pDescricao.ReadOnly = True
        Me.pDescricao.Width = 120
        '
        'pValor
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pValor.DefaultCellStyle = DataGridViewCellStyle6
        Me.pValor.HeaderText = "Valor"
        Me.pValor.Name = "pValor"
        Me.pValor.ReadOnly = True
        Me.pValor.Width = 120
        '
        'pcolXML
        '
        Me.pcolXML.HeaderText = "pcolXML"
        Me.pcolXML.Name = "pcolXML"
        Me.pcolXML.ReadOnly = True
        Me.pcolXML.Visible = False
        '
        'pcolDescXML
        '
        Me.pcolDescXML.HeaderText = "pcolDescXML"
        Me.pcolDescXML.Name = "pcolDescXML"
        Me.pcolDescXML.ReadOnly = True
        Me.pcolDescXML.Visible = False
        '
        'pValorBruto
        '
        Me.pValorBruto.HeaderText = "ValorBruto"
        Me.pValorBruto.Name = "pValorBruto"
        Me.pValorBruto.ReadOnly = True
        Me.pValorBruto.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(563, 35)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 15)
        Me.Label15.TabIndex = 4645
        Me.Label15.Text = "Valores recebidos"
        '
        'txtAcrescimo
        '
        Me.txtAcrescimo.BackColor = System.Drawing.Color.Gainsboro
        Me.txtAcrescimo.Enabled = False
        Me.txtAcrescimo.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcrescimo.Location = New System.Drawing.Point(217, 142)
        Me.txtAcrescimo.Margin = New System.Windows.Forms.Padding(6)
        Me.txtAcrescimo.MaxLength = 32767
        Me.txtAcrescimo.MultiLineScroll = False
        Me.txtAcrescimo.Name = "txtAcrescimo"
        Me.txtAcrescimo.Password = False
        Me.txtAcrescimo.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtAcrescimo.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtAcrescimo.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtAcrescimo.ReadOnly2 = False
        Me.txtAcrescimo.Size = New System.Drawing.Size(57, 24)
        Me.txtAcrescimo.TabIndex = 4644
        Me.txtAcrescimo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAcrescimo.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(62, 146)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 15)
        Me.Label5.TabIndex = 4643
        Me.Label5.Text = "Acréscimo"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Label5.Visible = False
        '
        'txtDescontoRS
        '
        Me.txtDescontoRS.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDescontoRS.Enabled = False
        Me.txtDescontoRS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescontoRS.Location = New System.Drawing.Point(217, 113)
        Me.txtDescontoRS.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDescontoRS.MaxLength = 32767
        Me.txtDescontoRS.MultiLineScroll = False
        Me.txtDescontoRS.Name = "txtDescontoRS"
        Me.txtDescontoRS.Password = False
        Me.txtDescontoRS.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDescontoRS.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDescontoRS.PNFormato = SolviVo.PN_Text.TextFormato.PMoeda
        Me.txtDescontoRS.ReadOnly2 = False
        Me.txtDescontoRS.Size = New System.Drawing.Size(57, 24)
        Me.txtDescontoRS.TabIndex = 4642
        Me.txtDescontoRS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDescontoRS.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(47, 117)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 4641
        Me.Label4.Text = "Descontos R$"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Label4.Visible = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(22, 15)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label9.Size = New System.Drawing.Size(201, 26)
        Me.Label9.TabIndex = 4637
        Me.Label9.Text = "Resumo da Operação"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(60, 88)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 15)
        Me.Label6.TabIndex = 4632
        Me.Label6.Text = "Valor Bruto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Label6.Visible = False
        '
        'lblValorBruto
        '
        Me.lblValorBruto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblValorBruto.BackColor = System.Drawing.Color.Transparent
        Me.lblValorBruto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorBruto.ForeColor = System.Drawing.Color.DimGray
        Me.lblValorBruto.Location = New System.Drawing.Point(171, 81)
        Me.lblValorBruto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValorBruto.Name = "lblValorBruto"
        Me.lblValorBruto.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblValorBruto.Size = New System.Drawing.Size(104, 26)
        Me.lblValorBruto.TabIndex = 4631
        Me.lblValorBruto.Text = "0,00"
        Me.lblValorBruto.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblValorBruto.Visible = False
        '
        'pnlLinha
        '
        Me.pnlLinha.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlLinha.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlLinha.Location = New System.Drawing.Point(0, 175)
        Me.pnlLinha.Name = "pnlLinha"
        Me.pnlLinha.Size = New System.Drawing.Size(870, 2)
        Me.pnlLinha.TabIndex = 4628
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(411, 109)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 15)
        Me.Label3.TabIndex = 4627
        Me.Label3.Text = "Valor a Receber"
        '
        'lblValorReceber
        '
        Me.lblValorReceber.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblValorReceber.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblValorReceber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        InitializeComponentPrazo()
        InitializeComponentOutrasFormas()
        InitializeComponentMenuLateral()
    End Sub

End Class
