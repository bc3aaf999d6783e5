<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ml_Inicio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnVeltatia = New FontAwesome.Sharp.IconButton()
        Me.btnMConfig = New FontAwesome.Sharp.IconButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDRE = New FontAwesome.Sharp.IconButton()
        Me.IconButton2 = New FontAwesome.Sharp.IconButton()
        Me.btnConsultas = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnLMetas = New FontAwesome.Sharp.IconButton()
        Me.btnUser = New FontAwesome.Sharp.IconButton()
        Me.btnProdutos = New FontAwesome.Sharp.IconButton()
        Me.btnClientes = New FontAwesome.Sharp.IconButton()
        Me.btnEdit = New FontAwesome.Sharp.IconButton()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pnlLinhaTitulo = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdTitulo = New FontAwesome.Sharp.IconButton()
        Me.btnATarefas = New FontAwesome.Sharp.IconButton()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlLinhaTitulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnVeltatia)
        Me.pnlMenuL.Controls.Add(Me.btnMConfig)
        Me.pnlMenuL.Controls.Add(Me.Panel2)
        Me.pnlMenuL.Controls.Add(Me.btnDRE)
        Me.pnlMenuL.Controls.Add(Me.btnATarefas)
        Me.pnlMenuL.Controls.Add(Me.IconButton2)
        Me.pnlMenuL.Controls.Add(Me.btnConsultas)
        Me.pnlMenuL.Controls.Add(Me.Panel1)
        Me.pnlMenuL.Controls.Add(Me.btnLMetas)
        Me.pnlMenuL.Controls.Add(Me.btnUser)
        Me.pnlMenuL.Controls.Add(Me.btnProdutos)
        Me.pnlMenuL.Controls.Add(Me.btnClientes)
        Me.pnlMenuL.Controls.Add(Me.btnEdit)
        Me.pnlMenuL.Controls.Add(Me.btnMeuDia)
        Me.pnlMenuL.Controls.Add(Me.Panel5)
        Me.pnlMenuL.Controls.Add(Me.pnlLinhaTitulo)
        Me.pnlMenuL.Controls.Add(Me.cmdTitulo)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 0)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(210, 662)
        Me.pnlMenuL.TabIndex = 184
        '
        'btnVeltatia
        '
        Me.btnVeltatia.BackColor = System.Drawing.Color.Transparent
        Me.btnVeltatia.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVeltatia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnVeltatia.FlatAppearance.BorderSize = 0
        Me.btnVeltatia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnVeltatia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnVeltatia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVeltatia.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnVeltatia.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVeltatia.ForeColor = System.Drawing.Color.White
        Me.btnVeltatia.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnVeltatia.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnVeltatia.IconSize = 28
        Me.btnVeltatia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVeltatia.Location = New System.Drawing.Point(0, 443)
        Me.btnVeltatia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVeltatia.Name = "btnVeltatia"
        Me.btnVeltatia.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnVeltatia.Rotation = 0R
        Me.btnVeltatia.Size = New System.Drawing.Size(210, 40)
        Me.btnVeltatia.TabIndex = 17
        Me.btnVeltatia.Text = "Veltatia"
        Me.btnVeltatia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVeltatia.UseVisualStyleBackColor = False
        '
        'btnMConfig
        '
        Me.btnMConfig.BackColor = System.Drawing.Color.Transparent
        Me.btnMConfig.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMConfig.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMConfig.FlatAppearance.BorderSize = 0
        Me.btnMConfig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnMConfig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMConfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMConfig.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMConfig.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMConfig.ForeColor = System.Drawing.Color.White
        Me.btnMConfig.IconChar = FontAwesome.Sharp.IconChar.Cogs
        Me.btnMConfig.IconColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnMConfig.IconSize = 28
        Me.btnMConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMConfig.Location = New System.Drawing.Point(0, 403)
        Me.btnMConfig.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMConfig.Name = "btnMConfig"
        Me.btnMConfig.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnMConfig.Rotation = 0R
        Me.btnMConfig.Size = New System.Drawing.Size(210, 40)
        Me.btnMConfig.TabIndex = 31
        Me.btnMConfig.Text = "Config"
        Me.btnMConfig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMConfig.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 393)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 10)
        Me.Panel2.TabIndex = 28
        '
        'btnDRE
        '
        Me.btnDRE.BackColor = System.Drawing.Color.Transparent
        Me.btnDRE.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDRE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnDRE.FlatAppearance.BorderSize = 0
        Me.btnDRE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnDRE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnDRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDRE.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnDRE.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDRE.ForeColor = System.Drawing.Color.White
        Me.btnDRE.IconChar = FontAwesome.Sharp.IconChar.ChartPie
        Me.btnDRE.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDRE.IconSize = 22
        Me.btnDRE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDRE.Location = New System.Drawing.Point(0, 363)
        Me.btnDRE.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDRE.Name = "btnDRE"
        Me.btnDRE.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnDRE.Rotation = 0R
        Me.btnDRE.Size = New System.Drawing.Size(210, 30)
        Me.btnDRE.TabIndex = 24
        Me.btnDRE.Text = "DRE"
        Me.btnDRE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDRE.UseVisualStyleBackColor = False
        '
        'IconButton2
        '
        Me.IconButton2.BackColor = System.Drawing.Color.Transparent
        Me.IconButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.IconButton2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.IconButton2.FlatAppearance.BorderSize = 0
        Me.IconButton2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.IconButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.IconButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton2.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconButton2.ForeColor = System.Drawing.Color.White
        Me.IconButton2.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.IconButton2.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IconButton2.IconSize = 22
        Me.IconButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconButton2.Location = New System.Drawing.Point(0, 303)
        Me.IconButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.IconButton2.Name = "IconButton2"
        Me.IconButton2.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.IconButton2.Rotation = 0R
        Me.IconButton2.Size = New System.Drawing.Size(210, 30)
        Me.IconButton2.TabIndex = 23
        Me.IconButton2.Text = "Vendas"
        Me.IconButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton2.UseVisualStyleBackColor = False
        '
        'btnConsultas
        '
        Me.btnConsultas.BackColor = System.Drawing.Color.Transparent
        Me.btnConsultas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnConsultas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnConsultas.FlatAppearance.BorderSize = 0
        Me.btnConsultas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnConsultas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnConsultas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConsultas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConsultas.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsultas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnConsultas.IconChar = FontAwesome.Sharp.IconChar.FolderOpen
        Me.btnConsultas.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnConsultas.IconSize = 28
        Me.btnConsultas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConsultas.Location = New System.Drawing.Point(0, 263)
        Me.btnConsultas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConsultas.Name = "btnConsultas"
        Me.btnConsultas.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnConsultas.Rotation = 0R
        Me.btnConsultas.Size = New System.Drawing.Size(210, 40)
        Me.btnConsultas.TabIndex = 16
        Me.btnConsultas.Text = "Consultas"
        Me.btnConsultas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConsultas.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 253)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 10)
        Me.Panel1.TabIndex = 25
        '
        'btnLMetas
        '
        Me.btnLMetas.BackColor = System.Drawing.Color.Transparent
        Me.btnLMetas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLMetas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLMetas.FlatAppearance.BorderSize = 0
        Me.btnLMetas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLMetas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLMetas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLMetas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLMetas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLMetas.ForeColor = System.Drawing.Color.White
        Me.btnLMetas.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnLMetas.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLMetas.IconSize = 22
        Me.btnLMetas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLMetas.Location = New System.Drawing.Point(0, 223)
        Me.btnLMetas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLMetas.Name = "btnLMetas"
        Me.btnLMetas.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLMetas.Rotation = 0R
        Me.btnLMetas.Size = New System.Drawing.Size(210, 30)
        Me.btnLMetas.TabIndex = 33
        Me.btnLMetas.Text = "Vendas / metas"
        Me.btnLMetas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLMetas.UseVisualStyleBackColor = False
        '
        'btnUser
        '
        Me.btnUser.BackColor = System.Drawing.Color.Transparent
        Me.btnUser.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnUser.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnUser.FlatAppearance.BorderSize = 0
        Me.btnUser.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnUser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUser.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnUser.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUser.ForeColor = System.Drawing.Color.White
        Me.btnUser.IconChar = FontAwesome.Sharp.IconChar.IdBadge
        Me.btnUser.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnUser.IconSize = 22
        Me.btnUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUser.Location = New System.Drawing.Point(0, 193)
        Me.btnUser.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUser.Name = "btnUser"
        Me.btnUser.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnUser.Rotation = 0R
        Me.btnUser.Size = New System.Drawing.Size(210, 30)
        Me.btnUser.TabIndex = 32
        Me.btnUser.Text = "Usuários"
        Me.btnUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUser.UseVisualStyleBackColor = False
        '
        'btnProdutos
        '
        Me.btnProdutos.BackColor = System.Drawing.Color.Transparent
        Me.btnProdutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProdutos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnProdutos.FlatAppearance.BorderSize = 0
        Me.btnProdutos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnProdutos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnProdutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProdutos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnProdutos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProdutos.ForeColor = System.Drawing.Color.White
        Me.btnProdutos.IconChar = FontAwesome.Sharp.IconChar.Gift
        Me.btnProdutos.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnProdutos.IconSize = 22
        Me.btnProdutos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProdutos.Location = New System.Drawing.Point(0, 163)
        Me.btnProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProdutos.Name = "btnProdutos"
        Me.btnProdutos.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnProdutos.Rotation = 0R
        Me.btnProdutos.Size = New System.Drawing.Size(210, 30)
        Me.btnProdutos.TabIndex = 26
        Me.btnProdutos.Text = "Produtos"
        Me.btnProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdutos.UseVisualStyleBackColor = False
        '
        'btnClientes
        '
        Me.btnClientes.BackColor = System.Drawing.Color.Transparent
        Me.btnClientes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnClientes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnClientes.FlatAppearance.BorderSize = 0
        Me.btnClientes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnClientes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClientes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnClientes.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClientes.ForeColor = System.Drawing.Color.White
        Me.btnClientes.IconChar = FontAwesome.Sharp.IconChar.UserCheck
        Me.btnClientes.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClientes.IconSize = 22
        Me.btnClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClientes.Location = New System.Drawing.Point(0, 133)
        Me.btnClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClientes.Name = "btnClientes"
        Me.btnClientes.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnClientes.Rotation = 0R
        Me.btnClientes.Size = New System.Drawing.Size(210, 30)
        Me.btnClientes.TabIndex = 27
        Me.btnClientes.Text = "Clientes"
        Me.btnClientes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClientes.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEdit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnEdit.FlatAppearance.BorderSize = 0
        Me.btnEdit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEdit.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnEdit.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnEdit.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnEdit.IconSize = 28
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(0, 93)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnEdit.Rotation = 0R
        Me.btnEdit.Size = New System.Drawing.Size(210, 40)
        Me.btnEdit.TabIndex = 15
        Me.btnEdit.Text = "Cadastros"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnMeuDia
        '
        Me.btnMeuDia.BackColor = System.Drawing.Color.Transparent
        Me.btnMeuDia.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMeuDia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMeuDia.FlatAppearance.BorderSize = 0
        Me.btnMeuDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnMeuDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMeuDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMeuDia.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMeuDia.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeuDia.ForeColor = System.Drawing.Color.White
        Me.btnMeuDia.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.btnMeuDia.IconColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnMeuDia.IconSize = 28
        Me.btnMeuDia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMeuDia.Location = New System.Drawing.Point(0, 53)
        Me.btnMeuDia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMeuDia.Name = "btnMeuDia"
        Me.btnMeuDia.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnMeuDia.Rotation = 0R
        Me.btnMeuDia.Size = New System.Drawing.Size(210, 40)
        Me.btnMeuDia.TabIndex = 19
        Me.btnMeuDia.Text = "Meu dia"
        Me.btnMeuDia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuDia.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 43)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(210, 10)
        Me.Panel5.TabIndex = 30
        '
        'pnlLinhaTitulo
        '
        Me.pnlLinhaTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.pnlLinhaTitulo.Controls.Add(Me.Panel4)
        Me.pnlLinhaTitulo.Controls.Add(Me.Panel3)
        Me.pnlLinhaTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLinhaTitulo.Location = New System.Drawing.Point(0, 42)
        Me.pnlLinhaTitulo.Name = "pnlLinhaTitulo"
        Me.pnlLinhaTitulo.Size = New System.Drawing.Size(210, 1)
        Me.pnlLinhaTitulo.TabIndex = 29
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(194, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(16, 1)
        Me.Panel4.TabIndex = 27
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(16, 1)
        Me.Panel3.TabIndex = 26
        '
        'cmdTitulo
        '
        Me.cmdTitulo.BackColor = System.Drawing.Color.Transparent
        Me.cmdTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdTitulo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdTitulo.FlatAppearance.BorderSize = 0
        Me.cmdTitulo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdTitulo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTitulo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.cmdTitulo.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconChar = FontAwesome.Sharp.IconChar.Home
        Me.cmdTitulo.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconSize = 28
        Me.cmdTitulo.Location = New System.Drawing.Point(0, 0)
        Me.cmdTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTitulo.Name = "cmdTitulo"
        Me.cmdTitulo.Rotation = 0R
        Me.cmdTitulo.Size = New System.Drawing.Size(210, 42)
        Me.cmdTitulo.TabIndex = 18
        Me.cmdTitulo.Text = "Administrativo"
        Me.cmdTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTitulo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTitulo.UseVisualStyleBackColor = False
        '
        'btnATarefas
        '
        Me.btnATarefas.BackColor = System.Drawing.Color.Transparent
        Me.btnATarefas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnATarefas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnATarefas.FlatAppearance.BorderSize = 0
        Me.btnATarefas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnATarefas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnATarefas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnATarefas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnATarefas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnATarefas.ForeColor = System.Drawing.Color.White
        Me.btnATarefas.IconChar = FontAwesome.Sharp.IconChar.Columns
        Me.btnATarefas.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnATarefas.IconSize = 22
        Me.btnATarefas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnATarefas.Location = New System.Drawing.Point(0, 333)
        Me.btnATarefas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnATarefas.Name = "btnATarefas"
        Me.btnATarefas.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnATarefas.Rotation = 0R
        Me.btnATarefas.Size = New System.Drawing.Size(210, 30)
        Me.btnATarefas.TabIndex = 34
        Me.btnATarefas.Text = "Tarefas"
        Me.btnATarefas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnATarefas.UseVisualStyleBackColor = False
        '
        'ml_Inicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 662)
        Me.Controls.Add(Me.pnlMenuL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ml_Inicio"
        Me.Text = "Início"
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlLinhaTitulo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMenuL As Panel
    Friend WithEvents btnVeltatia As FontAwesome.Sharp.IconButton
    Friend WithEvents btnConsultas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnEdit As FontAwesome.Sharp.IconButton
    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents cmdTitulo As FontAwesome.Sharp.IconButton
    Friend WithEvents btnDRE As FontAwesome.Sharp.IconButton
    Friend WithEvents IconButton2 As FontAwesome.Sharp.IconButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnProdutos As FontAwesome.Sharp.IconButton
    Friend WithEvents btnClientes As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlLinhaTitulo As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnMConfig As FontAwesome.Sharp.IconButton
    Friend WithEvents btnUser As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLMetas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnATarefas As FontAwesome.Sharp.IconButton
End Class
