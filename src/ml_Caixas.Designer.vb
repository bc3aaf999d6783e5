<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ml_Caixa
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
        Me.IconButton5 = New FontAwesome.Sharp.IconButton()
        Me.btnLConsPgtos = New FontAwesome.Sharp.IconButton()
        Me.btnLConsCaixa = New FontAwesome.Sharp.IconButton()
        Me.btnLConsOperacoes = New FontAwesome.Sharp.IconButton()
        Me.btnLAniversarios = New FontAwesome.Sharp.IconButton()
        Me.IconButton4 = New FontAwesome.Sharp.IconButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnLNFe = New FontAwesome.Sharp.IconButton()
        Me.btnLPagar = New FontAwesome.Sharp.IconButton()
        Me.btnLReceber = New FontAwesome.Sharp.IconButton()
        Me.btnConsultas = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnLClientes = New FontAwesome.Sharp.IconButton()
        Me.btnEdit = New FontAwesome.Sharp.IconButton()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pnlLinhaTitulo = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdTitulo = New FontAwesome.Sharp.IconButton()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlLinhaTitulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnLConsOperacoes)
        Me.pnlMenuL.Controls.Add(Me.IconButton5)
        Me.pnlMenuL.Controls.Add(Me.btnLConsCaixa)
        Me.pnlMenuL.Controls.Add(Me.btnLConsPgtos)
        Me.pnlMenuL.Controls.Add(Me.btnLAniversarios)
        Me.pnlMenuL.Controls.Add(Me.IconButton4)
        Me.pnlMenuL.Controls.Add(Me.Panel2)
        Me.pnlMenuL.Controls.Add(Me.btnLNFe)
        Me.pnlMenuL.Controls.Add(Me.btnLPagar)
        Me.pnlMenuL.Controls.Add(Me.btnLReceber)
        Me.pnlMenuL.Controls.Add(Me.btnConsultas)
        Me.pnlMenuL.Controls.Add(Me.Panel1)
        Me.pnlMenuL.Controls.Add(Me.btnLClientes)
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
        'IconButton5
        '
        Me.IconButton5.BackColor = System.Drawing.Color.Transparent
        Me.IconButton5.Dock = System.Windows.Forms.DockStyle.Top
        Me.IconButton5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.IconButton5.FlatAppearance.BorderSize = 0
        Me.IconButton5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.IconButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.IconButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton5.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconButton5.ForeColor = System.Drawing.Color.White
        Me.IconButton5.IconChar = FontAwesome.Sharp.IconChar.MoneyCheckAlt
        Me.IconButton5.IconColor = System.Drawing.Color.MediumAquamarine
        Me.IconButton5.IconSize = 22
        Me.IconButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconButton5.Location = New System.Drawing.Point(0, 443)
        Me.IconButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.IconButton5.Name = "IconButton5"
        Me.IconButton5.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.IconButton5.Rotation = 0R
        Me.IconButton5.Size = New System.Drawing.Size(210, 30)
        Me.IconButton5.TabIndex = 36
        Me.IconButton5.Text = "Receber"
        Me.IconButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton5.UseVisualStyleBackColor = False
        '
        'btnLConsPgtos
        '
        Me.btnLConsPgtos.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsPgtos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsPgtos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLConsPgtos.FlatAppearance.BorderSize = 0
        Me.btnLConsPgtos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLConsPgtos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLConsPgtos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsPgtos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsPgtos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsPgtos.ForeColor = System.Drawing.Color.White
        Me.btnLConsPgtos.IconChar = FontAwesome.Sharp.IconChar.MoneyBill
        Me.btnLConsPgtos.IconColor = System.Drawing.Color.BurlyWood
        Me.btnLConsPgtos.IconSize = 22
        Me.btnLConsPgtos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsPgtos.Location = New System.Drawing.Point(0, 383)
        Me.btnLConsPgtos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsPgtos.Name = "btnLConsPgtos"
        Me.btnLConsPgtos.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsPgtos.Rotation = 0R
        Me.btnLConsPgtos.Size = New System.Drawing.Size(210, 30)
        Me.btnLConsPgtos.TabIndex = 42
        Me.btnLConsPgtos.Text = "Pagamentos"
        Me.btnLConsPgtos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsPgtos.UseVisualStyleBackColor = False
        '
        'btnLConsCaixa
        '
        Me.btnLConsCaixa.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsCaixa.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsCaixa.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLConsCaixa.FlatAppearance.BorderSize = 0
        Me.btnLConsCaixa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLConsCaixa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLConsCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsCaixa.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsCaixa.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsCaixa.ForeColor = System.Drawing.Color.White
        Me.btnLConsCaixa.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btnLConsCaixa.IconColor = System.Drawing.Color.BurlyWood
        Me.btnLConsCaixa.IconSize = 22
        Me.btnLConsCaixa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsCaixa.Location = New System.Drawing.Point(0, 413)
        Me.btnLConsCaixa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsCaixa.Name = "btnLConsCaixa"
        Me.btnLConsCaixa.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsCaixa.Rotation = 0R
        Me.btnLConsCaixa.Size = New System.Drawing.Size(210, 30)
        Me.btnLConsCaixa.TabIndex = 39
        Me.btnLConsCaixa.Text = "Caixa"
        Me.btnLConsCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsCaixa.UseVisualStyleBackColor = False
        '
        'btnLConsOperacoes
        '
        Me.btnLConsOperacoes.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsOperacoes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsOperacoes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLConsOperacoes.FlatAppearance.BorderSize = 0
        Me.btnLConsOperacoes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLConsOperacoes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLConsOperacoes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsOperacoes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsOperacoes.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsOperacoes.ForeColor = System.Drawing.Color.White
        Me.btnLConsOperacoes.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnLConsOperacoes.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLConsOperacoes.IconSize = 22
        Me.btnLConsOperacoes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsOperacoes.Location = New System.Drawing.Point(0, 473)
        Me.btnLConsOperacoes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsOperacoes.Name = "btnLConsOperacoes"
        Me.btnLConsOperacoes.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsOperacoes.Rotation = 0R
        Me.btnLConsOperacoes.Size = New System.Drawing.Size(210, 30)
        Me.btnLConsOperacoes.TabIndex = 40
        Me.btnLConsOperacoes.Text = "Operações"
        Me.btnLConsOperacoes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsOperacoes.UseVisualStyleBackColor = False
        '
        'btnLAniversarios
        '
        Me.btnLAniversarios.BackColor = System.Drawing.Color.Transparent
        Me.btnLAniversarios.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLAniversarios.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLAniversarios.FlatAppearance.BorderSize = 0
        Me.btnLAniversarios.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLAniversarios.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLAniversarios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLAniversarios.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLAniversarios.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLAniversarios.ForeColor = System.Drawing.Color.White
        Me.btnLAniversarios.IconChar = FontAwesome.Sharp.IconChar.BirthdayCake
        Me.btnLAniversarios.IconColor = System.Drawing.Color.PaleGoldenrod
        Me.btnLAniversarios.IconSize = 22
        Me.btnLAniversarios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLAniversarios.Location = New System.Drawing.Point(0, 353)
        Me.btnLAniversarios.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLAniversarios.Name = "btnLAniversarios"
        Me.btnLAniversarios.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLAniversarios.Rotation = 0R
        Me.btnLAniversarios.Size = New System.Drawing.Size(210, 30)
        Me.btnLAniversarios.TabIndex = 41
        Me.btnLAniversarios.Text = "Aniversários"
        Me.btnLAniversarios.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLAniversarios.UseVisualStyleBackColor = False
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
        Me.IconButton4.Location = New System.Drawing.Point(0, 313)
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
        Me.Panel2.Location = New System.Drawing.Point(0, 303)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 10)
        Me.Panel2.TabIndex = 28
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
        Me.btnLPagar.Location = New System.Drawing.Point(0, 243)
        Me.btnLPagar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLPagar.Name = "btnLPagar"
        Me.btnLPagar.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLPagar.Rotation = 0R
        Me.btnLPagar.Size = New System.Drawing.Size(210, 30)
        Me.btnLPagar.TabIndex = 35
        Me.btnLPagar.Text = "Pagar"
        Me.btnLPagar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLPagar.UseVisualStyleBackColor = False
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
        Me.btnLReceber.Location = New System.Drawing.Point(0, 213)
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
        Me.btnConsultas.Location = New System.Drawing.Point(0, 173)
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
        Me.Panel1.Location = New System.Drawing.Point(0, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 10)
        Me.Panel1.TabIndex = 25
        '
        'btnLClientes
        '
        Me.btnLClientes.BackColor = System.Drawing.Color.Transparent
        Me.btnLClientes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLClientes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLClientes.FlatAppearance.BorderSize = 0
        Me.btnLClientes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLClientes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLClientes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLClientes.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLClientes.ForeColor = System.Drawing.Color.White
        Me.btnLClientes.IconChar = FontAwesome.Sharp.IconChar.UserCheck
        Me.btnLClientes.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLClientes.IconSize = 22
        Me.btnLClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLClientes.Location = New System.Drawing.Point(0, 133)
        Me.btnLClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLClientes.Name = "btnLClientes"
        Me.btnLClientes.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLClientes.Rotation = 0R
        Me.btnLClientes.Size = New System.Drawing.Size(210, 30)
        Me.btnLClientes.TabIndex = 27
        Me.btnLClientes.Text = "Clientes"
        Me.btnLClientes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLClientes.UseVisualStyleBackColor = False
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
        Me.cmdTitulo.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.cmdTitulo.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconSize = 28
        Me.cmdTitulo.Location = New System.Drawing.Point(0, 0)
        Me.cmdTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTitulo.Name = "cmdTitulo"
        Me.cmdTitulo.Rotation = 0R
        Me.cmdTitulo.Size = New System.Drawing.Size(210, 42)
        Me.cmdTitulo.TabIndex = 18
        Me.cmdTitulo.Text = "Caixa"
        Me.cmdTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTitulo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTitulo.UseVisualStyleBackColor = False
        '
        'ml_Caixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 662)
        Me.Controls.Add(Me.pnlMenuL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ml_Caixa"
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
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnLClientes As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlLinhaTitulo As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents IconButton4 As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLPagar As FontAwesome.Sharp.IconButton
    Friend WithEvents IconButton5 As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLConsCaixa As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLNFe As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLAniversarios As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLConsOperacoes As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLConsPgtos As FontAwesome.Sharp.IconButton
End Class
