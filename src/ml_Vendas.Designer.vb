<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ml_Vendas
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
        Me.btnLConsPagar = New FontAwesome.Sharp.IconButton()
        Me.btnLConsReceber = New FontAwesome.Sharp.IconButton()
        Me.IconButton4 = New FontAwesome.Sharp.IconButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnLPagar = New FontAwesome.Sharp.IconButton()
        Me.btnLReceber = New FontAwesome.Sharp.IconButton()
        Me.btnLNFe = New FontAwesome.Sharp.IconButton()
        Me.btnLOpInterna = New FontAwesome.Sharp.IconButton()
        Me.btnConsultas = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnProdutos = New FontAwesome.Sharp.IconButton()
        Me.btnClientes = New FontAwesome.Sharp.IconButton()
        Me.btnEdit = New FontAwesome.Sharp.IconButton()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pnlLinhaTitulo = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdTitulo = New FontAwesome.Sharp.IconButton()
        Me.btnLAConsEmissao = New FontAwesome.Sharp.IconButton()
        Me.btnLConsOperacoes = New PN_BtnFA()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlLinhaTitulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnLConsPagar)
        Me.pnlMenuL.Controls.Add(Me.btnLConsReceber)
        Me.pnlMenuL.Controls.Add(Me.btnLAConsEmissao)
        Me.pnlMenuL.Controls.Add(Me.btnLConsOperacoes)
        Me.pnlMenuL.Controls.Add(Me.IconButton4)
        Me.pnlMenuL.Controls.Add(Me.Panel2)
        Me.pnlMenuL.Controls.Add(Me.btnLPagar)
        Me.pnlMenuL.Controls.Add(Me.btnLReceber)
        Me.pnlMenuL.Controls.Add(Me.btnLNFe)
        Me.pnlMenuL.Controls.Add(Me.btnLOpInterna)
        Me.pnlMenuL.Controls.Add(Me.btnConsultas)
        Me.pnlMenuL.Controls.Add(Me.Panel1)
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
        'btnLConsPagar
        '
        Me.btnLConsPagar.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsPagar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsPagar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLConsPagar.FlatAppearance.BorderSize = 0
        Me.btnLConsPagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLConsPagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLConsPagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsPagar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsPagar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsPagar.ForeColor = System.Drawing.Color.White
        Me.btnLConsPagar.IconChar = FontAwesome.Sharp.IconChar.HandHoldingUsd
        Me.btnLConsPagar.IconColor = System.Drawing.Color.LightCoral
        Me.btnLConsPagar.IconSize = 22
        Me.btnLConsPagar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsPagar.Location = New System.Drawing.Point(0, 507)
        Me.btnLConsPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsPagar.Name = "btnLConsPagar"
        Me.btnLConsPagar.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsPagar.Rotation = 0R
        Me.btnLConsPagar.Size = New System.Drawing.Size(210, 30)
        Me.btnLConsPagar.TabIndex = 37
        Me.btnLConsPagar.Text = "Pagar"
        Me.btnLConsPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsPagar.UseVisualStyleBackColor = False
        Me.btnLConsPagar.Visible = False
        '
        'btnLConsReceber
        '
        Me.btnLConsReceber.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsReceber.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsReceber.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLConsReceber.FlatAppearance.BorderSize = 0
        Me.btnLConsReceber.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLConsReceber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLConsReceber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsReceber.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsReceber.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsReceber.ForeColor = System.Drawing.Color.White
        Me.btnLConsReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.btnLConsReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnLConsReceber.IconSize = 22
        Me.btnLConsReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsReceber.Location = New System.Drawing.Point(0, 477)
        Me.btnLConsReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsReceber.Name = "btnLConsReceber"
        Me.btnLConsReceber.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsReceber.Rotation = 0R
        Me.btnLConsReceber.Size = New System.Drawing.Size(210, 30)
        Me.btnLConsReceber.TabIndex = 36
        Me.btnLConsReceber.Text = "Receber"
        Me.btnLConsReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsReceber.UseVisualStyleBackColor = False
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
        Me.IconButton4.Location = New System.Drawing.Point(0, 373)
        Me.IconButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.IconButton4.Name = "IconButton4"
        Me.IconButton4.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.IconButton4.Rotation = 0R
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
        Me.Panel2.Location = New System.Drawing.Point(0, 363)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 10)
        Me.Panel2.TabIndex = 28
        '
        'btnLPagar
        '
        Me.btnLPagar.BackColor = System.Drawing.Color.Transparent
        Me.btnLPagar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLPagar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLPagar.FlatAppearance.BorderSize = 0
        Me.btnLPagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLPagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLPagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLPagar.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLPagar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPagar.ForeColor = System.Drawing.Color.White
        Me.btnLPagar.IconChar = FontAwesome.Sharp.IconChar.HandHoldingUsd
        Me.btnLPagar.IconColor = System.Drawing.Color.LightCoral
        Me.btnLPagar.IconSize = 22
        Me.btnLPagar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPagar.Location = New System.Drawing.Point(0, 333)
        Me.btnLPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLPagar.Name = "btnLPagar"
        Me.btnLPagar.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLPagar.Rotation = 0R
        Me.btnLPagar.Size = New System.Drawing.Size(210, 30)
        Me.btnLPagar.TabIndex = 35
        Me.btnLPagar.Text = "Pagar"
        Me.btnLPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLPagar.UseVisualStyleBackColor = False
        Me.btnLPagar.Visible = False
        '
        'btnLReceber
        '
        Me.btnLReceber.BackColor = System.Drawing.Color.Transparent
        Me.btnLReceber.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLReceber.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLReceber.FlatAppearance.BorderSize = 0
        Me.btnLReceber.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLReceber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLReceber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLReceber.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLReceber.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLReceber.ForeColor = System.Drawing.Color.White
        Me.btnLReceber.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.btnLReceber.IconColor = System.Drawing.Color.MediumAquamarine
        Me.btnLReceber.IconSize = 22
        Me.btnLReceber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLReceber.Location = New System.Drawing.Point(0, 303)
        Me.btnLReceber.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLReceber.Name = "btnLReceber"
        Me.btnLReceber.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLReceber.Rotation = 0R
        Me.btnLReceber.Size = New System.Drawing.Size(210, 30)
        Me.btnLReceber.TabIndex = 23
        Me.btnLReceber.Text = "Receber"
        Me.btnLReceber.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLReceber.UseVisualStyleBackColor = False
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
        Me.btnLNFe.IconChar = FontAwesome.Sharp.IconChar.FileInvoiceDollar
        Me.btnLNFe.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLNFe.IconSize = 22
        Me.btnLNFe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLNFe.Location = New System.Drawing.Point(0, 273)
        Me.btnLNFe.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLNFe.Name = "btnLNFe"
        Me.btnLNFe.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLNFe.Rotation = 0R
        Me.btnLNFe.Size = New System.Drawing.Size(210, 30)
        Me.btnLNFe.TabIndex = 38
        Me.btnLNFe.Text = "Emissão NF-e"
        Me.btnLNFe.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLNFe.UseVisualStyleBackColor = False
        '
        'btnLOpInterna
        '
        Me.btnLOpInterna.BackColor = System.Drawing.Color.Transparent
        Me.btnLOpInterna.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLOpInterna.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLOpInterna.FlatAppearance.BorderSize = 0
        Me.btnLOpInterna.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLOpInterna.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLOpInterna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLOpInterna.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLOpInterna.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOpInterna.ForeColor = System.Drawing.Color.White
        Me.btnLOpInterna.IconChar = FontAwesome.Sharp.IconChar.FileInvoiceDollar
        Me.btnLOpInterna.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLOpInterna.IconSize = 22
        Me.btnLOpInterna.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLOpInterna.Location = New System.Drawing.Point(0, 243)
        Me.btnLOpInterna.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLOpInterna.Name = "btnLOpInterna"
        Me.btnLOpInterna.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLOpInterna.Rotation = 0R
        Me.btnLOpInterna.Size = New System.Drawing.Size(210, 30)
        Me.btnLOpInterna.TabIndex = 39
        Me.btnLOpInterna.Text = "Vendas"
        Me.btnLOpInterna.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLOpInterna.UseVisualStyleBackColor = False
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
        Me.btnConsultas.Rotation = 0R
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
        Me.btnProdutos.TabIndex = 204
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
        Me.cmdTitulo.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.cmdTitulo.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconSize = 28
        Me.cmdTitulo.Location = New System.Drawing.Point(0, 0)
        Me.cmdTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTitulo.Name = "cmdTitulo"
        Me.cmdTitulo.Rotation = 0R
        Me.cmdTitulo.Size = New System.Drawing.Size(210, 42)
        Me.cmdTitulo.TabIndex = 18
        Me.cmdTitulo.Text = "Vendas"
        Me.cmdTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTitulo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTitulo.UseVisualStyleBackColor = False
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
        Me.btnLAConsEmissao.IconChar = FontAwesome.Sharp.IconChar.FileInvoiceDollar
        Me.btnLAConsEmissao.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLAConsEmissao.IconSize = 22
        Me.btnLAConsEmissao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAConsEmissao.Location = New System.Drawing.Point(0, 447)
        Me.btnLAConsEmissao.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAConsEmissao.Name = "btnLAConsEmissao"
        Me.btnLAConsEmissao.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAConsEmissao.Rotation = 0R
        Me.btnLAConsEmissao.Size = New System.Drawing.Size(210, 30)
        Me.btnLAConsEmissao.TabIndex = 205
        Me.btnLAConsEmissao.Text = "Emissão DF-e"
        Me.btnLAConsEmissao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAConsEmissao.UseVisualStyleBackColor = False
        '
        'btnLConsOperacoes
        '
        Me.btnLConsOperacoes.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsOperacoes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsOperacoes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnLConsOperacoes.FlatAppearance.BorderSize = 0
        Me.btnLConsOperacoes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLConsOperacoes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.btnLConsOperacoes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsOperacoes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsOperacoes.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsOperacoes.ForeColor = System.Drawing.Color.White
        Me.btnLConsOperacoes.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnLConsOperacoes.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLConsOperacoes.IconSize = 24
        Me.btnLConsOperacoes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsOperacoes.Location = New System.Drawing.Point(0, 413)
        Me.btnLConsOperacoes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsOperacoes.Name = "btnLConsOperacoes"
        Me.btnLConsOperacoes.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsOperacoes.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnLConsOperacoes.PN_BorderRadius = 0
        Me.btnLConsOperacoes.PN_BorderSize = 0
        Me.btnLConsOperacoes.PN_Checked = False
        Me.btnLConsOperacoes.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnLConsOperacoes.PN_ColorCheckedHover = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.btnLConsOperacoes.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnLConsOperacoes.PN_IsCheck = False
        Me.btnLConsOperacoes.Rotation = 0R
        Me.btnLConsOperacoes.Size = New System.Drawing.Size(210, 34)
        Me.btnLConsOperacoes.TabIndex = 203
        Me.btnLConsOperacoes.Text = "Operações"
        Me.btnLConsOperacoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsOperacoes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsOperacoes.UseVisualStyleBackColor = False
        '
        'ml_Vendas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 662)
        Me.Controls.Add(Me.pnlMenuL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ml_Vendas"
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
    Friend WithEvents btnLReceber As FontAwesome.Sharp.IconButton
    Friend WithEvents btnClientes As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlLinhaTitulo As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents IconButton4 As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLPagar As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLConsPagar As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLConsReceber As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLNFe As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLOpInterna As FontAwesome.Sharp.IconButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnLConsOperacoes As PN_BtnFA
    Friend WithEvents btnProdutos As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAConsEmissao As FontAwesome.Sharp.IconButton
End Class
