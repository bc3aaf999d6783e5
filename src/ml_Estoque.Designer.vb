<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ml_Estoque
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
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnLAConsEmissao = New FontAwesome.Sharp.IconButton()
        Me.btnLAFaltas = New FontAwesome.Sharp.IconButton()
        Me.btnLAConsEstoque = New FontAwesome.Sharp.IconButton()
        Me.btnLAConsCompras = New FontAwesome.Sharp.IconButton()
        Me.btnLAConsPedidos = New FontAwesome.Sharp.IconButton()
        Me.IconButton4 = New FontAwesome.Sharp.IconButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnLCompras = New FontAwesome.Sharp.IconButton()
        Me.btnLPedidos = New FontAwesome.Sharp.IconButton()
        Me.btnConsultas = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnLFornecedores = New FontAwesome.Sharp.IconButton()
        Me.btnProdutos = New FontAwesome.Sharp.IconButton()
        Me.btnEdit = New FontAwesome.Sharp.IconButton()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pnlLinhaTitulo = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdTitulo = New FontAwesome.Sharp.IconButton()
        Me.btnLNFe = New FontAwesome.Sharp.IconButton()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlLinhaTitulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnLAFaltas)
        Me.pnlMenuL.Controls.Add(Me.btnLAConsEstoque)
        Me.pnlMenuL.Controls.Add(Me.btnLAConsEmissao)
        Me.pnlMenuL.Controls.Add(Me.btnLAConsCompras)
        Me.pnlMenuL.Controls.Add(Me.btnLAConsPedidos)
        Me.pnlMenuL.Controls.Add(Me.IconButton4)
        Me.pnlMenuL.Controls.Add(Me.Panel2)
        Me.pnlMenuL.Controls.Add(Me.btnLNFe)
        Me.pnlMenuL.Controls.Add(Me.btnLCompras)
        Me.pnlMenuL.Controls.Add(Me.btnLPedidos)
        Me.pnlMenuL.Controls.Add(Me.btnConsultas)
        Me.pnlMenuL.Controls.Add(Me.Panel1)
        Me.pnlMenuL.Controls.Add(Me.btnLFornecedores)
        Me.pnlMenuL.Controls.Add(Me.btnProdutos)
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
        'btnLAConsEmissao
        '
        Me.btnLAConsEmissao.BackColor = System.Drawing.Color.Transparent
        Me.btnLAConsEmissao.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAConsEmissao.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLAConsEmissao.FlatAppearance.BorderSize = 0
        Me.btnLAConsEmissao.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLAConsEmissao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLAConsEmissao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLAConsEmissao.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLAConsEmissao.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLAConsEmissao.ForeColor = System.Drawing.Color.White
        Me.btnLAConsEmissao.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnLAConsEmissao.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLAConsEmissao.IconSize = 22
        Me.btnLAConsEmissao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAConsEmissao.Location = New System.Drawing.Point(0, 443)
        Me.btnLAConsEmissao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAConsEmissao.Name = "btnLAConsEmissao"
        Me.btnLAConsEmissao.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAConsEmissao.Rotation = 0.0R
        Me.btnLAConsEmissao.Size = New System.Drawing.Size(210, 30)
        Me.btnLAConsEmissao.TabIndex = 47
        Me.btnLAConsEmissao.Text = "Emissão DF-e"
        Me.btnLAConsEmissao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAConsEmissao.UseVisualStyleBackColor = False
        '
        'btnLAFaltas
        '
        Me.btnLAFaltas.BackColor = System.Drawing.Color.Transparent
        Me.btnLAFaltas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAFaltas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLAFaltas.FlatAppearance.BorderSize = 0
        Me.btnLAFaltas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLAFaltas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLAFaltas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLAFaltas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLAFaltas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLAFaltas.ForeColor = System.Drawing.Color.White
        Me.btnLAFaltas.IconChar = FontAwesome.Sharp.IconChar.ExclamationTriangle
        Me.btnLAFaltas.IconColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.btnLAFaltas.IconSize = 22
        Me.btnLAFaltas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAFaltas.Location = New System.Drawing.Point(0, 503)
        Me.btnLAFaltas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAFaltas.Name = "btnLAFaltas"
        Me.btnLAFaltas.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAFaltas.Rotation = 0.0R
        Me.btnLAFaltas.Size = New System.Drawing.Size(210, 30)
        Me.btnLAFaltas.TabIndex = 46
        Me.btnLAFaltas.Text = "Produtos Faltas"
        Me.btnLAFaltas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAFaltas.UseVisualStyleBackColor = False
        '
        'btnLAConsEstoque
        '
        Me.btnLAConsEstoque.BackColor = System.Drawing.Color.Transparent
        Me.btnLAConsEstoque.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAConsEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLAConsEstoque.FlatAppearance.BorderSize = 0
        Me.btnLAConsEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLAConsEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLAConsEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLAConsEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLAConsEstoque.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLAConsEstoque.ForeColor = System.Drawing.Color.White
        Me.btnLAConsEstoque.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnLAConsEstoque.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLAConsEstoque.IconSize = 22
        Me.btnLAConsEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAConsEstoque.Location = New System.Drawing.Point(0, 473)
        Me.btnLAConsEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAConsEstoque.Name = "btnLAConsEstoque"
        Me.btnLAConsEstoque.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAConsEstoque.Rotation = 0.0R
        Me.btnLAConsEstoque.Size = New System.Drawing.Size(210, 30)
        Me.btnLAConsEstoque.TabIndex = 43
        Me.btnLAConsEstoque.Text = "Estoque"
        Me.btnLAConsEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAConsEstoque.UseVisualStyleBackColor = False
        '
        'btnLAConsCompras
        '
        Me.btnLAConsCompras.BackColor = System.Drawing.Color.Transparent
        Me.btnLAConsCompras.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAConsCompras.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLAConsCompras.FlatAppearance.BorderSize = 0
        Me.btnLAConsCompras.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLAConsCompras.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLAConsCompras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLAConsCompras.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLAConsCompras.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLAConsCompras.ForeColor = System.Drawing.Color.White
        Me.btnLAConsCompras.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnLAConsCompras.IconColor = System.Drawing.Color.BurlyWood
        Me.btnLAConsCompras.IconSize = 22
        Me.btnLAConsCompras.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAConsCompras.Location = New System.Drawing.Point(0, 413)
        Me.btnLAConsCompras.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAConsCompras.Name = "btnLAConsCompras"
        Me.btnLAConsCompras.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAConsCompras.Rotation = 0.0R
        Me.btnLAConsCompras.Size = New System.Drawing.Size(210, 30)
        Me.btnLAConsCompras.TabIndex = 42
        Me.btnLAConsCompras.Text = "Compras"
        Me.btnLAConsCompras.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAConsCompras.UseVisualStyleBackColor = False
        '
        'btnLAConsPedidos
        '
        Me.btnLAConsPedidos.BackColor = System.Drawing.Color.Transparent
        Me.btnLAConsPedidos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAConsPedidos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLAConsPedidos.FlatAppearance.BorderSize = 0
        Me.btnLAConsPedidos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLAConsPedidos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLAConsPedidos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLAConsPedidos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLAConsPedidos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLAConsPedidos.ForeColor = System.Drawing.Color.White
        Me.btnLAConsPedidos.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnLAConsPedidos.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnLAConsPedidos.IconSize = 22
        Me.btnLAConsPedidos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAConsPedidos.Location = New System.Drawing.Point(0, 383)
        Me.btnLAConsPedidos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAConsPedidos.Name = "btnLAConsPedidos"
        Me.btnLAConsPedidos.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAConsPedidos.Rotation = 0.0R
        Me.btnLAConsPedidos.Size = New System.Drawing.Size(210, 30)
        Me.btnLAConsPedidos.TabIndex = 45
        Me.btnLAConsPedidos.Text = "Pedidos"
        Me.btnLAConsPedidos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAConsPedidos.UseVisualStyleBackColor = False
        '
        'IconButton4
        '
        Me.IconButton4.BackColor = System.Drawing.Color.Transparent
        Me.IconButton4.Dock = System.Windows.Forms.DockStyle.Top
        Me.IconButton4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.IconButton4.FlatAppearance.BorderSize = 0
        Me.IconButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton4.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconButton4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.IconButton4.IconChar = FontAwesome.Sharp.IconChar.FolderOpen
        Me.IconButton4.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.IconButton4.IconSize = 28
        Me.IconButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconButton4.Location = New System.Drawing.Point(0, 343)
        Me.IconButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.IconButton4.Name = "IconButton4"
        Me.IconButton4.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.IconButton4.Rotation = 0.0R
        Me.IconButton4.Size = New System.Drawing.Size(210, 40)
        Me.IconButton4.TabIndex = 31
        Me.IconButton4.Text = "Consultas"
        Me.IconButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton4.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 333)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 10)
        Me.Panel2.TabIndex = 28
        '
        'btnLCompras
        '
        Me.btnLCompras.BackColor = System.Drawing.Color.Transparent
        Me.btnLCompras.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLCompras.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLCompras.FlatAppearance.BorderSize = 0
        Me.btnLCompras.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLCompras.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLCompras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLCompras.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLCompras.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLCompras.ForeColor = System.Drawing.Color.White
        Me.btnLCompras.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnLCompras.IconColor = System.Drawing.Color.BurlyWood
        Me.btnLCompras.IconSize = 22
        Me.btnLCompras.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLCompras.Location = New System.Drawing.Point(0, 273)
        Me.btnLCompras.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLCompras.Name = "btnLCompras"
        Me.btnLCompras.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLCompras.Rotation = 0.0R
        Me.btnLCompras.Size = New System.Drawing.Size(210, 30)
        Me.btnLCompras.TabIndex = 23
        Me.btnLCompras.Text = "Compras"
        Me.btnLCompras.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLCompras.UseVisualStyleBackColor = False
        '
        'btnLPedidos
        '
        Me.btnLPedidos.BackColor = System.Drawing.Color.Transparent
        Me.btnLPedidos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLPedidos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLPedidos.FlatAppearance.BorderSize = 0
        Me.btnLPedidos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLPedidos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLPedidos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLPedidos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLPedidos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPedidos.ForeColor = System.Drawing.Color.White
        Me.btnLPedidos.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnLPedidos.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnLPedidos.IconSize = 22
        Me.btnLPedidos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPedidos.Location = New System.Drawing.Point(0, 243)
        Me.btnLPedidos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLPedidos.Name = "btnLPedidos"
        Me.btnLPedidos.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLPedidos.Rotation = 0.0R
        Me.btnLPedidos.Size = New System.Drawing.Size(210, 30)
        Me.btnLPedidos.TabIndex = 44
        Me.btnLPedidos.Text = "Pedidos"
        Me.btnLPedidos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLPedidos.UseVisualStyleBackColor = False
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
        Me.btnConsultas.Location = New System.Drawing.Point(0, 203)
        Me.btnConsultas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConsultas.Name = "btnConsultas"
        Me.btnConsultas.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnConsultas.Rotation = 0.0R
        Me.btnConsultas.Size = New System.Drawing.Size(210, 40)
        Me.btnConsultas.TabIndex = 16
        Me.btnConsultas.Text = "Lançamentos"
        Me.btnConsultas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConsultas.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 193)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 10)
        Me.Panel1.TabIndex = 25
        '
        'btnLFornecedores
        '
        Me.btnLFornecedores.BackColor = System.Drawing.Color.Transparent
        Me.btnLFornecedores.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLFornecedores.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLFornecedores.FlatAppearance.BorderSize = 0
        Me.btnLFornecedores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLFornecedores.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLFornecedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLFornecedores.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLFornecedores.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLFornecedores.ForeColor = System.Drawing.Color.White
        Me.btnLFornecedores.IconChar = FontAwesome.Sharp.IconChar.Truck
        Me.btnLFornecedores.IconColor = System.Drawing.Color.BurlyWood
        Me.btnLFornecedores.IconSize = 22
        Me.btnLFornecedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLFornecedores.Location = New System.Drawing.Point(0, 163)
        Me.btnLFornecedores.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLFornecedores.Name = "btnLFornecedores"
        Me.btnLFornecedores.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLFornecedores.Rotation = 0.0R
        Me.btnLFornecedores.Size = New System.Drawing.Size(210, 30)
        Me.btnLFornecedores.TabIndex = 41
        Me.btnLFornecedores.Text = "Fornecedores"
        Me.btnLFornecedores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLFornecedores.UseVisualStyleBackColor = False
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
        Me.btnProdutos.Location = New System.Drawing.Point(0, 133)
        Me.btnProdutos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProdutos.Name = "btnProdutos"
        Me.btnProdutos.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnProdutos.Rotation = 0.0R
        Me.btnProdutos.Size = New System.Drawing.Size(210, 30)
        Me.btnProdutos.TabIndex = 40
        Me.btnProdutos.Text = "Produtos"
        Me.btnProdutos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProdutos.UseVisualStyleBackColor = False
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
        Me.btnEdit.Rotation = 0.0R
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
        Me.btnMeuDia.Rotation = 0.0R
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
        Me.cmdTitulo.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.cmdTitulo.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconSize = 28
        Me.cmdTitulo.Location = New System.Drawing.Point(0, 0)
        Me.cmdTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTitulo.Name = "cmdTitulo"
        Me.cmdTitulo.Rotation = 0.0R
        Me.cmdTitulo.Size = New System.Drawing.Size(210, 42)
        Me.cmdTitulo.TabIndex = 18
        Me.cmdTitulo.Text = "Estoque"
        Me.cmdTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTitulo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTitulo.UseVisualStyleBackColor = False
        '
        'btnLNFe
        '
        Me.btnLNFe.BackColor = System.Drawing.Color.Transparent
        Me.btnLNFe.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLNFe.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLNFe.FlatAppearance.BorderSize = 0
        Me.btnLNFe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLNFe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLNFe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLNFe.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLNFe.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLNFe.ForeColor = System.Drawing.Color.White
        Me.btnLNFe.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.btnLNFe.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLNFe.IconSize = 22
        Me.btnLNFe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLNFe.Location = New System.Drawing.Point(0, 303)
        Me.btnLNFe.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLNFe.Name = "btnLNFe"
        Me.btnLNFe.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLNFe.Rotation = 0.0R
        Me.btnLNFe.Size = New System.Drawing.Size(210, 30)
        Me.btnLNFe.TabIndex = 48
        Me.btnLNFe.Text = "Emissão NF-e"
        Me.btnLNFe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLNFe.UseVisualStyleBackColor = False
        '
        'ml_Estoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 662)
        Me.Controls.Add(Me.pnlMenuL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ml_Estoque"
        Me.Text = "Início"
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlLinhaTitulo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMenuL As Panel
    Friend WithEvents btnConsultas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnEdit As FontAwesome.Sharp.IconButton
    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents cmdTitulo As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLCompras As FontAwesome.Sharp.IconButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents pnlLinhaTitulo As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents IconButton4 As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLFornecedores As FontAwesome.Sharp.IconButton
    Friend WithEvents btnProdutos As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAConsCompras As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAConsEstoque As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLPedidos As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAConsPedidos As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAFaltas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAConsEmissao As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLNFe As FontAwesome.Sharp.IconButton
End Class
