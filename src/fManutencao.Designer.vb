Partial Class fManutencao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fManutencao))
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.btnFlutuar = New SolviVo.PN_BtnFA()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.tabAbas = New SolviVo.PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnVerificaTabelas = New SolviVo.PN_BtnFA()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PN_Tab1 = New SolviVo.PN_Tab()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PN_BtnFA19 = New SolviVo.PN_BtnFA()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PN_BtnFA8 = New SolviVo.PN_BtnFA()
        Me.txtMySql = New SolviVo.PN_Text()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PN_BtnFA6 = New SolviVo.PN_BtnFA()
        Me.btnCodProdutos = New SolviVo.PN_BtnFA()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PN_BtnFA9 = New SolviVo.PN_BtnFA()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PN_BtnFA3 = New SolviVo.PN_BtnFA()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnImpContasRP = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA2 = New SolviVo.PN_BtnFA()
        Me.btnImpClientes = New SolviVo.PN_BtnFA()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCodClientes = New SolviVo.PN_BtnFA()
        Me.LblSenha = New System.Windows.Forms.Label()
        Me.chkTecnico = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PN_BtnFA5 = New SolviVo.PN_BtnFA()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PN_BtnFA12 = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA11 = New SolviVo.PN_BtnFA()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PN_BtnFA4 = New SolviVo.PN_BtnFA()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnMigReceber = New SolviVo.PN_BtnFA()
        Me.PN_BtnFA7 = New SolviVo.PN_BtnFA()
        Me.btnCtaPagar = New SolviVo.PN_BtnFA()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtCodigoCliente = New SolviVo.PN_Text()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PN_BtnFA1 = New SolviVo.PN_BtnFA()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PN_BtnFA20 = New SolviVo.PN_BtnFA()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PN_BtnFA18 = New SolviVo.PN_BtnFA()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PN_BtnFA17 = New SolviVo.PN_BtnFA()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PN_BtnFA16 = New SolviVo.PN_BtnFA()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PN_BtnFA15 = New SolviVo.PN_BtnFA()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PN_BtnFA14 = New SolviVo.PN_BtnFA()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PN_BtnFA13 = New SolviVo.PN_BtnFA()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PN_BtnFA10 = New SolviVo.PN_BtnFA()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblSite = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmdExcel = New SolviVo.PN_BtnFA()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnImpExecl1 = New SolviVo.PN_BtnFA()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCSVContaPagar = New SolviVo.PN_BtnFA()
        Me.pnlStatus = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.txtSenha = New SolviVo.PN_Text()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAVendas = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnImportar = New SolviVo.PN_BtnFA()
        Me.btnMFechar = New SolviVo.PN_BtnFA()
        Me.btnAMigracao = New SolviVo.PN_BtnFA()
        Me.btnAReparacao = New SolviVo.PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.chkCBarras = New System.Windows.Forms.CheckBox()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.PN_Tab1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlTitulo.Controls.Add(Me.Label5)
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1188, 58)
        Me.pnlTitulo.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(440, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 15)
        Me.Label5.TabIndex = 4587
        Me.Label5.Text = "Uso da veltatia, geral todos sistemas"
        Me.Label5.Visible = False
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
        Me.btnMenuH.Location = New System.Drawing.Point(975, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(1016, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(1056, 0)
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
        Me.lblTitulo.Size = New System.Drawing.Size(364, 49)
        Me.lblTitulo.TabIndex = 4
        Me.lblTitulo.Text = "Manutenção do Sistema"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.Wrench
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
        Me.btnMax.Location = New System.Drawing.Point(1098, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1134, 0)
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
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Controls.Add(Me.pnlStatus)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(188, 58)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBody.Size = New System.Drawing.Size(1000, 505)
        Me.pnlBody.TabIndex = 11
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Controls.Add(Me.TabPage5)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(1, 1)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(998, 441)
        Me.tabAbas.TabIndex = 208
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.btnVerificaTabelas)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(998, 426)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGray
        Me.Label24.Location = New System.Drawing.Point(95, 128)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 15)
        Me.Label24.TabIndex = 4599
        Me.Label24.Text = "Verifica dados tabelas"
        '
        'btnVerificaTabelas
        '
        Me.btnVerificaTabelas.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVerificaTabelas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVerificaTabelas.FlatAppearance.BorderSize = 0
        Me.btnVerificaTabelas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVerificaTabelas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnVerificaTabelas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerificaTabelas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVerificaTabelas.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerificaTabelas.ForeColor = System.Drawing.Color.White
        Me.btnVerificaTabelas.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnVerificaTabelas.IconColor = System.Drawing.Color.White
        Me.btnVerificaTabelas.IconSize = 24
        Me.btnVerificaTabelas.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVerificaTabelas.Location = New System.Drawing.Point(61, 113)
        Me.btnVerificaTabelas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVerificaTabelas.Name = "btnVerificaTabelas"
        Me.btnVerificaTabelas.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVerificaTabelas.PN_BorderRadius = 4
        Me.btnVerificaTabelas.PN_BorderSize = 1
        Me.btnVerificaTabelas.PN_Checked = False
        Me.btnVerificaTabelas.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVerificaTabelas.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVerificaTabelas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVerificaTabelas.PN_IsCheck = False
        Me.btnVerificaTabelas.PN_Style = Nothing
        Me.btnVerificaTabelas.Rotation = 0R
        Me.btnVerificaTabelas.Size = New System.Drawing.Size(32, 30)
        Me.btnVerificaTabelas.TabIndex = 4598
        Me.btnVerificaTabelas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVerificaTabelas.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.PN_Tab1)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(998, 426)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'PN_Tab1
        '
        Me.PN_Tab1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.PN_Tab1.Controls.Add(Me.TabPage3)
        Me.PN_Tab1.Controls.Add(Me.TabPage4)
        Me.PN_Tab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PN_Tab1.ItemSize = New System.Drawing.Size(20, 20)
        Me.PN_Tab1.Location = New System.Drawing.Point(0, 0)
        Me.PN_Tab1.Name = "PN_Tab1"
        Me.PN_Tab1.PN_MostraAbas = True
        Me.PN_Tab1.SelectedIndex = 0
        Me.PN_Tab1.Size = New System.Drawing.Size(998, 426)
        Me.PN_Tab1.TabIndex = 209
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.chkCBarras)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.PN_BtnFA19)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.PN_BtnFA8)
        Me.TabPage3.Controls.Add(Me.txtMySql)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.PN_BtnFA6)
        Me.TabPage3.Controls.Add(Me.btnCodProdutos)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.PN_BtnFA9)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.PN_BtnFA3)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.btnImpContasRP)
        Me.TabPage3.Controls.Add(Me.PN_BtnFA2)
        Me.TabPage3.Controls.Add(Me.btnImpClientes)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.btnCodClientes)
        Me.TabPage3.Controls.Add(Me.LblSenha)
        Me.TabPage3.Controls.Add(Me.chkTecnico)
        Me.TabPage3.Location = New System.Drawing.Point(0, -4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(998, 411)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "TabPage3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.Location = New System.Drawing.Point(699, 219)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 20)
        Me.Label39.TabIndex = 4624
        Me.Label39.Text = "Outros"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkGray
        Me.Label36.Location = New System.Drawing.Point(759, 258)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(67, 15)
        Me.Label36.TabIndex = 4620
        Me.Label36.Text = "_pvendaC/I"
        '
        'PN_BtnFA19
        '
        Me.PN_BtnFA19.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA19.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA19.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA19.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA19.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA19.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA19.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA19.IconSize = 24
        Me.PN_BtnFA19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA19.Location = New System.Drawing.Point(720, 252)
        Me.PN_BtnFA19.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA19.Name = "PN_BtnFA19"
        Me.PN_BtnFA19.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA19.PN_BorderRadius = 4
        Me.PN_BtnFA19.PN_BorderSize = 1
        Me.PN_BtnFA19.PN_Checked = False
        Me.PN_BtnFA19.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA19.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA19.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA19.PN_IsCheck = False
        Me.PN_BtnFA19.PN_Style = Nothing
        Me.PN_BtnFA19.Rotation = 0R
        Me.PN_BtnFA19.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA19.TabIndex = 4619
        Me.PN_BtnFA19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA19.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.Location = New System.Drawing.Point(699, 91)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(201, 20)
        Me.Label34.TabIndex = 4618
        Me.Label34.Text = "Segunda opção (não utilizar)"
        '
        'PN_BtnFA8
        '
        Me.PN_BtnFA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA8.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA8.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA8.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA8.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA8.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA8.IconSize = 24
        Me.PN_BtnFA8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA8.Location = New System.Drawing.Point(472, 336)
        Me.PN_BtnFA8.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA8.Name = "PN_BtnFA8"
        Me.PN_BtnFA8.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA8.PN_BorderRadius = 4
        Me.PN_BtnFA8.PN_BorderSize = 1
        Me.PN_BtnFA8.PN_Checked = False
        Me.PN_BtnFA8.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA8.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA8.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA8.PN_IsCheck = False
        Me.PN_BtnFA8.PN_Style = Nothing
        Me.PN_BtnFA8.Rotation = 0R
        Me.PN_BtnFA8.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA8.TabIndex = 4615
        Me.PN_BtnFA8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA8.UseVisualStyleBackColor = False
        '
        'txtMySql
        '
        Me.txtMySql.BackColor = System.Drawing.Color.Gainsboro
        Me.txtMySql.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySql.Location = New System.Drawing.Point(51, 342)
        Me.txtMySql.Margin = New System.Windows.Forms.Padding(6)
        Me.txtMySql.MaxLength = 32767
        Me.txtMySql.MultiLineScroll = False
        Me.txtMySql.Name = "txtMySql"
        Me.txtMySql.Password = False
        Me.txtMySql.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtMySql.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtMySql.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtMySql.ReadOnly2 = False
        Me.txtMySql.Size = New System.Drawing.Size(408, 24)
        Me.txtMySql.TabIndex = 4614
        Me.txtMySql.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(302, 181)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(202, 15)
        Me.Label19.TabIndex = 4613
        Me.Label19.Text = "** Produtos corrigir GrupoZ x IdICMS"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(302, 163)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(163, 15)
        Me.Label18.TabIndex = 4612
        Me.Label18.Text = "** Produtos corrigir cód. x IDs"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(759, 128)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(204, 15)
        Me.Label25.TabIndex = 4617
        Me.Label25.Text = "Clientes, altera ID baseado no Codigo"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(306, 243)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(190, 15)
        Me.Label14.TabIndex = 4605
        Me.Label14.Text = "Altera os Códigos baseado nas ID's"
        '
        'PN_BtnFA6
        '
        Me.PN_BtnFA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA6.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA6.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA6.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA6.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA6.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA6.IconSize = 24
        Me.PN_BtnFA6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA6.Location = New System.Drawing.Point(305, 213)
        Me.PN_BtnFA6.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA6.Name = "PN_BtnFA6"
        Me.PN_BtnFA6.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA6.PN_BorderRadius = 4
        Me.PN_BtnFA6.PN_BorderSize = 1
        Me.PN_BtnFA6.PN_Checked = False
        Me.PN_BtnFA6.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA6.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA6.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA6.PN_IsCheck = False
        Me.PN_BtnFA6.PN_Style = Nothing
        Me.PN_BtnFA6.Rotation = 0R
        Me.PN_BtnFA6.Size = New System.Drawing.Size(191, 30)
        Me.PN_BtnFA6.TabIndex = 4604
        Me.PN_BtnFA6.Text = "Cód. Produtos"
        Me.PN_BtnFA6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA6.UseVisualStyleBackColor = False
        '
        'btnCodProdutos
        '
        Me.btnCodProdutos.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCodProdutos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCodProdutos.FlatAppearance.BorderSize = 0
        Me.btnCodProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCodProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnCodProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCodProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCodProdutos.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCodProdutos.ForeColor = System.Drawing.Color.White
        Me.btnCodProdutos.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnCodProdutos.IconColor = System.Drawing.Color.White
        Me.btnCodProdutos.IconSize = 24
        Me.btnCodProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCodProdutos.Location = New System.Drawing.Point(720, 166)
        Me.btnCodProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCodProdutos.Name = "btnCodProdutos"
        Me.btnCodProdutos.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCodProdutos.PN_BorderRadius = 4
        Me.btnCodProdutos.PN_BorderSize = 1
        Me.btnCodProdutos.PN_Checked = False
        Me.btnCodProdutos.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCodProdutos.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCodProdutos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCodProdutos.PN_IsCheck = False
        Me.btnCodProdutos.PN_Style = Nothing
        Me.btnCodProdutos.Rotation = 0R
        Me.btnCodProdutos.Size = New System.Drawing.Size(32, 30)
        Me.btnCodProdutos.TabIndex = 4589
        Me.btnCodProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCodProdutos.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(760, 175)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 15)
        Me.Label3.TabIndex = 4590
        Me.Label3.Text = "Produtos, altera ID baseado no código"
        '
        'PN_BtnFA9
        '
        Me.PN_BtnFA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA9.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA9.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA9.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA9.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA9.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA9.IconSize = 24
        Me.PN_BtnFA9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA9.Location = New System.Drawing.Point(720, 122)
        Me.PN_BtnFA9.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA9.Name = "PN_BtnFA9"
        Me.PN_BtnFA9.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA9.PN_BorderRadius = 4
        Me.PN_BtnFA9.PN_BorderSize = 1
        Me.PN_BtnFA9.PN_Checked = False
        Me.PN_BtnFA9.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA9.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA9.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA9.PN_IsCheck = False
        Me.PN_BtnFA9.PN_Style = Nothing
        Me.PN_BtnFA9.Rotation = 0R
        Me.PN_BtnFA9.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA9.TabIndex = 4616
        Me.PN_BtnFA9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA9.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(90, 281)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 15)
        Me.Label10.TabIndex = 4599
        Me.Label10.Text = "Eliminar CPFs duplicados"
        '
        'PN_BtnFA3
        '
        Me.PN_BtnFA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA3.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA3.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA3.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA3.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA3.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA3.IconSize = 24
        Me.PN_BtnFA3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA3.Location = New System.Drawing.Point(51, 275)
        Me.PN_BtnFA3.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA3.Name = "PN_BtnFA3"
        Me.PN_BtnFA3.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA3.PN_BorderRadius = 4
        Me.PN_BtnFA3.PN_BorderSize = 1
        Me.PN_BtnFA3.PN_Checked = False
        Me.PN_BtnFA3.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA3.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA3.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA3.PN_IsCheck = False
        Me.PN_BtnFA3.PN_Style = Nothing
        Me.PN_BtnFA3.Rotation = 0R
        Me.PN_BtnFA3.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA3.TabIndex = 4598
        Me.PN_BtnFA3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA3.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(344, 128)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 15)
        Me.Label9.TabIndex = 4597
        Me.Label9.Text = "produtos <- _produtos"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGray
        Me.Label8.Location = New System.Drawing.Point(128, 166)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 15)
        Me.Label8.TabIndex = 4596
        Me.Label8.Text = "_contasRP"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(90, 128)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 4595
        Me.Label7.Text = "_clientes"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(38, 91)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 20)
        Me.Label6.TabIndex = 4594
        Me.Label6.Text = "Importações (Simplícia)"
        '
        'btnImpContasRP
        '
        Me.btnImpContasRP.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImpContasRP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpContasRP.FlatAppearance.BorderSize = 0
        Me.btnImpContasRP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpContasRP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImpContasRP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpContasRP.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImpContasRP.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpContasRP.ForeColor = System.Drawing.Color.White
        Me.btnImpContasRP.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnImpContasRP.IconColor = System.Drawing.Color.White
        Me.btnImpContasRP.IconSize = 24
        Me.btnImpContasRP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImpContasRP.Location = New System.Drawing.Point(89, 160)
        Me.btnImpContasRP.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImpContasRP.Name = "btnImpContasRP"
        Me.btnImpContasRP.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImpContasRP.PN_BorderRadius = 4
        Me.btnImpContasRP.PN_BorderSize = 1
        Me.btnImpContasRP.PN_Checked = False
        Me.btnImpContasRP.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImpContasRP.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImpContasRP.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImpContasRP.PN_IsCheck = False
        Me.btnImpContasRP.PN_Style = Nothing
        Me.btnImpContasRP.Rotation = 0R
        Me.btnImpContasRP.Size = New System.Drawing.Size(32, 30)
        Me.btnImpContasRP.TabIndex = 4593
        Me.btnImpContasRP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpContasRP.UseVisualStyleBackColor = False
        '
        'PN_BtnFA2
        '
        Me.PN_BtnFA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA2.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA2.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA2.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA2.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA2.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA2.IconSize = 24
        Me.PN_BtnFA2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA2.Location = New System.Drawing.Point(305, 122)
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
        Me.PN_BtnFA2.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA2.TabIndex = 4592
        Me.PN_BtnFA2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA2.UseVisualStyleBackColor = False
        '
        'btnImpClientes
        '
        Me.btnImpClientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImpClientes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpClientes.FlatAppearance.BorderSize = 0
        Me.btnImpClientes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpClientes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImpClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpClientes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImpClientes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpClientes.ForeColor = System.Drawing.Color.White
        Me.btnImpClientes.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnImpClientes.IconColor = System.Drawing.Color.White
        Me.btnImpClientes.IconSize = 24
        Me.btnImpClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImpClientes.Location = New System.Drawing.Point(51, 122)
        Me.btnImpClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImpClientes.Name = "btnImpClientes"
        Me.btnImpClientes.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImpClientes.PN_BorderRadius = 4
        Me.btnImpClientes.PN_BorderSize = 1
        Me.btnImpClientes.PN_Checked = False
        Me.btnImpClientes.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImpClientes.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImpClientes.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImpClientes.PN_IsCheck = False
        Me.btnImpClientes.PN_Style = Nothing
        Me.btnImpClientes.Rotation = 0R
        Me.btnImpClientes.Size = New System.Drawing.Size(32, 30)
        Me.btnImpClientes.TabIndex = 4591
        Me.btnImpClientes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpClientes.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(48, 243)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 15)
        Me.Label1.TabIndex = 4588
        Me.Label1.Text = "Altera o código baseado na ID"
        '
        'btnCodClientes
        '
        Me.btnCodClientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCodClientes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCodClientes.FlatAppearance.BorderSize = 0
        Me.btnCodClientes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCodClientes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnCodClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCodClientes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCodClientes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCodClientes.ForeColor = System.Drawing.Color.White
        Me.btnCodClientes.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnCodClientes.IconColor = System.Drawing.Color.White
        Me.btnCodClientes.IconSize = 24
        Me.btnCodClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCodClientes.Location = New System.Drawing.Point(51, 213)
        Me.btnCodClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCodClientes.Name = "btnCodClientes"
        Me.btnCodClientes.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCodClientes.PN_BorderRadius = 4
        Me.btnCodClientes.PN_BorderSize = 1
        Me.btnCodClientes.PN_Checked = False
        Me.btnCodClientes.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCodClientes.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCodClientes.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCodClientes.PN_IsCheck = False
        Me.btnCodClientes.PN_Style = Nothing
        Me.btnCodClientes.Rotation = 0R
        Me.btnCodClientes.Size = New System.Drawing.Size(191, 30)
        Me.btnCodClientes.TabIndex = 4587
        Me.btnCodClientes.Text = "Codificação Clientes"
        Me.btnCodClientes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCodClientes.UseVisualStyleBackColor = False
        '
        'LblSenha
        '
        Me.LblSenha.AutoSize = True
        Me.LblSenha.BackColor = System.Drawing.Color.Transparent
        Me.LblSenha.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSenha.ForeColor = System.Drawing.Color.DarkGray
        Me.LblSenha.Location = New System.Drawing.Point(593, 41)
        Me.LblSenha.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblSenha.Name = "LblSenha"
        Me.LblSenha.Size = New System.Drawing.Size(39, 15)
        Me.LblSenha.TabIndex = 4586
        Me.LblSenha.Text = "Senha"
        Me.LblSenha.Visible = False
        '
        'chkTecnico
        '
        Me.chkTecnico.AutoSize = True
        Me.chkTecnico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTecnico.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTecnico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTecnico.Location = New System.Drawing.Point(40, 34)
        Me.chkTecnico.Margin = New System.Windows.Forms.Padding(2)
        Me.chkTecnico.Name = "chkTecnico"
        Me.chkTecnico.Size = New System.Drawing.Size(432, 25)
        Me.chkTecnico.TabIndex = 4583
        Me.chkTecnico.Text = "Sou TÉCNICO e tenho conhecimento do que estou fazendo"
        Me.chkTecnico.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Location = New System.Drawing.Point(0, -4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(34, 3, 26, 3)
        Me.TabPage4.Size = New System.Drawing.Size(998, 411)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "TabPage4"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PN_BtnFA5)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PN_BtnFA12)
        Me.Panel1.Controls.Add(Me.PN_BtnFA11)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.PN_BtnFA4)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.btnMigReceber)
        Me.Panel1.Controls.Add(Me.PN_BtnFA7)
        Me.Panel1.Controls.Add(Me.btnCtaPagar)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtCodigoCliente)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.PN_BtnFA1)
        Me.Panel1.Location = New System.Drawing.Point(53, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(856, 365)
        Me.Panel1.TabIndex = 4622
        '
        'PN_BtnFA5
        '
        Me.PN_BtnFA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA5.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA5.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA5.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA5.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA5.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA5.IconSize = 24
        Me.PN_BtnFA5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA5.Location = New System.Drawing.Point(16, 25)
        Me.PN_BtnFA5.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA5.Name = "PN_BtnFA5"
        Me.PN_BtnFA5.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA5.PN_BorderRadius = 4
        Me.PN_BtnFA5.PN_BorderSize = 1
        Me.PN_BtnFA5.PN_Checked = False
        Me.PN_BtnFA5.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA5.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA5.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA5.PN_IsCheck = False
        Me.PN_BtnFA5.PN_Style = Nothing
        Me.PN_BtnFA5.Rotation = 0R
        Me.PN_BtnFA5.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA5.TabIndex = 4602
        Me.PN_BtnFA5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA5.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGray
        Me.Label28.Location = New System.Drawing.Point(366, 248)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(126, 15)
        Me.Label28.TabIndex = 4621
        Me.Label28.Text = "Data Cadastro Clientes"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(55, 31)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(197, 15)
        Me.Label12.TabIndex = 4603
        Me.Label12.Text = "Re-Codifica Participantes, ContasRP"
        '
        'PN_BtnFA12
        '
        Me.PN_BtnFA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA12.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA12.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA12.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA12.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA12.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA12.IconSize = 24
        Me.PN_BtnFA12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA12.Location = New System.Drawing.Point(327, 242)
        Me.PN_BtnFA12.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA12.Name = "PN_BtnFA12"
        Me.PN_BtnFA12.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA12.PN_BorderRadius = 4
        Me.PN_BtnFA12.PN_BorderSize = 1
        Me.PN_BtnFA12.PN_Checked = False
        Me.PN_BtnFA12.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA12.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA12.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA12.PN_IsCheck = False
        Me.PN_BtnFA12.PN_Style = Nothing
        Me.PN_BtnFA12.Rotation = 0R
        Me.PN_BtnFA12.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA12.TabIndex = 4620
        Me.PN_BtnFA12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA12.UseVisualStyleBackColor = False
        '
        'PN_BtnFA11
        '
        Me.PN_BtnFA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA11.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA11.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA11.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA11.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA11.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA11.IconSize = 24
        Me.PN_BtnFA11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA11.Location = New System.Drawing.Point(16, 70)
        Me.PN_BtnFA11.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA11.Name = "PN_BtnFA11"
        Me.PN_BtnFA11.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA11.PN_BorderRadius = 4
        Me.PN_BtnFA11.PN_BorderSize = 1
        Me.PN_BtnFA11.PN_Checked = False
        Me.PN_BtnFA11.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA11.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA11.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA11.PN_IsCheck = False
        Me.PN_BtnFA11.PN_Style = Nothing
        Me.PN_BtnFA11.Rotation = 0R
        Me.PN_BtnFA11.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA11.TabIndex = 4618
        Me.PN_BtnFA11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA11.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(55, 76)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(225, 15)
        Me.Label27.TabIndex = 4619
        Me.Label27.Text = "Altera Códigos Fabricantes baseado na ID"
        '
        'PN_BtnFA4
        '
        Me.PN_BtnFA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA4.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA4.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA4.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA4.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA4.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA4.IconSize = 24
        Me.PN_BtnFA4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA4.Location = New System.Drawing.Point(16, 123)
        Me.PN_BtnFA4.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA4.Name = "PN_BtnFA4"
        Me.PN_BtnFA4.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA4.PN_BorderRadius = 4
        Me.PN_BtnFA4.PN_BorderSize = 1
        Me.PN_BtnFA4.PN_Checked = False
        Me.PN_BtnFA4.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA4.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA4.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA4.PN_IsCheck = False
        Me.PN_BtnFA4.PN_Style = Nothing
        Me.PN_BtnFA4.Rotation = 0R
        Me.PN_BtnFA4.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA4.TabIndex = 4600
        Me.PN_BtnFA4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA4.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(55, 129)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 15)
        Me.Label11.TabIndex = 4601
        Me.Label11.Text = "Reordena Codificação (ID/Código)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(344, 34)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(209, 20)
        Me.Label16.TabIndex = 4607
        Me.Label16.Text = "Importações (mod. gerente .c)"
        '
        'btnMigReceber
        '
        Me.btnMigReceber.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMigReceber.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnMigReceber.FlatAppearance.BorderSize = 0
        Me.btnMigReceber.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnMigReceber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnMigReceber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMigReceber.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMigReceber.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMigReceber.ForeColor = System.Drawing.Color.White
        Me.btnMigReceber.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnMigReceber.IconColor = System.Drawing.Color.White
        Me.btnMigReceber.IconSize = 24
        Me.btnMigReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMigReceber.Location = New System.Drawing.Point(348, 115)
        Me.btnMigReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMigReceber.Name = "btnMigReceber"
        Me.btnMigReceber.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnMigReceber.PN_BorderRadius = 4
        Me.btnMigReceber.PN_BorderSize = 1
        Me.btnMigReceber.PN_Checked = False
        Me.btnMigReceber.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMigReceber.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMigReceber.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMigReceber.PN_IsCheck = False
        Me.btnMigReceber.PN_Style = Nothing
        Me.btnMigReceber.Rotation = 0R
        Me.btnMigReceber.Size = New System.Drawing.Size(132, 38)
        Me.btnMigReceber.TabIndex = 4581
        Me.btnMigReceber.Text = "Receber"
        Me.btnMigReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMigReceber.UseVisualStyleBackColor = False
        '
        'PN_BtnFA7
        '
        Me.PN_BtnFA7.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA7.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA7.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA7.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA7.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA7.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA7.IconSize = 24
        Me.PN_BtnFA7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA7.Location = New System.Drawing.Point(357, 65)
        Me.PN_BtnFA7.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA7.Name = "PN_BtnFA7"
        Me.PN_BtnFA7.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA7.PN_BorderRadius = 4
        Me.PN_BtnFA7.PN_BorderSize = 1
        Me.PN_BtnFA7.PN_Checked = False
        Me.PN_BtnFA7.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA7.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA7.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA7.PN_IsCheck = False
        Me.PN_BtnFA7.PN_Style = Nothing
        Me.PN_BtnFA7.Rotation = 0R
        Me.PN_BtnFA7.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA7.TabIndex = 4606
        Me.PN_BtnFA7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA7.UseVisualStyleBackColor = False
        '
        'btnCtaPagar
        '
        Me.btnCtaPagar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCtaPagar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCtaPagar.FlatAppearance.BorderSize = 0
        Me.btnCtaPagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCtaPagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnCtaPagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCtaPagar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCtaPagar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCtaPagar.ForeColor = System.Drawing.Color.White
        Me.btnCtaPagar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnCtaPagar.IconColor = System.Drawing.Color.White
        Me.btnCtaPagar.IconSize = 24
        Me.btnCtaPagar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCtaPagar.Location = New System.Drawing.Point(494, 115)
        Me.btnCtaPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCtaPagar.Name = "btnCtaPagar"
        Me.btnCtaPagar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCtaPagar.PN_BorderRadius = 4
        Me.btnCtaPagar.PN_BorderSize = 1
        Me.btnCtaPagar.PN_Checked = False
        Me.btnCtaPagar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCtaPagar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCtaPagar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCtaPagar.PN_IsCheck = False
        Me.btnCtaPagar.PN_Style = Nothing
        Me.btnCtaPagar.Rotation = 0R
        Me.btnCtaPagar.Size = New System.Drawing.Size(132, 38)
        Me.btnCtaPagar.TabIndex = 4611
        Me.btnCtaPagar.Text = "Pagar"
        Me.btnCtaPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCtaPagar.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(396, 71)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 15)
        Me.Label15.TabIndex = 4608
        Me.Label15.Text = "_clientes"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(474, 74)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(6)
        Me.txtCodigoCliente.MaxLength = 32767
        Me.txtCodigoCliente.MultiLineScroll = False
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Password = False
        Me.txtCodigoCliente.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtCodigoCliente.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtCodigoCliente.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCodigoCliente.ReadOnly2 = False
        Me.txtCodigoCliente.Size = New System.Drawing.Size(67, 24)
        Me.txtCodigoCliente.TabIndex = 4609
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(472, 57)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 15)
        Me.Label17.TabIndex = 4610
        Me.Label17.Text = "Código"
        '
        'PN_BtnFA1
        '
        Me.PN_BtnFA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA1.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA1.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA1.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA1.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA1.IconSize = 24
        Me.PN_BtnFA1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA1.Location = New System.Drawing.Point(16, 174)
        Me.PN_BtnFA1.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA1.Name = "PN_BtnFA1"
        Me.PN_BtnFA1.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA1.PN_BorderRadius = 4
        Me.PN_BtnFA1.PN_BorderSize = 1
        Me.PN_BtnFA1.PN_Checked = False
        Me.PN_BtnFA1.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA1.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA1.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA1.PN_IsCheck = False
        Me.PN_BtnFA1.PN_Style = Nothing
        Me.PN_BtnFA1.Rotation = 0R
        Me.PN_BtnFA1.Size = New System.Drawing.Size(155, 30)
        Me.PN_BtnFA1.TabIndex = 4582
        Me.PN_BtnFA1.Text = "cod PC / cod CC"
        Me.PN_BtnFA1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA1.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA20)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA18)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA17)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA16)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA15)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA14)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA13)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.PN_BtnFA10)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.lblSite)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.cmdExcel)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.btnImpExecl1)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.btnCSVContaPagar)
        Me.TabPage5.Location = New System.Drawing.Point(0, -4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(998, 426)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "TabPage5"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkGray
        Me.Label37.Location = New System.Drawing.Point(114, 277)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 15)
        Me.Label37.TabIndex = 4624
        Me.Label37.Text = "Estoque.xlsx"
        '
        'PN_BtnFA20
        '
        Me.PN_BtnFA20.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA20.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA20.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA20.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA20.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA20.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA20.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA20.IconSize = 24
        Me.PN_BtnFA20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA20.Location = New System.Drawing.Point(75, 271)
        Me.PN_BtnFA20.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA20.Name = "PN_BtnFA20"
        Me.PN_BtnFA20.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA20.PN_BorderRadius = 4
        Me.PN_BtnFA20.PN_BorderSize = 1
        Me.PN_BtnFA20.PN_Checked = False
        Me.PN_BtnFA20.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA20.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA20.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA20.PN_IsCheck = False
        Me.PN_BtnFA20.PN_Style = Nothing
        Me.PN_BtnFA20.Rotation = 0R
        Me.PN_BtnFA20.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA20.TabIndex = 4623
        Me.PN_BtnFA20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA20.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkGray
        Me.Label35.Location = New System.Drawing.Point(560, 224)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(128, 15)
        Me.Label35.TabIndex = 4622
        Me.Label35.Text = "NCM's ""C:\Tabela.xlsx"""
        '
        'PN_BtnFA18
        '
        Me.PN_BtnFA18.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA18.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA18.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA18.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA18.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA18.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA18.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA18.IconSize = 24
        Me.PN_BtnFA18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA18.Location = New System.Drawing.Point(521, 218)
        Me.PN_BtnFA18.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA18.Name = "PN_BtnFA18"
        Me.PN_BtnFA18.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA18.PN_BorderRadius = 4
        Me.PN_BtnFA18.PN_BorderSize = 1
        Me.PN_BtnFA18.PN_Checked = False
        Me.PN_BtnFA18.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA18.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA18.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA18.PN_IsCheck = False
        Me.PN_BtnFA18.PN_Style = Nothing
        Me.PN_BtnFA18.Rotation = 0R
        Me.PN_BtnFA18.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA18.TabIndex = 4621
        Me.PN_BtnFA18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA18.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGray
        Me.Label33.Location = New System.Drawing.Point(560, 182)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(128, 15)
        Me.Label33.TabIndex = 4620
        Me.Label33.Text = "NCM's ""C:\Tabela.xlsx"""
        '
        'PN_BtnFA17
        '
        Me.PN_BtnFA17.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA17.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA17.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA17.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA17.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA17.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA17.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA17.IconSize = 24
        Me.PN_BtnFA17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA17.Location = New System.Drawing.Point(521, 176)
        Me.PN_BtnFA17.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA17.Name = "PN_BtnFA17"
        Me.PN_BtnFA17.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA17.PN_BorderRadius = 4
        Me.PN_BtnFA17.PN_BorderSize = 1
        Me.PN_BtnFA17.PN_Checked = False
        Me.PN_BtnFA17.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA17.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA17.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA17.PN_IsCheck = False
        Me.PN_BtnFA17.PN_Style = Nothing
        Me.PN_BtnFA17.Rotation = 0R
        Me.PN_BtnFA17.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA17.TabIndex = 4619
        Me.PN_BtnFA17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA17.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGray
        Me.Label32.Location = New System.Drawing.Point(114, 351)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(126, 15)
        Me.Label32.TabIndex = 4618
        Me.Label32.Text = "Pessoas TX (" & Global.Microsoft.VisualBasic.ChrW(34) & ")  Vidr. SP"
        '
        'PN_BtnFA16
        '
        Me.PN_BtnFA16.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA16.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA16.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA16.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA16.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA16.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA16.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA16.IconSize = 24
        Me.PN_BtnFA16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA16.Location = New System.Drawing.Point(75, 345)
        Me.PN_BtnFA16.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA16.Name = "PN_BtnFA16"
        Me.PN_BtnFA16.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA16.PN_BorderRadius = 4
        Me.PN_BtnFA16.PN_BorderSize = 1
        Me.PN_BtnFA16.PN_Checked = False
        Me.PN_BtnFA16.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA16.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA16.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA16.PN_IsCheck = False
        Me.PN_BtnFA16.PN_Style = Nothing
        Me.PN_BtnFA16.Rotation = 0R
        Me.PN_BtnFA16.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA16.TabIndex = 4617
        Me.PN_BtnFA16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA16.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGray
        Me.Label31.Location = New System.Drawing.Point(114, 316)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 15)
        Me.Label31.TabIndex = 4616
        Me.Label31.Text = "Produtos TX (" & Global.Microsoft.VisualBasic.ChrW(34) & ") "
        '
        'PN_BtnFA15
        '
        Me.PN_BtnFA15.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA15.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA15.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA15.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA15.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA15.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA15.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA15.IconSize = 24
        Me.PN_BtnFA15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA15.Location = New System.Drawing.Point(75, 310)
        Me.PN_BtnFA15.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA15.Name = "PN_BtnFA15"
        Me.PN_BtnFA15.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA15.PN_BorderRadius = 4
        Me.PN_BtnFA15.PN_BorderSize = 1
        Me.PN_BtnFA15.PN_Checked = False
        Me.PN_BtnFA15.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA15.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA15.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA15.PN_IsCheck = False
        Me.PN_BtnFA15.PN_Style = Nothing
        Me.PN_BtnFA15.Rotation = 0R
        Me.PN_BtnFA15.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA15.TabIndex = 4615
        Me.PN_BtnFA15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA15.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGray
        Me.Label30.Location = New System.Drawing.Point(560, 385)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(119, 15)
        Me.Label30.TabIndex = 4614
        Me.Label30.Text = "Clientes -> ContasRP"
        '
        'PN_BtnFA14
        '
        Me.PN_BtnFA14.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA14.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA14.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA14.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA14.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA14.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA14.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA14.IconSize = 24
        Me.PN_BtnFA14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA14.Location = New System.Drawing.Point(521, 379)
        Me.PN_BtnFA14.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA14.Name = "PN_BtnFA14"
        Me.PN_BtnFA14.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA14.PN_BorderRadius = 4
        Me.PN_BtnFA14.PN_BorderSize = 1
        Me.PN_BtnFA14.PN_Checked = False
        Me.PN_BtnFA14.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA14.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA14.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA14.PN_IsCheck = False
        Me.PN_BtnFA14.PN_Style = Nothing
        Me.PN_BtnFA14.Rotation = 0R
        Me.PN_BtnFA14.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA14.TabIndex = 4613
        Me.PN_BtnFA14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA14.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(560, 355)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(132, 15)
        Me.Label29.TabIndex = 4612
        Me.Label29.Text = "CSV Alpha -> ContasRP"
        '
        'PN_BtnFA13
        '
        Me.PN_BtnFA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA13.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA13.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA13.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA13.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA13.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA13.IconSize = 24
        Me.PN_BtnFA13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA13.Location = New System.Drawing.Point(521, 349)
        Me.PN_BtnFA13.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA13.Name = "PN_BtnFA13"
        Me.PN_BtnFA13.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA13.PN_BorderRadius = 4
        Me.PN_BtnFA13.PN_BorderSize = 1
        Me.PN_BtnFA13.PN_Checked = False
        Me.PN_BtnFA13.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA13.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA13.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA13.PN_IsCheck = False
        Me.PN_BtnFA13.PN_Style = Nothing
        Me.PN_BtnFA13.Rotation = 0R
        Me.PN_BtnFA13.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA13.TabIndex = 4611
        Me.PN_BtnFA13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA13.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkRed
        Me.Label26.Location = New System.Drawing.Point(114, 182)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(205, 15)
        Me.Label26.TabIndex = 4610
        Me.Label26.Text = "_produtos -> produtos (não utilizada)"
        Me.Label26.Visible = False
        '
        'PN_BtnFA10
        '
        Me.PN_BtnFA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PN_BtnFA10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA10.FlatAppearance.BorderSize = 0
        Me.PN_BtnFA10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.PN_BtnFA10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PN_BtnFA10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PN_BtnFA10.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.PN_BtnFA10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN_BtnFA10.ForeColor = System.Drawing.Color.White
        Me.PN_BtnFA10.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.PN_BtnFA10.IconColor = System.Drawing.Color.White
        Me.PN_BtnFA10.IconSize = 24
        Me.PN_BtnFA10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PN_BtnFA10.Location = New System.Drawing.Point(75, 176)
        Me.PN_BtnFA10.Margin = New System.Windows.Forms.Padding(0)
        Me.PN_BtnFA10.Name = "PN_BtnFA10"
        Me.PN_BtnFA10.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.PN_BtnFA10.PN_BorderRadius = 4
        Me.PN_BtnFA10.PN_BorderSize = 1
        Me.PN_BtnFA10.PN_Checked = False
        Me.PN_BtnFA10.PN_ColorChecked = System.Drawing.Color.Empty
        Me.PN_BtnFA10.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.PN_BtnFA10.PN_IconColorHover = System.Drawing.Color.Empty
        Me.PN_BtnFA10.PN_IsCheck = False
        Me.PN_BtnFA10.PN_Style = Nothing
        Me.PN_BtnFA10.Rotation = 0R
        Me.PN_BtnFA10.Size = New System.Drawing.Size(32, 30)
        Me.PN_BtnFA10.TabIndex = 4609
        Me.PN_BtnFA10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PN_BtnFA10.UseVisualStyleBackColor = False
        Me.PN_BtnFA10.Visible = False
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(24, 29)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(442, 25)
        Me.Label23.TabIndex = 4608
        Me.Label23.Text = "Para suporte verifique os contatos em nosso site"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(42, 79)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 15)
        Me.Label22.TabIndex = 4606
        Me.Label22.Text = "Site para conversões"
        '
        'lblSite
        '
        Me.lblSite.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblSite.AutoSize = True
        Me.lblSite.BackColor = System.Drawing.Color.Transparent
        Me.lblSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSite.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSite.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblSite.Location = New System.Drawing.Point(163, 79)
        Me.lblSite.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(132, 17)
        Me.lblSite.TabIndex = 4607
        Me.lblSite.Text = "www.rebasedata.com"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(114, 127)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(300, 15)
        Me.Label21.TabIndex = 4605
        Me.Label21.Text = "C:\Excel, converte CSV em XLSX, converte XLSX em SQL"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cmdExcel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.cmdExcel.FlatAppearance.BorderSize = 0
        Me.cmdExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.cmdExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.cmdExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExcel.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.cmdExcel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.Color.White
        Me.cmdExcel.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.cmdExcel.IconColor = System.Drawing.Color.White
        Me.cmdExcel.IconSize = 24
        Me.cmdExcel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExcel.Location = New System.Drawing.Point(75, 117)
        Me.cmdExcel.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.cmdExcel.PN_BorderRadius = 4
        Me.cmdExcel.PN_BorderSize = 1
        Me.cmdExcel.PN_Checked = False
        Me.cmdExcel.PN_ColorChecked = System.Drawing.Color.Empty
        Me.cmdExcel.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.cmdExcel.PN_IconColorHover = System.Drawing.Color.Empty
        Me.cmdExcel.PN_IsCheck = False
        Me.cmdExcel.PN_Style = Nothing
        Me.cmdExcel.Rotation = 0R
        Me.cmdExcel.Size = New System.Drawing.Size(32, 30)
        Me.cmdExcel.TabIndex = 4604
        Me.cmdExcel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdExcel.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(114, 242)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 15)
        Me.Label20.TabIndex = 4603
        Me.Label20.Text = "Estoque.xlsx"
        '
        'btnImpExecl1
        '
        Me.btnImpExecl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImpExecl1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpExecl1.FlatAppearance.BorderSize = 0
        Me.btnImpExecl1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnImpExecl1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnImpExecl1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpExecl1.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImpExecl1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpExecl1.ForeColor = System.Drawing.Color.White
        Me.btnImpExecl1.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnImpExecl1.IconColor = System.Drawing.Color.White
        Me.btnImpExecl1.IconSize = 24
        Me.btnImpExecl1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImpExecl1.Location = New System.Drawing.Point(75, 236)
        Me.btnImpExecl1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImpExecl1.Name = "btnImpExecl1"
        Me.btnImpExecl1.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnImpExecl1.PN_BorderRadius = 4
        Me.btnImpExecl1.PN_BorderSize = 1
        Me.btnImpExecl1.PN_Checked = False
        Me.btnImpExecl1.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnImpExecl1.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnImpExecl1.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImpExecl1.PN_IsCheck = False
        Me.btnImpExecl1.PN_Style = Nothing
        Me.btnImpExecl1.Rotation = 0R
        Me.btnImpExecl1.Size = New System.Drawing.Size(32, 30)
        Me.btnImpExecl1.TabIndex = 4602
        Me.btnImpExecl1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpExecl1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(669, 310)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 15)
        Me.Label4.TabIndex = 4592
        Me.Label4.Text = "Importa CSV financeiro"
        Me.Label4.Visible = False
        '
        'btnCSVContaPagar
        '
        Me.btnCSVContaPagar.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCSVContaPagar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCSVContaPagar.FlatAppearance.BorderSize = 0
        Me.btnCSVContaPagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnCSVContaPagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnCSVContaPagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCSVContaPagar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnCSVContaPagar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCSVContaPagar.ForeColor = System.Drawing.Color.White
        Me.btnCSVContaPagar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnCSVContaPagar.IconColor = System.Drawing.Color.White
        Me.btnCSVContaPagar.IconSize = 24
        Me.btnCSVContaPagar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCSVContaPagar.Location = New System.Drawing.Point(521, 300)
        Me.btnCSVContaPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCSVContaPagar.Name = "btnCSVContaPagar"
        Me.btnCSVContaPagar.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnCSVContaPagar.PN_BorderRadius = 4
        Me.btnCSVContaPagar.PN_BorderSize = 1
        Me.btnCSVContaPagar.PN_Checked = False
        Me.btnCSVContaPagar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnCSVContaPagar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnCSVContaPagar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnCSVContaPagar.PN_IsCheck = False
        Me.btnCSVContaPagar.PN_Style = Nothing
        Me.btnCSVContaPagar.Rotation = 0R
        Me.btnCSVContaPagar.Size = New System.Drawing.Size(143, 30)
        Me.btnCSVContaPagar.TabIndex = 4591
        Me.btnCSVContaPagar.Text = "CSV Contas"
        Me.btnCSVContaPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCSVContaPagar.UseVisualStyleBackColor = False
        Me.btnCSVContaPagar.Visible = False
        '
        'pnlStatus
        '
        Me.pnlStatus.Controls.Add(Me.Label13)
        Me.pnlStatus.Controls.Add(Me.lblStatus)
        Me.pnlStatus.Controls.Add(Me.txtSenha)
        Me.pnlStatus.Controls.Add(Me.Label2)
        Me.pnlStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlStatus.Location = New System.Drawing.Point(1, 442)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.Size = New System.Drawing.Size(998, 62)
        Me.pnlStatus.TabIndex = 209
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(23, 8)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 15)
        Me.Label13.TabIndex = 205
        Me.Label13.Text = "Status"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(25, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(802, 24)
        Me.lblStatus.TabIndex = 202
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSenha
        '
        Me.txtSenha.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSenha.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSenha.Location = New System.Drawing.Point(909, 24)
        Me.txtSenha.Margin = New System.Windows.Forms.Padding(6)
        Me.txtSenha.MaxLength = 32767
        Me.txtSenha.MultiLineScroll = False
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Password = False
        Me.txtSenha.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtSenha.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtSenha.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtSenha.ReadOnly2 = False
        Me.txtSenha.Size = New System.Drawing.Size(66, 24)
        Me.txtSenha.TabIndex = 4584
        Me.txtSenha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(906, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 4585
        Me.Label2.Text = "Senha"
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnImportar)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAMigracao)
        Me.pnlMenuL.Controls.Add(Me.btnAReparacao)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(188, 505)
        Me.pnlMenuL.TabIndex = 12
        '
        'btnAVendas
        '
        Me.btnAVendas.BackColor = System.Drawing.Color.Transparent
        Me.btnAVendas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAVendas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnAVendas.FlatAppearance.BorderSize = 0
        Me.btnAVendas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnAVendas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnAVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAVendas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAVendas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVendas.ForeColor = System.Drawing.Color.White
        Me.btnAVendas.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnAVendas.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAVendas.IconSize = 22
        Me.btnAVendas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAVendas.Location = New System.Drawing.Point(0, 216)
        Me.btnAVendas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVendas.Name = "btnAVendas"
        Me.btnAVendas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVendas.Rotation = 0R
        Me.btnAVendas.Size = New System.Drawing.Size(188, 30)
        Me.btnAVendas.TabIndex = 40
        Me.btnAVendas.Text = "Vendas"
        Me.btnAVendas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAVendas.UseVisualStyleBackColor = False
        Me.btnAVendas.Visible = False
        '
        'btnAReceber
        '
        Me.btnAReceber.BackColor = System.Drawing.Color.Transparent
        Me.btnAReceber.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAReceber.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnAReceber.FlatAppearance.BorderSize = 0
        Me.btnAReceber.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnAReceber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnAReceber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAReceber.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAReceber.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAReceber.ForeColor = System.Drawing.Color.White
        Me.btnAReceber.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAReceber.IconSize = 22
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 186)
        Me.btnAReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAReceber.Name = "btnAReceber"
        Me.btnAReceber.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAReceber.Rotation = 0R
        Me.btnAReceber.Size = New System.Drawing.Size(188, 30)
        Me.btnAReceber.TabIndex = 39
        Me.btnAReceber.Text = "Receber"
        Me.btnAReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAReceber.UseVisualStyleBackColor = False
        Me.btnAReceber.Visible = False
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
        'btnImportar
        '
        Me.btnImportar.BackColor = System.Drawing.Color.Transparent
        Me.btnImportar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnImportar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnImportar.FlatAppearance.BorderSize = 0
        Me.btnImportar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnImportar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnImportar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnImportar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportar.ForeColor = System.Drawing.Color.White
        Me.btnImportar.IconChar = FontAwesome.Sharp.IconChar.Wrench
        Me.btnImportar.IconColor = System.Drawing.Color.White
        Me.btnImportar.IconSize = 24
        Me.btnImportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportar.Location = New System.Drawing.Point(0, 110)
        Me.btnImportar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnImportar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnImportar.PN_BorderRadius = 0
        Me.btnImportar.PN_BorderSize = 0
        Me.btnImportar.PN_Checked = False
        Me.btnImportar.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnImportar.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnImportar.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnImportar.PN_IsCheck = True
        Me.btnImportar.PN_Style = Nothing
        Me.btnImportar.Rotation = 0R
        Me.btnImportar.Size = New System.Drawing.Size(188, 34)
        Me.btnImportar.TabIndex = 41
        Me.btnImportar.Text = "Importações"
        Me.btnImportar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImportar.UseVisualStyleBackColor = False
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
        'btnAMigracao
        '
        Me.btnAMigracao.BackColor = System.Drawing.Color.Transparent
        Me.btnAMigracao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAMigracao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMigracao.FlatAppearance.BorderSize = 0
        Me.btnAMigracao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAMigracao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMigracao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAMigracao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAMigracao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAMigracao.ForeColor = System.Drawing.Color.White
        Me.btnAMigracao.IconChar = FontAwesome.Sharp.IconChar.Wrench
        Me.btnAMigracao.IconColor = System.Drawing.Color.White
        Me.btnAMigracao.IconSize = 24
        Me.btnAMigracao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMigracao.Location = New System.Drawing.Point(0, 76)
        Me.btnAMigracao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAMigracao.Name = "btnAMigracao"
        Me.btnAMigracao.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAMigracao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAMigracao.PN_BorderRadius = 0
        Me.btnAMigracao.PN_BorderSize = 0
        Me.btnAMigracao.PN_Checked = False
        Me.btnAMigracao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMigracao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAMigracao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAMigracao.PN_IsCheck = True
        Me.btnAMigracao.PN_Style = Nothing
        Me.btnAMigracao.Rotation = 0R
        Me.btnAMigracao.Size = New System.Drawing.Size(188, 34)
        Me.btnAMigracao.TabIndex = 10
        Me.btnAMigracao.Text = "Migrações"
        Me.btnAMigracao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAMigracao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAMigracao.UseVisualStyleBackColor = False
        '
        'btnAReparacao
        '
        Me.btnAReparacao.BackColor = System.Drawing.Color.Transparent
        Me.btnAReparacao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAReparacao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAReparacao.FlatAppearance.BorderSize = 0
        Me.btnAReparacao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.btnAReparacao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAReparacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAReparacao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAReparacao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAReparacao.ForeColor = System.Drawing.Color.White
        Me.btnAReparacao.IconChar = FontAwesome.Sharp.IconChar.Wrench
        Me.btnAReparacao.IconColor = System.Drawing.Color.White
        Me.btnAReparacao.IconSize = 24
        Me.btnAReparacao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReparacao.Location = New System.Drawing.Point(0, 42)
        Me.btnAReparacao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAReparacao.Name = "btnAReparacao"
        Me.btnAReparacao.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAReparacao.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnAReparacao.PN_BorderRadius = 0
        Me.btnAReparacao.PN_BorderSize = 0
        Me.btnAReparacao.PN_Checked = False
        Me.btnAReparacao.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAReparacao.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnAReparacao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAReparacao.PN_IsCheck = True
        Me.btnAReparacao.PN_Style = Nothing
        Me.btnAReparacao.Rotation = 0R
        Me.btnAReparacao.Size = New System.Drawing.Size(188, 34)
        Me.btnAReparacao.TabIndex = 9
        Me.btnAReparacao.Text = "Reparações"
        Me.btnAReparacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReparacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAReparacao.UseVisualStyleBackColor = False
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
        'chkCBarras
        '
        Me.chkCBarras.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCBarras.AutoSize = True
        Me.chkCBarras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCBarras.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCBarras.ForeColor = System.Drawing.Color.DarkGray
        Me.chkCBarras.Location = New System.Drawing.Point(361, 142)
        Me.chkCBarras.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCBarras.Name = "chkCBarras"
        Me.chkCBarras.Size = New System.Drawing.Size(125, 21)
        Me.chkCBarras.TabIndex = 4625
        Me.chkCBarras.Text = "Multi Cód. Barras"
        Me.chkCBarras.UseVisualStyleBackColor = True
        '
        'fManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1188, 563)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fManutencao"
        Me.Text = "Manutenção do Sistema"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlTitulo.PerformLayout()
        Me.pnlBody.ResumeLayout(False)
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.PN_Tab1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.pnlStatus.ResumeLayout(False)
        Me.pnlStatus.PerformLayout()
        Me.pnlMenuL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
