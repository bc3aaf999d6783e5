Partial Class fTerminal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTerminal))
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblModoTeste = New System.Windows.Forms.Label()
        Me.lblNomeFantasiaLib = New System.Windows.Forms.Label()
        Me.btnProximoInicio = New SolviVo.PN_BtnFA()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCNPJ = New SolviVo.PN_Text()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnServidor = New SolviVo.PN_BtnFA()
        Me.lblProcessador = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnSalvaINI = New SolviVo.PN_BtnFA()
        Me.pnlMensagem = New System.Windows.Forms.Panel()
        Me.LblMensagem = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblMonitor = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblHD = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblMemoria = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblVersaoSO = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblKeyIni = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblNomeFantasia = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCNPJ = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBancoDados = New SolviVo.PN_Text()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtIPServer = New SolviVo.PN_Text()
        Me.lblTerminal = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.lblDescricao = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PN_BtnFA2 = New SolviVo.PN_BtnFA()
        Me.cboUnidade = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtObservacao = New SolviVo.PN_Text()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picLogoIcon = New System.Windows.Forms.PictureBox()
        Me.lblVencendo = New System.Windows.Forms.Label()
        Me.btnPagarDepois = New SolviVo.PN_BtnFA()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picPIX = New System.Windows.Forms.PictureBox()
        Me.btnPIX = New SolviVo.PN_BtnFA()
        Me.lblVencimento = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnAEncerrar = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAAvisos = New SolviVo.PN_BtnFA()
        Me.btnACadastro = New SolviVo.PN_BtnFA()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlMensagem.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picLogoIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPIX, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlTitulo.Size = New System.Drawing.Size(998, 58)
        Me.pnlTitulo.TabIndex = 3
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
        Me.lblTitulo.Size = New System.Drawing.Size(450, 58)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Identificação do Terminal"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.Microchip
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
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(808, 489)
        Me.pnlBody.TabIndex = 8
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnAEncerrar)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAAvisos)
        Me.pnlMenuL.Controls.Add(Me.btnACadastro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 491)
        Me.pnlMenuL.TabIndex = 10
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
        Me.btnTitMenuH.Size = New System.Drawing.Size(188, 42)
        Me.btnTitMenuH.TabIndex = 29
        Me.btnTitMenuH.Text = "Atalhos"
        Me.btnTitMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTitMenuH.UseVisualStyleBackColor = False
        Me.btnTitMenuH.Visible = False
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
        Me.pnlBorda.Size = New System.Drawing.Size(810, 491)
        Me.pnlBorda.TabIndex = 11
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage3)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 0)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(808, 489)
        Me.tabAbas.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.lblModoTeste)
        Me.TabPage1.Controls.Add(Me.lblNomeFantasiaLib)
        Me.TabPage1.Controls.Add(Me.btnProximoInicio)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtCNPJ)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(808, 474)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Liberação"
        '
        'lblModoTeste
        '
        Me.lblModoTeste.AutoSize = True
        Me.lblModoTeste.BackColor = System.Drawing.Color.Transparent
        Me.lblModoTeste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblModoTeste.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModoTeste.ForeColor = System.Drawing.Color.CadetBlue
        Me.lblModoTeste.Location = New System.Drawing.Point(9, 467)
        Me.lblModoTeste.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblModoTeste.Name = "lblModoTeste"
        Me.lblModoTeste.Size = New System.Drawing.Size(235, 17)
        Me.lblModoTeste.TabIndex = 4633
        Me.lblModoTeste.Text = "Entrar em modo Teste (Demonstração)"
        '
        'lblNomeFantasiaLib
        '
        Me.lblNomeFantasiaLib.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeFantasiaLib.ForeColor = System.Drawing.Color.Black
        Me.lblNomeFantasiaLib.Location = New System.Drawing.Point(152, 278)
        Me.lblNomeFantasiaLib.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNomeFantasiaLib.Name = "lblNomeFantasiaLib"
        Me.lblNomeFantasiaLib.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblNomeFantasiaLib.Size = New System.Drawing.Size(477, 37)
        Me.lblNomeFantasiaLib.TabIndex = 4632
        Me.lblNomeFantasiaLib.Text = "--"
        Me.lblNomeFantasiaLib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnProximoInicio
        '
        Me.btnProximoInicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnProximoInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProximoInicio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoInicio.FlatAppearance.BorderSize = 0
        Me.btnProximoInicio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnProximoInicio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnProximoInicio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProximoInicio.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProximoInicio.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProximoInicio.ForeColor = System.Drawing.Color.White
        Me.btnProximoInicio.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleRight
        Me.btnProximoInicio.IconColor = System.Drawing.Color.White
        Me.btnProximoInicio.IconSize = 24
        Me.btnProximoInicio.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProximoInicio.Location = New System.Drawing.Point(324, 356)
        Me.btnProximoInicio.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProximoInicio.Name = "btnProximoInicio"
        Me.btnProximoInicio.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnProximoInicio.PN_BorderRadius = 4
        Me.btnProximoInicio.PN_BorderSize = 1
        Me.btnProximoInicio.PN_Checked = False
        Me.btnProximoInicio.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnProximoInicio.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnProximoInicio.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnProximoInicio.PN_IsCheck = False
        Me.btnProximoInicio.PN_Style = Nothing
        Me.btnProximoInicio.Rotation = 0R
        Me.btnProximoInicio.Size = New System.Drawing.Size(132, 38)
        Me.btnProximoInicio.TabIndex = 1
        Me.btnProximoInicio.Text = "Próximo"
        Me.btnProximoInicio.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProximoInicio.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(112, 134)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label2.Size = New System.Drawing.Size(477, 47)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "Entre com o CNPJ de sua empresa (contratante do sistema)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(32, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label1.Size = New System.Drawing.Size(391, 47)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "Registro, liberação de terminal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(311, 213)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 15)
        Me.Label4.TabIndex = 176
        Me.Label4.Text = "CNPJ da Empresa"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCNPJ.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Location = New System.Drawing.Point(313, 230)
        Me.txtCNPJ.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCNPJ.MaxLength = 32767
        Me.txtCNPJ.MultiLineScroll = False
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Password = False
        Me.txtCNPJ.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCNPJ.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCNPJ.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCNPJ.Size = New System.Drawing.Size(155, 24)
        Me.txtCNPJ.TabIndex = 0
        Me.txtCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.btnServidor)
        Me.TabPage2.Controls.Add(Me.lblProcessador)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.btnSalvaINI)
        Me.TabPage2.Controls.Add(Me.pnlMensagem)
        Me.TabPage2.Controls.Add(Me.lblMonitor)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.lblHD)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.lblMemoria)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.lblVersaoSO)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.lblKeyIni)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.lblNomeFantasia)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.lblIP)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.lblCNPJ)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtBancoDados)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtIPServer)
        Me.TabPage2.Controls.Add(Me.lblTerminal)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.lblStatus)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(808, 493)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Terminal"
        '
        'btnServidor
        '
        Me.btnServidor.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnServidor.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnServidor.FlatAppearance.BorderSize = 0
        Me.btnServidor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnServidor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnServidor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnServidor.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnServidor.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServidor.ForeColor = System.Drawing.Color.White
        Me.btnServidor.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnServidor.IconColor = System.Drawing.Color.White
        Me.btnServidor.IconSize = 18
        Me.btnServidor.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnServidor.Location = New System.Drawing.Point(450, 212)
        Me.btnServidor.Margin = New System.Windows.Forms.Padding(0)
        Me.btnServidor.Name = "btnServidor"
        Me.btnServidor.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnServidor.PN_BorderRadius = 4
        Me.btnServidor.PN_BorderSize = 1
        Me.btnServidor.PN_Checked = False
        Me.btnServidor.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnServidor.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnServidor.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnServidor.PN_IsCheck = False
        Me.btnServidor.PN_Style = Nothing
        Me.btnServidor.Rotation = 0R
        Me.btnServidor.Size = New System.Drawing.Size(147, 34)
        Me.btnServidor.TabIndex = 4668
        Me.btnServidor.Text = "Instalar servidor"
        Me.btnServidor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnServidor.UseVisualStyleBackColor = False
        Me.btnServidor.Visible = False
        '
        'lblProcessador
        '
        Me.lblProcessador.AutoSize = True
        Me.lblProcessador.BackColor = System.Drawing.Color.Transparent
        Me.lblProcessador.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessador.ForeColor = System.Drawing.Color.Black
        Me.lblProcessador.Location = New System.Drawing.Point(145, 354)
        Me.lblProcessador.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblProcessador.Name = "lblProcessador"
        Me.lblProcessador.Size = New System.Drawing.Size(18, 17)
        Me.lblProcessador.TabIndex = 4667
        Me.lblProcessador.Text = "--"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(63, 355)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 15)
        Me.Label17.TabIndex = 4666
        Me.Label17.Text = "Processador :"
        '
        'btnSalvaINI
        '
        Me.btnSalvaINI.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnSalvaINI.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSalvaINI.FlatAppearance.BorderSize = 0
        Me.btnSalvaINI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnSalvaINI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnSalvaINI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalvaINI.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSalvaINI.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvaINI.ForeColor = System.Drawing.Color.White
        Me.btnSalvaINI.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnSalvaINI.IconColor = System.Drawing.Color.White
        Me.btnSalvaINI.IconSize = 18
        Me.btnSalvaINI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvaINI.Location = New System.Drawing.Point(617, 219)
        Me.btnSalvaINI.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalvaINI.Name = "btnSalvaINI"
        Me.btnSalvaINI.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnSalvaINI.PN_BorderRadius = 4
        Me.btnSalvaINI.PN_BorderSize = 1
        Me.btnSalvaINI.PN_Checked = False
        Me.btnSalvaINI.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSalvaINI.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSalvaINI.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnSalvaINI.PN_IsCheck = False
        Me.btnSalvaINI.PN_Style = Nothing
        Me.btnSalvaINI.Rotation = 0R
        Me.btnSalvaINI.Size = New System.Drawing.Size(99, 24)
        Me.btnSalvaINI.TabIndex = 4665
        Me.btnSalvaINI.Text = "Salvar"
        Me.btnSalvaINI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSalvaINI.UseVisualStyleBackColor = False
        Me.btnSalvaINI.Visible = False
        '
        'pnlMensagem
        '
        Me.pnlMensagem.Controls.Add(Me.LblMensagem)
        Me.pnlMensagem.Controls.Add(Me.Label27)
        Me.pnlMensagem.Location = New System.Drawing.Point(414, 249)
        Me.pnlMensagem.Name = "pnlMensagem"
        Me.pnlMensagem.Size = New System.Drawing.Size(388, 221)
        Me.pnlMensagem.TabIndex = 4664
        Me.pnlMensagem.Visible = False
        '
        'LblMensagem
        '
        Me.LblMensagem.BackColor = System.Drawing.Color.Transparent
        Me.LblMensagem.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblMensagem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMensagem.ForeColor = System.Drawing.Color.DarkRed
        Me.LblMensagem.Location = New System.Drawing.Point(0, 51)
        Me.LblMensagem.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblMensagem.Name = "LblMensagem"
        Me.LblMensagem.Padding = New System.Windows.Forms.Padding(5)
        Me.LblMensagem.Size = New System.Drawing.Size(388, 170)
        Me.LblMensagem.TabIndex = 4654
        Me.LblMensagem.Text = "-"
        Me.LblMensagem.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(5, 17)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label27.Size = New System.Drawing.Size(94, 25)
        Me.Label27.TabIndex = 4652
        Me.Label27.Text = "Mensagem"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblMonitor
        '
        Me.lblMonitor.AutoSize = True
        Me.lblMonitor.BackColor = System.Drawing.Color.Transparent
        Me.lblMonitor.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitor.ForeColor = System.Drawing.Color.Black
        Me.lblMonitor.Location = New System.Drawing.Point(145, 432)
        Me.lblMonitor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMonitor.Name = "lblMonitor"
        Me.lblMonitor.Size = New System.Drawing.Size(18, 17)
        Me.lblMonitor.TabIndex = 4663
        Me.lblMonitor.Text = "--"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(84, 433)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 15)
        Me.Label26.TabIndex = 4662
        Me.Label26.Text = "Monitor :"
        '
        'lblHD
        '
        Me.lblHD.AutoSize = True
        Me.lblHD.BackColor = System.Drawing.Color.Transparent
        Me.lblHD.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHD.ForeColor = System.Drawing.Color.Black
        Me.lblHD.Location = New System.Drawing.Point(145, 406)
        Me.lblHD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblHD.Name = "lblHD"
        Me.lblHD.Size = New System.Drawing.Size(18, 17)
        Me.lblHD.TabIndex = 4661
        Me.lblHD.Text = "--"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(73, 407)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 15)
        Me.Label24.TabIndex = 4660
        Me.Label24.Text = "Disco livre :"
        '
        'lblMemoria
        '
        Me.lblMemoria.AutoSize = True
        Me.lblMemoria.BackColor = System.Drawing.Color.Transparent
        Me.lblMemoria.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemoria.ForeColor = System.Drawing.Color.Black
        Me.lblMemoria.Location = New System.Drawing.Point(145, 380)
        Me.lblMemoria.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMemoria.Name = "lblMemoria"
        Me.lblMemoria.Size = New System.Drawing.Size(18, 17)
        Me.lblMemoria.TabIndex = 4659
        Me.lblMemoria.Text = "--"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(79, 381)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 15)
        Me.Label22.TabIndex = 4658
        Me.Label22.Text = "Memória :"
        '
        'lblVersaoSO
        '
        Me.lblVersaoSO.AutoSize = True
        Me.lblVersaoSO.BackColor = System.Drawing.Color.Transparent
        Me.lblVersaoSO.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersaoSO.ForeColor = System.Drawing.Color.Black
        Me.lblVersaoSO.Location = New System.Drawing.Point(145, 328)
        Me.lblVersaoSO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVersaoSO.Name = "lblVersaoSO"
        Me.lblVersaoSO.Size = New System.Drawing.Size(18, 17)
        Me.lblVersaoSO.TabIndex = 4657
        Me.lblVersaoSO.Text = "--"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(69, 329)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 15)
        Me.Label20.TabIndex = 4656
        Me.Label20.Text = "Versão S.O. :"
        '
        'lblKeyIni
        '
        Me.lblKeyIni.BackColor = System.Drawing.Color.Transparent
        Me.lblKeyIni.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyIni.ForeColor = System.Drawing.Color.Black
        Me.lblKeyIni.Location = New System.Drawing.Point(142, 199)
        Me.lblKeyIni.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblKeyIni.Name = "lblKeyIni"
        Me.lblKeyIni.Size = New System.Drawing.Size(267, 20)
        Me.lblKeyIni.TabIndex = 4655
        Me.lblKeyIni.Text = "000000000000"
        Me.lblKeyIni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(88, 200)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 15)
        Me.Label19.TabIndex = 4654
        Me.Label19.Text = "KEY ini :"
        '
        'lblNomeFantasia
        '
        Me.lblNomeFantasia.AutoSize = True
        Me.lblNomeFantasia.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeFantasia.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeFantasia.ForeColor = System.Drawing.Color.Black
        Me.lblNomeFantasia.Location = New System.Drawing.Point(142, 170)
        Me.lblNomeFantasia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNomeFantasia.Name = "lblNomeFantasia"
        Me.lblNomeFantasia.Size = New System.Drawing.Size(21, 20)
        Me.lblNomeFantasia.TabIndex = 4653
        Me.lblNomeFantasia.Text = "--"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(69, 266)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label11.Size = New System.Drawing.Size(160, 25)
        Me.Label11.TabIndex = 4651
        Me.Label11.Text = "Informações deste PC"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.BackColor = System.Drawing.Color.Transparent
        Me.lblIP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.ForeColor = System.Drawing.Color.Black
        Me.lblIP.Location = New System.Drawing.Point(145, 302)
        Me.lblIP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(101, 17)
        Me.lblIP.TabIndex = 4650
        Me.lblIP.Text = "000.000.000.000"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(86, 303)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 15)
        Me.Label15.TabIndex = 4649
        Me.Label15.Text = "IP Local :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(419, 113)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label14.Size = New System.Drawing.Size(69, 25)
        Me.Label14.TabIndex = 4648
        Me.Label14.Text = "Servidor"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(69, 113)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label13.Size = New System.Drawing.Size(68, 25)
        Me.Label13.TabIndex = 4647
        Me.Label13.Text = "Registro"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCNPJ
        '
        Me.lblCNPJ.AutoSize = True
        Me.lblCNPJ.BackColor = System.Drawing.Color.Transparent
        Me.lblCNPJ.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCNPJ.ForeColor = System.Drawing.Color.Black
        Me.lblCNPJ.Location = New System.Drawing.Point(142, 149)
        Me.lblCNPJ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCNPJ.Name = "lblCNPJ"
        Me.lblCNPJ.Size = New System.Drawing.Size(101, 17)
        Me.lblCNPJ.TabIndex = 4644
        Me.lblCNPJ.Text = "000.000.000.000"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(100, 150)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 15)
        Me.Label9.TabIndex = 4643
        Me.Label9.Text = "CNPJ :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(500, 180)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 15)
        Me.Label8.TabIndex = 4642
        Me.Label8.Text = "Banco de dados :"
        '
        'txtBancoDados
        '
        Me.txtBancoDados.BackColor = System.Drawing.Color.Gainsboro
        Me.txtBancoDados.Enabled = False
        Me.txtBancoDados.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBancoDados.Location = New System.Drawing.Point(605, 176)
        Me.txtBancoDados.Margin = New System.Windows.Forms.Padding(6)
        Me.txtBancoDados.MaxLength = 32767
        Me.txtBancoDados.MultiLineScroll = False
        Me.txtBancoDados.Name = "txtBancoDados"
        Me.txtBancoDados.Password = False
        Me.txtBancoDados.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtBancoDados.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtBancoDados.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtBancoDados.Size = New System.Drawing.Size(123, 24)
        Me.txtBancoDados.TabIndex = 4641
        Me.txtBancoDados.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(458, 150)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 15)
        Me.Label7.TabIndex = 4640
        Me.Label7.Text = "IP ou Nome do Servidor :"
        '
        'txtIPServer
        '
        Me.txtIPServer.BackColor = System.Drawing.Color.Gainsboro
        Me.txtIPServer.Enabled = False
        Me.txtIPServer.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPServer.Location = New System.Drawing.Point(605, 146)
        Me.txtIPServer.Margin = New System.Windows.Forms.Padding(6)
        Me.txtIPServer.MaxLength = 32767
        Me.txtIPServer.MultiLineScroll = False
        Me.txtIPServer.Name = "txtIPServer"
        Me.txtIPServer.Password = False
        Me.txtIPServer.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtIPServer.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtIPServer.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtIPServer.Size = New System.Drawing.Size(123, 24)
        Me.txtIPServer.TabIndex = 4639
        Me.txtIPServer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTerminal
        '
        Me.lblTerminal.Font = New System.Drawing.Font("Segoe UI Semibold", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerminal.ForeColor = System.Drawing.Color.Black
        Me.lblTerminal.Location = New System.Drawing.Point(686, 57)
        Me.lblTerminal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblTerminal.Size = New System.Drawing.Size(68, 37)
        Me.lblTerminal.TabIndex = 4638
        Me.lblTerminal.Text = "000"
        Me.lblTerminal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(608, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Label5.Size = New System.Drawing.Size(75, 25)
        Me.Label5.TabIndex = 4636
        Me.Label5.Text = "Número :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(32, 32)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.lblStatus.Size = New System.Drawing.Size(540, 47)
        Me.lblStatus.TabIndex = 4635
        Me.lblStatus.Text = "Terminal"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.lblSite)
        Me.TabPage3.Controls.Add(Me.lblDescricao)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.picLogoIcon)
        Me.TabPage3.Controls.Add(Me.lblVencendo)
        Me.TabPage3.Controls.Add(Me.btnPagarDepois)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.picPIX)
        Me.TabPage3.Controls.Add(Me.btnPIX)
        Me.TabPage3.Controls.Add(Me.lblVencimento)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(808, 474)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "PIX"
        '
        'lblSite
        '
        Me.lblSite.AutoSize = True
        Me.lblSite.BackColor = System.Drawing.Color.Transparent
        Me.lblSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSite.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblSite.Location = New System.Drawing.Point(209, 447)
        Me.lblSite.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(114, 17)
        Me.lblSite.TabIndex = 4605
        Me.lblSite.Text = "Visualizar contas..."
        '
        'lblDescricao
        '
        Me.lblDescricao.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblDescricao.BackColor = System.Drawing.Color.Transparent
        Me.lblDescricao.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescricao.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblDescricao.Location = New System.Drawing.Point(346, 107)
        Me.lblDescricao.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDescricao.Name = "lblDescricao"
        Me.lblDescricao.Size = New System.Drawing.Size(263, 17)
        Me.lblDescricao.TabIndex = 4604
        Me.lblDescricao.Text = "--"
        Me.lblDescricao.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PN_BtnFA2)
        Me.Panel1.Controls.Add(Me.cboUnidade)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtObservacao)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(94, 226)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(188, 123)
        Me.Panel1.TabIndex = 4601
        Me.Panel1.Visible = False
        '
        'PN_BtnFA2
        '
        Me.PN_BtnFA2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PN_BtnFA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA2.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA2.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA2.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA2.IconChar = FontAwesome.Sharp.IconChar.Recycle
        Me.PN_BtnFA2.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA2.IconSize = 24
        Me.PN_BtnFA2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA2.Location = New System.Drawing.Point(62, 14)
        Me.PN_BtnFA2.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA2.Name = "PN_BtnFA2"
        Me.PN_BtnFA2.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA2.PN_BorderRadius = 4
        Me.PN_BtnFA2.PN_BorderSize = 1
        Me.PN_BtnFA2.PN_Checked = False
        Me.PN_BtnFA2.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA2.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA2.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA2.PN_IsCheck = False
        Me.PN_BtnFA2.PN_Style = Nothing
        Me.PN_BtnFA2.Rotation = 0R
        Me.PN_BtnFA2.Size = New System.Drawing.Size(132, 38)
        Me.PN_BtnFA2.TabIndex = 4596
        Me.PN_BtnFA2.Text = "Já paguei"
        Me.PN_BtnFA2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA2.UseVisualStyleBackColor = False
        Me.PN_BtnFA2.Visible = False
        '
        'cboUnidade
        '
        Me.cboUnidade.BackColor = System.Drawing.Color.White
        Me.cboUnidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnidade.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboUnidade.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUnidade.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboUnidade.FormattingEnabled = True
        Me.cboUnidade.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07"})
        Me.cboUnidade.Location = New System.Drawing.Point(144, 164)
        Me.cboUnidade.Margin = New System.Windows.Forms.Padding(2)
        Me.cboUnidade.Name = "cboUnidade"
        Me.cboUnidade.Size = New System.Drawing.Size(51, 25)
        Me.cboUnidade.TabIndex = 4597
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(2, 14)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 15)
        Me.Label18.TabIndex = 4600
        Me.Label18.Text = "Observação"
        '
        'txtObservacao
        '
        Me.txtObservacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtObservacao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacao.Location = New System.Drawing.Point(5, 30)
        Me.txtObservacao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtObservacao.MaxLength = 32767
        Me.txtObservacao.MultiLineScroll = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.Password = False
        Me.txtObservacao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtObservacao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtObservacao.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtObservacao.Size = New System.Drawing.Size(220, 112)
        Me.txtObservacao.TabIndex = 4599
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(2, 173)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 15)
        Me.Label16.TabIndex = 4598
        Me.Label16.Text = "Lembrar novamente em       ------       dias"
        '
        'picLogoIcon
        '
        Me.picLogoIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picLogoIcon.Dock = System.Windows.Forms.DockStyle.Left
        Me.picLogoIcon.Location = New System.Drawing.Point(0, 0)
        Me.picLogoIcon.Name = "picLogoIcon"
        Me.picLogoIcon.Size = New System.Drawing.Size(197, 474)
        Me.picLogoIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogoIcon.TabIndex = 4603
        Me.picLogoIcon.TabStop = False
        '
        'lblVencendo
        '
        Me.lblVencendo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblVencendo.BackColor = System.Drawing.Color.Transparent
        Me.lblVencendo.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVencendo.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.lblVencendo.Location = New System.Drawing.Point(457, 31)
        Me.lblVencendo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVencendo.Name = "lblVencendo"
        Me.lblVencendo.Size = New System.Drawing.Size(214, 38)
        Me.lblVencendo.TabIndex = 4602
        Me.lblVencendo.Text = "Vencendo hoje"
        Me.lblVencendo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPagarDepois
        '
        Me.btnPagarDepois.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPagarDepois.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPagarDepois.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnPagarDepois.FlatAppearance.BorderSize = 0
        Me.btnPagarDepois.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnPagarDepois.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnPagarDepois.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPagarDepois.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnPagarDepois.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPagarDepois.ForeColor = System.Drawing.Color.White
        Me.btnPagarDepois.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.btnPagarDepois.IconColor = System.Drawing.Color.White
        Me.btnPagarDepois.IconSize = 24
        Me.btnPagarDepois.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPagarDepois.Location = New System.Drawing.Point(389, 426)
        Me.btnPagarDepois.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPagarDepois.Name = "btnPagarDepois"
        Me.btnPagarDepois.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnPagarDepois.PN_BorderRadius = 4
        Me.btnPagarDepois.PN_BorderSize = 1
        Me.btnPagarDepois.PN_Checked = False
        Me.btnPagarDepois.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnPagarDepois.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnPagarDepois.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnPagarDepois.PN_IsCheck = False
        Me.btnPagarDepois.PN_Style = Nothing
        Me.btnPagarDepois.Rotation = 0R
        Me.btnPagarDepois.Size = New System.Drawing.Size(220, 38)
        Me.btnPagarDepois.TabIndex = 4595
        Me.btnPagarDepois.Text = "Vou pagar depois"
        Me.btnPagarDepois.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPagarDepois.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(286, 42)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 21)
        Me.Label3.TabIndex = 4594
        Me.Label3.Text = "Pagamento do sistema"
        '
        'picPIX
        '
        Me.picPIX.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.picPIX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPIX.Location = New System.Drawing.Point(389, 186)
        Me.picPIX.Name = "picPIX"
        Me.picPIX.Size = New System.Drawing.Size(220, 220)
        Me.picPIX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picPIX.TabIndex = 4593
        Me.picPIX.TabStop = False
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
        Me.btnPIX.IconChar = FontAwesome.Sharp.IconChar.Recycle
        Me.btnPIX.IconColor = System.Drawing.Color.White
        Me.btnPIX.IconSize = 24
        Me.btnPIX.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPIX.Location = New System.Drawing.Point(427, 135)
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
        Me.btnPIX.TabIndex = 4592
        Me.btnPIX.Text = "Gerar PIX"
        Me.btnPIX.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPIX.UseVisualStyleBackColor = False
        '
        'lblVencimento
        '
        Me.lblVencimento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblVencimento.AutoSize = True
        Me.lblVencimento.BackColor = System.Drawing.Color.Transparent
        Me.lblVencimento.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVencimento.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblVencimento.Location = New System.Drawing.Point(502, 75)
        Me.lblVencimento.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVencimento.Name = "lblVencimento"
        Me.lblVencimento.Size = New System.Drawing.Size(117, 30)
        Me.lblVencimento.TabIndex = 4591
        Me.lblVencimento.Text = "00/00/0000"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(343, 87)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 15)
        Me.Label10.TabIndex = 4590
        Me.Label10.Text = "Seu próximo vencimento é :"
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(808, 493)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Avisos"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnAEncerrar
        '
        Me.btnAEncerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnAEncerrar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAEncerrar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEncerrar.FlatAppearance.BorderSize = 0
        Me.btnAEncerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAEncerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEncerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAEncerrar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAEncerrar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAEncerrar.ForeColor = System.Drawing.Color.White
        Me.btnAEncerrar.IconChar = FontAwesome.Sharp.IconChar.SignOutAlt
        Me.btnAEncerrar.IconColor = System.Drawing.Color.White
        Me.btnAEncerrar.IconSize = 24
        Me.btnAEncerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEncerrar.Location = New System.Drawing.Point(0, 110)
        Me.btnAEncerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAEncerrar.Name = "btnAEncerrar"
        Me.btnAEncerrar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAEncerrar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAEncerrar.PN_BorderRadius = 0
        Me.btnAEncerrar.PN_BorderSize = 0
        Me.btnAEncerrar.PN_Checked = False
        Me.btnAEncerrar.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEncerrar.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAEncerrar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAEncerrar.PN_IsCheck = True
        Me.btnAEncerrar.PN_Style = Nothing
        Me.btnAEncerrar.Rotation = 0R
        Me.btnAEncerrar.Size = New System.Drawing.Size(188, 34)
        Me.btnAEncerrar.TabIndex = 30
        Me.btnAEncerrar.Text = "Fechar o sistema"
        Me.btnAEncerrar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAEncerrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAEncerrar.UseVisualStyleBackColor = False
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
        'btnAAvisos
        '
        Me.btnAAvisos.BackColor = System.Drawing.Color.Transparent
        Me.btnAAvisos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAAvisos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAAvisos.FlatAppearance.BorderSize = 0
        Me.btnAAvisos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAAvisos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAAvisos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAAvisos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAAvisos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAAvisos.ForeColor = System.Drawing.Color.White
        Me.btnAAvisos.IconChar = FontAwesome.Sharp.IconChar.Bell
        Me.btnAAvisos.IconColor = System.Drawing.Color.White
        Me.btnAAvisos.IconSize = 24
        Me.btnAAvisos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAAvisos.Location = New System.Drawing.Point(0, 76)
        Me.btnAAvisos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAAvisos.Name = "btnAAvisos"
        Me.btnAAvisos.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAAvisos.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAAvisos.PN_BorderRadius = 0
        Me.btnAAvisos.PN_BorderSize = 0
        Me.btnAAvisos.PN_Checked = False
        Me.btnAAvisos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAAvisos.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAAvisos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAAvisos.PN_IsCheck = True
        Me.btnAAvisos.PN_Style = Nothing
        Me.btnAAvisos.Rotation = 0R
        Me.btnAAvisos.Size = New System.Drawing.Size(188, 34)
        Me.btnAAvisos.TabIndex = 10
        Me.btnAAvisos.Text = "Avisos"
        Me.btnAAvisos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAAvisos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAAvisos.UseVisualStyleBackColor = False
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
        Me.btnACadastro.Text = "Registro"
        Me.btnACadastro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnACadastro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnACadastro.UseVisualStyleBackColor = False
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
        Me.btnMenuH.Location = New System.Drawing.Point(785, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(826, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(866, 0)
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
        Me.btnMax.Location = New System.Drawing.Point(908, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(944, 0)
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
        'fTerminal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 549)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fTerminal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.TopMost = True
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.pnlMensagem.ResumeLayout(False)
        Me.pnlMensagem.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picLogoIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPIX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
