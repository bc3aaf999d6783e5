<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fAtividades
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

    'Observação: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAtividades))
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMenuH = New PN_BtnFA()
        Me.btnFlutuar = New PN_BtnFA()
        Me.btnMin = New PN_BtnFA()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.picIcon = New FontAwesome.Sharp.IconButton()
        Me.btnMax = New PN_BtnFA()
        Me.btnFechar = New PN_BtnFA()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnAVendas = New FontAwesome.Sharp.IconButton()
        Me.btnAReceber = New FontAwesome.Sharp.IconButton()
        Me.btnTitMenuH = New FontAwesome.Sharp.IconButton()
        Me.btnMFechar = New PN_BtnFA()
        Me.btnAOutros = New PN_BtnFA()
        Me.btnACadastro = New PN_BtnFA()
        Me.btnTitMenuL = New FontAwesome.Sharp.IconButton()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDescricao = New PN_Text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboSituacao = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtPeDataFinal = New System.Windows.Forms.DateTimePicker()
        Me.dtPeDataInicio = New System.Windows.Forms.DateTimePicker()
        Me.tabAbas = New PN_Tab()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnNegado = New PN_BtnFA()
        Me.btnNegociacao = New PN_BtnFA()
        Me.btnExecutada = New PN_BtnFA()
        Me.btnExcluir = New PN_BtnFA()
        Me.grdTarefas = New System.Windows.Forms.DataGridView()
        Me.coltId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcDataPrev = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcDataPraz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colmMetaMensal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcDataInc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAberta = New PN_BtnFA()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnVoltarG = New PN_BtnFA()
        Me.btnSalvarFer = New PN_BtnFA()
        Me.grdFeriados = New System.Windows.Forms.DataGridView()
        Me.colbId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfDS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colfDescricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAtualizar = New PN_BtnFA()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.tabAbas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdTarefas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdFeriados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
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
        Me.pnlTitulo.Size = New System.Drawing.Size(1129, 58)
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
        Me.btnMenuH.Location = New System.Drawing.Point(916, 0)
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
        Me.btnFlutuar.Location = New System.Drawing.Point(957, 0)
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
        Me.btnMin.Location = New System.Drawing.Point(997, 0)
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
        Me.lblTitulo.Text = "Tarefas / atividades"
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
        Me.picIcon.IconChar = FontAwesome.Sharp.IconChar.Columns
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
        Me.btnMax.Location = New System.Drawing.Point(1039, 0)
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
        Me.btnFechar.Location = New System.Drawing.Point(1075, 0)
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
        Me.pnlMenuL.Controls.Add(Me.btnAVendas)
        Me.pnlMenuL.Controls.Add(Me.btnAReceber)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuH)
        Me.pnlMenuL.Controls.Add(Me.btnMFechar)
        Me.pnlMenuL.Controls.Add(Me.btnAOutros)
        Me.pnlMenuL.Controls.Add(Me.btnACadastro)
        Me.pnlMenuL.Controls.Add(Me.btnTitMenuL)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 58)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(10, 544)
        Me.pnlMenuL.TabIndex = 11
        Me.pnlMenuL.Visible = False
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
        Me.btnAVendas.Location = New System.Drawing.Point(0, 182)
        Me.btnAVendas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAVendas.Name = "btnAVendas"
        Me.btnAVendas.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAVendas.Rotation = 0R
        Me.btnAVendas.Size = New System.Drawing.Size(10, 30)
        Me.btnAVendas.TabIndex = 40
        Me.btnAVendas.Text = "Vendas"
        Me.btnAVendas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAVendas.UseVisualStyleBackColor = False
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
        Me.btnAReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.btnAReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnAReceber.IconSize = 22
        Me.btnAReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAReceber.Location = New System.Drawing.Point(0, 152)
        Me.btnAReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAReceber.Name = "btnAReceber"
        Me.btnAReceber.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.btnAReceber.Rotation = 0R
        Me.btnAReceber.Size = New System.Drawing.Size(10, 30)
        Me.btnAReceber.TabIndex = 39
        Me.btnAReceber.Text = "Receber"
        Me.btnAReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAReceber.UseVisualStyleBackColor = False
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
        Me.btnTitMenuH.Size = New System.Drawing.Size(10, 42)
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
        Me.btnMFechar.Location = New System.Drawing.Point(-30, 6)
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
        Me.btnAOutros.Size = New System.Drawing.Size(10, 34)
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
        Me.btnACadastro.Size = New System.Drawing.Size(10, 34)
        Me.btnACadastro.TabIndex = 9
        Me.btnACadastro.Text = "Cadastro"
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
        Me.btnTitMenuL.Size = New System.Drawing.Size(10, 42)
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
        Me.pnlBorda.Location = New System.Drawing.Point(10, 58)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlBorda.Size = New System.Drawing.Size(1119, 544)
        Me.pnlBorda.TabIndex = 12
        '
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Controls.Add(Me.Label3)
        Me.pnlBody.Controls.Add(Me.txtDescricao)
        Me.pnlBody.Controls.Add(Me.Label1)
        Me.pnlBody.Controls.Add(Me.cboSituacao)
        Me.pnlBody.Controls.Add(Me.Label15)
        Me.pnlBody.Controls.Add(Me.dtPeDataFinal)
        Me.pnlBody.Controls.Add(Me.dtPeDataInicio)
        Me.pnlBody.Controls.Add(Me.tabAbas)
        Me.pnlBody.Controls.Add(Me.btnAtualizar)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBody.Location = New System.Drawing.Point(1, 1)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1117, 542)
        Me.pnlBody.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(228, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 4724
        Me.Label3.Text = "Atividade"
        '
        'txtDescricao
        '
        Me.txtDescricao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDescricao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Location = New System.Drawing.Point(230, 43)
        Me.txtDescricao.Margin = New System.Windows.Forms.Padding(6)
        Me.txtDescricao.MaxLength = 32767
        Me.txtDescricao.MultiLineScroll = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Password = False
        Me.txtDescricao.PN_BackColorText = System.Drawing.SystemColors.Window
        Me.txtDescricao.PN_BorderColorOn = System.Drawing.Color.MediumTurquoise
        Me.txtDescricao.PNFormato = PN_Text.TextFormato.PString
        Me.txtDescricao.Size = New System.Drawing.Size(239, 24)
        Me.txtDescricao.TabIndex = 4723
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(51, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 4722
        Me.Label1.Text = "Situação"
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
        Me.cboSituacao.Location = New System.Drawing.Point(55, 44)
        Me.cboSituacao.Margin = New System.Windows.Forms.Padding(2)
        Me.cboSituacao.Name = "cboSituacao"
        Me.cboSituacao.Size = New System.Drawing.Size(146, 25)
        Me.cboSituacao.TabIndex = 4721
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(570, 26)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 15)
        Me.Label15.TabIndex = 4720
        Me.Label15.Text = "Previsão entre"
        '
        'dtPeDataFinal
        '
        Me.dtPeDataFinal.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataFinal.Checked = False
        Me.dtPeDataFinal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPeDataFinal.Location = New System.Drawing.Point(726, 42)
        Me.dtPeDataFinal.Name = "dtPeDataFinal"
        Me.dtPeDataFinal.ShowCheckBox = True
        Me.dtPeDataFinal.Size = New System.Drawing.Size(137, 27)
        Me.dtPeDataFinal.TabIndex = 4719
        Me.dtPeDataFinal.Tag = ""
        '
        'dtPeDataInicio
        '
        Me.dtPeDataInicio.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataInicio.Checked = False
        Me.dtPeDataInicio.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPeDataInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPeDataInicio.Location = New System.Drawing.Point(573, 44)
        Me.dtPeDataInicio.Name = "dtPeDataInicio"
        Me.dtPeDataInicio.ShowCheckBox = True
        Me.dtPeDataInicio.Size = New System.Drawing.Size(137, 27)
        Me.dtPeDataInicio.TabIndex = 4718
        Me.dtPeDataInicio.Tag = ""
        '
        'tabAbas
        '
        Me.tabAbas.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabAbas.Controls.Add(Me.TabPage1)
        Me.tabAbas.Controls.Add(Me.TabPage2)
        Me.tabAbas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabAbas.ItemSize = New System.Drawing.Size(20, 20)
        Me.tabAbas.Location = New System.Drawing.Point(0, 109)
        Me.tabAbas.Name = "tabAbas"
        Me.tabAbas.PN_MostraAbas = True
        Me.tabAbas.SelectedIndex = 0
        Me.tabAbas.Size = New System.Drawing.Size(1117, 433)
        Me.tabAbas.TabIndex = 4717
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.lblTotal)
        Me.TabPage1.Controls.Add(Me.btnNegado)
        Me.TabPage1.Controls.Add(Me.btnNegociacao)
        Me.TabPage1.Controls.Add(Me.btnExecutada)
        Me.TabPage1.Controls.Add(Me.btnExcluir)
        Me.TabPage1.Controls.Add(Me.grdTarefas)
        Me.TabPage1.Controls.Add(Me.btnAberta)
        Me.TabPage1.Location = New System.Drawing.Point(0, -4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1117, 418)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'btnNegado
        '
        Me.btnNegado.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnNegado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnNegado.FlatAppearance.BorderSize = 0
        Me.btnNegado.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnNegado.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnNegado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNegado.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnNegado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNegado.ForeColor = System.Drawing.Color.White
        Me.btnNegado.IconChar = FontAwesome.Sharp.IconChar.ThumbsDown
        Me.btnNegado.IconColor = System.Drawing.Color.White
        Me.btnNegado.IconSize = 24
        Me.btnNegado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNegado.Location = New System.Drawing.Point(361, 388)
        Me.btnNegado.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNegado.Name = "btnNegado"
        Me.btnNegado.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnNegado.PN_BorderRadius = 4
        Me.btnNegado.PN_BorderSize = 1
        Me.btnNegado.PN_Checked = False
        Me.btnNegado.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnNegado.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnNegado.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnNegado.PN_IsCheck = False
        Me.btnNegado.PN_Style = Nothing
        Me.btnNegado.Rotation = 0R
        Me.btnNegado.Size = New System.Drawing.Size(132, 38)
        Me.btnNegado.TabIndex = 4720
        Me.btnNegado.Text = "Negada"
        Me.btnNegado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNegado.UseVisualStyleBackColor = False
        '
        'btnNegociacao
        '
        Me.btnNegociacao.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.btnNegociacao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.btnNegociacao.FlatAppearance.BorderSize = 0
        Me.btnNegociacao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.btnNegociacao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.btnNegociacao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNegociacao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnNegociacao.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNegociacao.ForeColor = System.Drawing.Color.White
        Me.btnNegociacao.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.btnNegociacao.IconColor = System.Drawing.Color.White
        Me.btnNegociacao.IconSize = 24
        Me.btnNegociacao.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNegociacao.Location = New System.Drawing.Point(211, 388)
        Me.btnNegociacao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNegociacao.Name = "btnNegociacao"
        Me.btnNegociacao.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnNegociacao.PN_BorderRadius = 4
        Me.btnNegociacao.PN_BorderSize = 1
        Me.btnNegociacao.PN_Checked = False
        Me.btnNegociacao.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnNegociacao.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnNegociacao.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnNegociacao.PN_IsCheck = False
        Me.btnNegociacao.PN_Style = Nothing
        Me.btnNegociacao.Rotation = 0R
        Me.btnNegociacao.Size = New System.Drawing.Size(132, 38)
        Me.btnNegociacao.TabIndex = 4719
        Me.btnNegociacao.Text = "Negociação"
        Me.btnNegociacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNegociacao.UseVisualStyleBackColor = False
        '
        'btnExecutada
        '
        Me.btnExecutada.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnExecutada.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnExecutada.FlatAppearance.BorderSize = 0
        Me.btnExecutada.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnExecutada.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnExecutada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExecutada.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnExecutada.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExecutada.ForeColor = System.Drawing.Color.White
        Me.btnExecutada.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnExecutada.IconColor = System.Drawing.Color.White
        Me.btnExecutada.IconSize = 24
        Me.btnExecutada.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExecutada.Location = New System.Drawing.Point(661, 388)
        Me.btnExecutada.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExecutada.Name = "btnExecutada"
        Me.btnExecutada.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnExecutada.PN_BorderRadius = 4
        Me.btnExecutada.PN_BorderSize = 1
        Me.btnExecutada.PN_Checked = False
        Me.btnExecutada.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnExecutada.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnExecutada.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnExecutada.PN_IsCheck = False
        Me.btnExecutada.PN_Style = Nothing
        Me.btnExecutada.Rotation = 0R
        Me.btnExecutada.Size = New System.Drawing.Size(132, 38)
        Me.btnExecutada.TabIndex = 4717
        Me.btnExecutada.Text = "Executada"
        Me.btnExecutada.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExecutada.UseVisualStyleBackColor = False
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
        Me.btnExcluir.Location = New System.Drawing.Point(511, 388)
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
        Me.btnExcluir.PN_Style = Nothing
        Me.btnExcluir.Rotation = 0R
        Me.btnExcluir.Size = New System.Drawing.Size(132, 38)
        Me.btnExcluir.TabIndex = 4718
        Me.btnExcluir.Text = "Excluir"
        Me.btnExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExcluir.UseVisualStyleBackColor = False
        '
        'grdTarefas
        '
        Me.grdTarefas.AllowUserToAddRows = False
        Me.grdTarefas.AllowUserToOrderColumns = True
        Me.grdTarefas.AllowUserToResizeRows = False
        Me.grdTarefas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdTarefas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdTarefas.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdTarefas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(190, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdTarefas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdTarefas.ColumnHeadersHeight = 35
        Me.grdTarefas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdTarefas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coltId, Me.colcDataPrev, Me.colcDataPraz, Me.colcSituacao, Me.colmMetaMensal, Me.colcDataInc})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdTarefas.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdTarefas.EnableHeadersVisualStyles = False
        Me.grdTarefas.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdTarefas.Location = New System.Drawing.Point(44, 0)
        Me.grdTarefas.MultiSelect = False
        Me.grdTarefas.Name = "grdTarefas"
        Me.grdTarefas.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdTarefas.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdTarefas.RowHeadersVisible = False
        Me.grdTarefas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.grdTarefas.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.grdTarefas.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdTarefas.RowTemplate.Height = 28
        Me.grdTarefas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdTarefas.ShowEditingIcon = False
        Me.grdTarefas.Size = New System.Drawing.Size(1020, 372)
        Me.grdTarefas.TabIndex = 4713
        '
        'coltId
        '
        Me.coltId.DataPropertyName = "Id"
        Me.coltId.HeaderText = "Id"
        Me.coltId.Name = "coltId"
        Me.coltId.ReadOnly = True
        Me.coltId.Visible = False
        '
        'colcDataPrev
        '
        Me.colcDataPrev.DataPropertyName = "LembrarEm"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "d"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.colcDataPrev.DefaultCellStyle = DataGridViewCellStyle11
        Me.colcDataPrev.HeaderText = "Previsão"
        Me.colcDataPrev.Name = "colcDataPrev"
        Me.colcDataPrev.ReadOnly = True
        Me.colcDataPrev.Width = 120
        '
        'colcDataPraz
        '
        Me.colcDataPraz.HeaderText = "Prazo"
        Me.colcDataPraz.Name = "colcDataPraz"
        Me.colcDataPraz.ReadOnly = True
        '
        'colcSituacao
        '
        Me.colcSituacao.DataPropertyName = "Fase"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colcSituacao.DefaultCellStyle = DataGridViewCellStyle12
        Me.colcSituacao.HeaderText = "Situação"
        Me.colcSituacao.Name = "colcSituacao"
        Me.colcSituacao.ReadOnly = True
        '
        'colmMetaMensal
        '
        Me.colmMetaMensal.DataPropertyName = "Descricao"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colmMetaMensal.DefaultCellStyle = DataGridViewCellStyle7
        Me.colmMetaMensal.HeaderText = "Atividade"
        Me.colmMetaMensal.Name = "colmMetaMensal"
        Me.colmMetaMensal.ReadOnly = True
        Me.colmMetaMensal.Width = 1200
        '
        'colcDataInc
        '
        Me.colcDataInc.DataPropertyName = "DataInclusao"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "d"
        Me.colcDataInc.DefaultCellStyle = DataGridViewCellStyle8
        Me.colcDataInc.HeaderText = "Inclusão"
        Me.colcDataInc.Name = "colcDataInc"
        Me.colcDataInc.ReadOnly = True
        Me.colcDataInc.Width = 120
        '
        'btnAberta
        '
        Me.btnAberta.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAberta.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAberta.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnAberta.FlatAppearance.BorderSize = 0
        Me.btnAberta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnAberta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnAberta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAberta.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnAberta.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAberta.ForeColor = System.Drawing.Color.White
        Me.btnAberta.IconChar = FontAwesome.Sharp.IconChar.Flag
        Me.btnAberta.IconColor = System.Drawing.Color.White
        Me.btnAberta.IconSize = 24
        Me.btnAberta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAberta.Location = New System.Drawing.Point(61, 388)
        Me.btnAberta.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAberta.Name = "btnAberta"
        Me.btnAberta.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnAberta.PN_BorderRadius = 4
        Me.btnAberta.PN_BorderSize = 1
        Me.btnAberta.PN_Checked = False
        Me.btnAberta.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAberta.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAberta.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnAberta.PN_IsCheck = False
        Me.btnAberta.PN_Style = Nothing
        Me.btnAberta.Rotation = 0R
        Me.btnAberta.Size = New System.Drawing.Size(132, 38)
        Me.btnAberta.TabIndex = 4716
        Me.btnAberta.Text = "Aberta"
        Me.btnAberta.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAberta.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.btnVoltarG)
        Me.TabPage2.Controls.Add(Me.btnSalvarFer)
        Me.TabPage2.Controls.Add(Me.grdFeriados)
        Me.TabPage2.Location = New System.Drawing.Point(0, -4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1117, 418)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'btnVoltarG
        '
        Me.btnVoltarG.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnVoltarG.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarG.FlatAppearance.BorderSize = 0
        Me.btnVoltarG.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btnVoltarG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.btnVoltarG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVoltarG.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVoltarG.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnVoltarG.ForeColor = System.Drawing.Color.White
        Me.btnVoltarG.IconChar = FontAwesome.Sharp.IconChar.ArrowLeft
        Me.btnVoltarG.IconColor = System.Drawing.Color.White
        Me.btnVoltarG.IconSize = 24
        Me.btnVoltarG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoltarG.Location = New System.Drawing.Point(44, 349)
        Me.btnVoltarG.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoltarG.Name = "btnVoltarG"
        Me.btnVoltarG.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnVoltarG.PN_BorderRadius = 4
        Me.btnVoltarG.PN_BorderSize = 1
        Me.btnVoltarG.PN_Checked = False
        Me.btnVoltarG.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnVoltarG.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnVoltarG.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnVoltarG.PN_IsCheck = False
        Me.btnVoltarG.PN_Style = Nothing
        Me.btnVoltarG.Rotation = 0R
        Me.btnVoltarG.Size = New System.Drawing.Size(132, 38)
        Me.btnVoltarG.TabIndex = 4713
        Me.btnVoltarG.Text = "Voltar"
        Me.btnVoltarG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoltarG.UseVisualStyleBackColor = False
        '
        'btnSalvarFer
        '
        Me.btnSalvarFer.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnSalvarFer.FlatAppearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSalvarFer.FlatAppearance.BorderSize = 0
        Me.btnSalvarFer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnSalvarFer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnSalvarFer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalvarFer.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnSalvarFer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvarFer.ForeColor = System.Drawing.Color.White
        Me.btnSalvarFer.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnSalvarFer.IconColor = System.Drawing.Color.White
        Me.btnSalvarFer.IconSize = 24
        Me.btnSalvarFer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvarFer.Location = New System.Drawing.Point(326, 349)
        Me.btnSalvarFer.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalvarFer.Name = "btnSalvarFer"
        Me.btnSalvarFer.PN_BorderBackColor = System.Drawing.SystemColors.Control
        Me.btnSalvarFer.PN_BorderRadius = 4
        Me.btnSalvarFer.PN_BorderSize = 1
        Me.btnSalvarFer.PN_Checked = False
        Me.btnSalvarFer.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnSalvarFer.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnSalvarFer.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnSalvarFer.PN_IsCheck = False
        Me.btnSalvarFer.PN_Style = Nothing
        Me.btnSalvarFer.Rotation = 0R
        Me.btnSalvarFer.Size = New System.Drawing.Size(132, 38)
        Me.btnSalvarFer.TabIndex = 4712
        Me.btnSalvarFer.Text = "Salvar"
        Me.btnSalvarFer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSalvarFer.UseVisualStyleBackColor = False
        '
        'grdFeriados
        '
        Me.grdFeriados.AllowUserToDeleteRows = False
        Me.grdFeriados.AllowUserToResizeRows = False
        Me.grdFeriados.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.grdFeriados.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdFeriados.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.grdFeriados.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(176, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFeriados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdFeriados.ColumnHeadersHeight = 35
        Me.grdFeriados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grdFeriados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colbId, Me.colfDS, Me.colFData, Me.colfDescricao})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFeriados.DefaultCellStyle = DataGridViewCellStyle14
        Me.grdFeriados.EnableHeadersVisualStyles = False
        Me.grdFeriados.GridColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grdFeriados.Location = New System.Drawing.Point(158, 43)
        Me.grdFeriados.MultiSelect = False
        Me.grdFeriados.Name = "grdFeriados"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFeriados.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.grdFeriados.RowHeadersVisible = False
        Me.grdFeriados.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(248, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.grdFeriados.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.grdFeriados.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdFeriados.RowTemplate.Height = 28
        Me.grdFeriados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdFeriados.ShowEditingIcon = False
        Me.grdFeriados.Size = New System.Drawing.Size(468, 273)
        Me.grdFeriados.TabIndex = 4628
        '
        'colbId
        '
        Me.colbId.DataPropertyName = "Id"
        Me.colbId.HeaderText = "Id"
        Me.colbId.Name = "colbId"
        Me.colbId.Visible = False
        '
        'colfDS
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Gainsboro
        Me.colfDS.DefaultCellStyle = DataGridViewCellStyle15
        Me.colfDS.HeaderText = "DS"
        Me.colfDS.Name = "colfDS"
        Me.colfDS.ReadOnly = True
        Me.colfDS.Width = 120
        '
        'colFData
        '
        Me.colFData.DataPropertyName = "Data"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "d"
        Me.colFData.DefaultCellStyle = DataGridViewCellStyle4
        Me.colFData.HeaderText = "Data"
        Me.colFData.Name = "colFData"
        Me.colFData.Width = 120
        '
        'colfDescricao
        '
        Me.colfDescricao.DataPropertyName = "Descricao"
        Me.colfDescricao.HeaderText = "Descrição"
        Me.colfDescricao.Name = "colfDescricao"
        Me.colfDescricao.Width = 200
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
        Me.btnAtualizar.IconColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.btnAtualizar.IconSize = 35
        Me.btnAtualizar.Location = New System.Drawing.Point(1022, 47)
        Me.btnAtualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAtualizar.Name = "btnAtualizar"
        Me.btnAtualizar.PN_BorderBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAtualizar.PN_BorderRadius = 0
        Me.btnAtualizar.PN_BorderSize = 0
        Me.btnAtualizar.PN_Checked = False
        Me.btnAtualizar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnAtualizar.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAtualizar.PN_IsCheck = False
        Me.btnAtualizar.PN_Style = Nothing
        Me.btnAtualizar.Rotation = 0R
        Me.btnAtualizar.Size = New System.Drawing.Size(42, 42)
        Me.btnAtualizar.TabIndex = 4598
        Me.btnAtualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAtualizar.UseVisualStyleBackColor = False
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.DimGray
        Me.lblTotal.Location = New System.Drawing.Point(805, 398)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(259, 20)
        Me.lblTotal.TabIndex = 4721
        Me.lblTotal.Text = "999 atividades"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fAtividades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1129, 602)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlMenuL)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fAtividades"
        Me.Text = "Tarefas / atividades"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        Me.tabAbas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.grdTarefas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.grdFeriados, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnAVendas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnAReceber As FontAwesome.Sharp.IconButton
    Friend WithEvents btnTitMenuH As FontAwesome.Sharp.IconButton
    Friend WithEvents btnMFechar As PN_BtnFA
    Friend WithEvents btnAOutros As PN_BtnFA
    Friend WithEvents btnACadastro As PN_BtnFA
    Friend WithEvents btnTitMenuL As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlBorda As Panel
    Friend WithEvents pnlBody As Panel
    Friend WithEvents btnAtualizar As PN_BtnFA
    Friend WithEvents grdTarefas As DataGridView
    Friend WithEvents tabAbas As PN_Tab
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents btnAberta As PN_BtnFA
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents btnSalvarFer As PN_BtnFA
    Friend WithEvents grdFeriados As DataGridView
    Friend WithEvents btnVoltarG As PN_BtnFA
    Friend WithEvents colbId As DataGridViewTextBoxColumn
    Friend WithEvents colfDS As DataGridViewTextBoxColumn
    Friend WithEvents colFData As DataGridViewTextBoxColumn
    Friend WithEvents colfDescricao As DataGridViewTextBoxColumn
    Friend WithEvents btnNegociacao As PN_BtnFA
    Friend WithEvents btnExecutada As PN_BtnFA
    Friend WithEvents btnExcluir As PN_BtnFA
    Friend WithEvents Label15 As Label
    Friend WithEvents dtPeDataFinal As DateTimePicker
    Friend WithEvents dtPeDataInicio As DateTimePicker
    Friend WithEvents coltId As DataGridViewTextBoxColumn
    Friend WithEvents colcDataPrev As DataGridViewTextBoxColumn
    Friend WithEvents colcDataPraz As DataGridViewTextBoxColumn
    Friend WithEvents colcSituacao As DataGridViewTextBoxColumn
    Friend WithEvents colmMetaMensal As DataGridViewTextBoxColumn
    Friend WithEvents colcDataInc As DataGridViewTextBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents txtDescricao As PN_Text
    Friend WithEvents Label1 As Label
    Friend WithEvents cboSituacao As ComboBox
    Friend WithEvents btnNegado As PN_BtnFA
    Friend WithEvents lblTotal As Label
End Class
