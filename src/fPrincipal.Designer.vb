<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPrincipal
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPrincipal))
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.pnlMenuSup = New System.Windows.Forms.Panel()
        Me.btnMCaixa = New SolviVo.PN_BtnFA()
        Me.btnMRecargas = New SolviVo.PN_BtnFA()
        Me.btnMServicos = New SolviVo.PN_BtnFA()
        Me.btnMVendas = New SolviVo.PN_BtnFA()
        Me.btnMAdm = New SolviVo.PN_BtnFA()
        Me.btnMFinanceiro = New SolviVo.PN_BtnFA()
        Me.btnMEstoque = New SolviVo.PN_BtnFA()
        Me.lblVersao = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnUser = New FontAwesome.Sharp.IconButton()
        Me.pnlRodape = New System.Windows.Forms.Panel()
        Me.picLogoIcon = New System.Windows.Forms.PictureBox()
        Me.pnlMenuLFixo = New System.Windows.Forms.Panel()
        Me.pnlBorda = New System.Windows.Forms.Panel()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.btnMin = New SolviVo.PN_BtnFA()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.btnMenuH = New SolviVo.PN_BtnFA()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMenuSup.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRodape.SuspendLayout()
        CType(Me.picLogoIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMenuLFixo.SuspendLayout()
        Me.pnlBorda.SuspendLayout()
        Me.pnlTitulo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(210, 0)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1005, 514)
        Me.pnlBody.TabIndex = 10
        '
        'pnlMenuSup
        '
        Me.pnlMenuSup.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuSup.Controls.Add(Me.btnMCaixa)
        Me.pnlMenuSup.Controls.Add(Me.btnMRecargas)
        Me.pnlMenuSup.Controls.Add(Me.btnMServicos)
        Me.pnlMenuSup.Controls.Add(Me.btnMVendas)
        Me.pnlMenuSup.Controls.Add(Me.btnMAdm)
        Me.pnlMenuSup.Controls.Add(Me.btnMFinanceiro)
        Me.pnlMenuSup.Controls.Add(Me.btnMEstoque)
        Me.pnlMenuSup.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuSup.Location = New System.Drawing.Point(253, 0)
        Me.pnlMenuSup.Name = "pnlMenuSup"
        Me.pnlMenuSup.Size = New System.Drawing.Size(932, 76)
        Me.pnlMenuSup.TabIndex = 182
        '
        'btnMCaixa
        '
        Me.btnMCaixa.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMCaixa.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMCaixa.FlatAppearance.BorderSize = 0
        Me.btnMCaixa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMCaixa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMCaixa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMCaixa.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMCaixa.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMCaixa.ForeColor = System.Drawing.Color.White
        Me.btnMCaixa.IconChar = FontAwesome.Sharp.IconChar.CashRegister
        Me.btnMCaixa.IconColor = System.Drawing.Color.White
        Me.btnMCaixa.IconSize = 24
        Me.btnMCaixa.Location = New System.Drawing.Point(390, 17)
        Me.btnMCaixa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMCaixa.Name = "btnMCaixa"
        Me.btnMCaixa.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMCaixa.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMCaixa.PN_BorderRadius = 10
        Me.btnMCaixa.PN_BorderSize = 1
        Me.btnMCaixa.PN_Checked = False
        Me.btnMCaixa.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMCaixa.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMCaixa.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMCaixa.PN_IsCheck = True
        Me.btnMCaixa.Rotation = 0R
        Me.btnMCaixa.Size = New System.Drawing.Size(115, 72)
        Me.btnMCaixa.TabIndex = 204
        Me.btnMCaixa.Text = "Caixa"
        Me.btnMCaixa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMCaixa.UseVisualStyleBackColor = False
        '
        'btnMRecargas
        '
        Me.btnMRecargas.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMRecargas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMRecargas.FlatAppearance.BorderSize = 0
        Me.btnMRecargas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMRecargas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMRecargas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMRecargas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMRecargas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMRecargas.ForeColor = System.Drawing.Color.White
        Me.btnMRecargas.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnMRecargas.IconColor = System.Drawing.Color.White
        Me.btnMRecargas.IconSize = 24
        Me.btnMRecargas.Location = New System.Drawing.Point(640, 17)
        Me.btnMRecargas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMRecargas.Name = "btnMRecargas"
        Me.btnMRecargas.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMRecargas.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMRecargas.PN_BorderRadius = 10
        Me.btnMRecargas.PN_BorderSize = 1
        Me.btnMRecargas.PN_Checked = False
        Me.btnMRecargas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMRecargas.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMRecargas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMRecargas.PN_IsCheck = True
        Me.btnMRecargas.Rotation = 0R
        Me.btnMRecargas.Size = New System.Drawing.Size(115, 72)
        Me.btnMRecargas.TabIndex = 203
        Me.btnMRecargas.Text = "Recargas"
        Me.btnMRecargas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMRecargas.UseVisualStyleBackColor = False
        '
        'btnMServicos
        '
        Me.btnMServicos.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMServicos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMServicos.FlatAppearance.BorderSize = 0
        Me.btnMServicos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMServicos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMServicos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMServicos.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMServicos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMServicos.ForeColor = System.Drawing.Color.White
        Me.btnMServicos.IconChar = FontAwesome.Sharp.IconChar.LaptopMedical
        Me.btnMServicos.IconColor = System.Drawing.Color.White
        Me.btnMServicos.IconSize = 24
        Me.btnMServicos.Location = New System.Drawing.Point(765, 17)
        Me.btnMServicos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMServicos.Name = "btnMServicos"
        Me.btnMServicos.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMServicos.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMServicos.PN_BorderRadius = 10
        Me.btnMServicos.PN_BorderSize = 1
        Me.btnMServicos.PN_Checked = False
        Me.btnMServicos.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMServicos.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMServicos.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMServicos.PN_IsCheck = True
        Me.btnMServicos.Rotation = 0R
        Me.btnMServicos.Size = New System.Drawing.Size(115, 72)
        Me.btnMServicos.TabIndex = 202
        Me.btnMServicos.Text = "Serviços"
        Me.btnMServicos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMServicos.UseVisualStyleBackColor = False
        '
        'btnMVendas
        '
        Me.btnMVendas.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMVendas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMVendas.FlatAppearance.BorderSize = 0
        Me.btnMVendas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMVendas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMVendas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMVendas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMVendas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMVendas.ForeColor = System.Drawing.Color.White
        Me.btnMVendas.IconChar = FontAwesome.Sharp.IconChar.ShoppingCart
        Me.btnMVendas.IconColor = System.Drawing.Color.White
        Me.btnMVendas.IconSize = 24
        Me.btnMVendas.Location = New System.Drawing.Point(265, 17)
        Me.btnMVendas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMVendas.Name = "btnMVendas"
        Me.btnMVendas.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMVendas.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMVendas.PN_BorderRadius = 10
        Me.btnMVendas.PN_BorderSize = 1
        Me.btnMVendas.PN_Checked = False
        Me.btnMVendas.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMVendas.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMVendas.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMVendas.PN_IsCheck = True
        Me.btnMVendas.Rotation = 0R
        Me.btnMVendas.Size = New System.Drawing.Size(115, 72)
        Me.btnMVendas.TabIndex = 201
        Me.btnMVendas.Text = "Vendas"
        Me.btnMVendas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMVendas.UseVisualStyleBackColor = False
        '
        'btnMAdm
        '
        Me.btnMAdm.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMAdm.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMAdm.FlatAppearance.BorderSize = 0
        Me.btnMAdm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMAdm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMAdm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMAdm.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMAdm.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMAdm.ForeColor = System.Drawing.Color.White
        Me.btnMAdm.IconChar = FontAwesome.Sharp.IconChar.Home
        Me.btnMAdm.IconColor = System.Drawing.Color.White
        Me.btnMAdm.IconSize = 24
        Me.btnMAdm.Location = New System.Drawing.Point(15, 17)
        Me.btnMAdm.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMAdm.Name = "btnMAdm"
        Me.btnMAdm.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMAdm.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMAdm.PN_BorderRadius = 10
        Me.btnMAdm.PN_BorderSize = 1
        Me.btnMAdm.PN_Checked = False
        Me.btnMAdm.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMAdm.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMAdm.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMAdm.PN_IsCheck = True
        Me.btnMAdm.Rotation = 0R
        Me.btnMAdm.Size = New System.Drawing.Size(115, 72)
        Me.btnMAdm.TabIndex = 200
        Me.btnMAdm.Text = "Administrativo"
        Me.btnMAdm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMAdm.UseVisualStyleBackColor = False
        '
        'btnMFinanceiro
        '
        Me.btnMFinanceiro.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMFinanceiro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMFinanceiro.FlatAppearance.BorderSize = 0
        Me.btnMFinanceiro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMFinanceiro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMFinanceiro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMFinanceiro.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMFinanceiro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMFinanceiro.ForeColor = System.Drawing.Color.White
        Me.btnMFinanceiro.IconChar = FontAwesome.Sharp.IconChar.Coins
        Me.btnMFinanceiro.IconColor = System.Drawing.Color.White
        Me.btnMFinanceiro.IconSize = 24
        Me.btnMFinanceiro.Location = New System.Drawing.Point(140, 17)
        Me.btnMFinanceiro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMFinanceiro.Name = "btnMFinanceiro"
        Me.btnMFinanceiro.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMFinanceiro.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMFinanceiro.PN_BorderRadius = 10
        Me.btnMFinanceiro.PN_BorderSize = 1
        Me.btnMFinanceiro.PN_Checked = False
        Me.btnMFinanceiro.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMFinanceiro.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMFinanceiro.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMFinanceiro.PN_IsCheck = True
        Me.btnMFinanceiro.Rotation = 0R
        Me.btnMFinanceiro.Size = New System.Drawing.Size(115, 72)
        Me.btnMFinanceiro.TabIndex = 199
        Me.btnMFinanceiro.Text = "Financeiro"
        Me.btnMFinanceiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMFinanceiro.UseVisualStyleBackColor = False
        '
        'btnMEstoque
        '
        Me.btnMEstoque.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMEstoque.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMEstoque.FlatAppearance.BorderSize = 0
        Me.btnMEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMEstoque.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMEstoque.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMEstoque.ForeColor = System.Drawing.Color.White
        Me.btnMEstoque.IconChar = FontAwesome.Sharp.IconChar.Boxes
        Me.btnMEstoque.IconColor = System.Drawing.Color.White
        Me.btnMEstoque.IconSize = 24
        Me.btnMEstoque.Location = New System.Drawing.Point(515, 17)
        Me.btnMEstoque.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMEstoque.Name = "btnMEstoque"
        Me.btnMEstoque.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnMEstoque.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMEstoque.PN_BorderRadius = 10
        Me.btnMEstoque.PN_BorderSize = 1
        Me.btnMEstoque.PN_Checked = False
        Me.btnMEstoque.PN_ColorChecked = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMEstoque.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMEstoque.PN_IconColorHover = System.Drawing.Color.Empty
        Me.btnMEstoque.PN_IsCheck = True
        Me.btnMEstoque.Rotation = 0R
        Me.btnMEstoque.Size = New System.Drawing.Size(115, 72)
        Me.btnMEstoque.TabIndex = 198
        Me.btnMEstoque.Text = "Estoque"
        Me.btnMEstoque.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMEstoque.UseVisualStyleBackColor = False
        '
        'lblVersao
        '
        Me.lblVersao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersao.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblVersao.Location = New System.Drawing.Point(108, 2)
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.Size = New System.Drawing.Size(102, 34)
        Me.lblVersao.TabIndex = 22
        Me.lblVersao.Text = "Gold 0.0.00"
        Me.lblVersao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLogo.Dock = System.Windows.Forms.DockStyle.Left
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(7, 2)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(101, 34)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 21
        Me.picLogo.TabStop = False
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 12)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(210, 425)
        Me.pnlMenuL.TabIndex = 0
        '
        'btnUser
        '
        Me.btnUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnUser.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnUser.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.btnUser.FlatAppearance.BorderSize = 0
        Me.btnUser.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnUser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUser.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnUser.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUser.ForeColor = System.Drawing.Color.White
        Me.btnUser.IconChar = FontAwesome.Sharp.IconChar.UserLock
        Me.btnUser.IconColor = System.Drawing.Color.White
        Me.btnUser.IconSize = 22
        Me.btnUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUser.Location = New System.Drawing.Point(0, 437)
        Me.btnUser.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUser.Name = "btnUser"
        Me.btnUser.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnUser.Rotation = 0R
        Me.btnUser.Size = New System.Drawing.Size(210, 36)
        Me.btnUser.TabIndex = 21
        Me.btnUser.Text = "Administrador"
        Me.btnUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUser.UseVisualStyleBackColor = False
        '
        'pnlRodape
        '
        Me.pnlRodape.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlRodape.Controls.Add(Me.lblVersao)
        Me.pnlRodape.Controls.Add(Me.picLogo)
        Me.pnlRodape.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlRodape.Location = New System.Drawing.Point(0, 473)
        Me.pnlRodape.Name = "pnlRodape"
        Me.pnlRodape.Padding = New System.Windows.Forms.Padding(7, 2, 0, 0)
        Me.pnlRodape.Size = New System.Drawing.Size(210, 36)
        Me.pnlRodape.TabIndex = 0
        '
        'picLogoIcon
        '
        Me.picLogoIcon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogoIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.picLogoIcon.Image = CType(resources.GetObject("picLogoIcon.Image"), System.Drawing.Image)
        Me.picLogoIcon.Location = New System.Drawing.Point(29, 7)
        Me.picLogoIcon.Name = "picLogoIcon"
        Me.picLogoIcon.Size = New System.Drawing.Size(149, 66)
        Me.picLogoIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogoIcon.TabIndex = 0
        Me.picLogoIcon.TabStop = False
        '
        'pnlMenuLFixo
        '
        Me.pnlMenuLFixo.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuLFixo.Controls.Add(Me.pnlMenuL)
        Me.pnlMenuLFixo.Controls.Add(Me.btnUser)
        Me.pnlMenuLFixo.Controls.Add(Me.pnlRodape)
        Me.pnlMenuLFixo.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenuLFixo.Location = New System.Drawing.Point(0, 0)
        Me.pnlMenuLFixo.Name = "pnlMenuLFixo"
        Me.pnlMenuLFixo.Padding = New System.Windows.Forms.Padding(0, 12, 0, 5)
        Me.pnlMenuLFixo.Size = New System.Drawing.Size(210, 514)
        Me.pnlMenuLFixo.TabIndex = 186
        Me.pnlMenuLFixo.Visible = False
        '
        'pnlBorda
        '
        Me.pnlBorda.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBorda.Controls.Add(Me.pnlBody)
        Me.pnlBorda.Controls.Add(Me.pnlMenuLFixo)
        Me.pnlBorda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBorda.Location = New System.Drawing.Point(0, 76)
        Me.pnlBorda.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlBorda.Name = "pnlBorda"
        Me.pnlBorda.Size = New System.Drawing.Size(1215, 514)
        Me.pnlBorda.TabIndex = 187
        '
        'pnlTitulo
        '
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlTitulo.Controls.Add(Me.btnMin)
        Me.pnlTitulo.Controls.Add(Me.btnFechar)
        Me.pnlTitulo.Controls.Add(Me.pnlMenuSup)
        Me.pnlTitulo.Controls.Add(Me.btnMenuH)
        Me.pnlTitulo.Controls.Add(Me.Panel1)
        Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitulo.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitulo.Name = "pnlTitulo"
        Me.pnlTitulo.Size = New System.Drawing.Size(1215, 76)
        Me.pnlTitulo.TabIndex = 185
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
        Me.btnMin.Location = New System.Drawing.Point(1119, 0)
        Me.btnMin.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.btnMin.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnMin.PN_BorderRadius = 0
        Me.btnMin.PN_BorderSize = 0
        Me.btnMin.PN_Checked = False
        Me.btnMin.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMin.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMin.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.btnMin.PN_IsCheck = False
        Me.btnMin.Rotation = 0R
        Me.btnMin.Size = New System.Drawing.Size(42, 76)
        Me.btnMin.TabIndex = 184
        Me.btnMin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMin.UseVisualStyleBackColor = False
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
        Me.btnFechar.Location = New System.Drawing.Point(1161, 0)
        Me.btnFechar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Padding = New System.Windows.Forms.Padding(0, 4, 5, 0)
        Me.btnFechar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFechar.PN_BorderRadius = 0
        Me.btnFechar.PN_BorderSize = 0
        Me.btnFechar.PN_Checked = False
        Me.btnFechar.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnFechar.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnFechar.PN_IconColorHover = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.btnFechar.PN_IsCheck = False
        Me.btnFechar.Rotation = 0R
        Me.btnFechar.Size = New System.Drawing.Size(54, 76)
        Me.btnFechar.TabIndex = 183
        Me.btnFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFechar.UseVisualStyleBackColor = False
        '
        'btnMenuH
        '
        Me.btnMenuH.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMenuH.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMenuH.FlatAppearance.BorderSize = 0
        Me.btnMenuH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMenuH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMenuH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenuH.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMenuH.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenuH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnMenuH.IconChar = FontAwesome.Sharp.IconChar.Bars
        Me.btnMenuH.IconColor = System.Drawing.Color.White
        Me.btnMenuH.IconSize = 32
        Me.btnMenuH.Location = New System.Drawing.Point(210, 0)
        Me.btnMenuH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMenuH.Name = "btnMenuH"
        Me.btnMenuH.Padding = New System.Windows.Forms.Padding(0, 25, 1, 0)
        Me.btnMenuH.PN_BorderBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnMenuH.PN_BorderRadius = 4
        Me.btnMenuH.PN_BorderSize = 0
        Me.btnMenuH.PN_Checked = False
        Me.btnMenuH.PN_ColorChecked = System.Drawing.Color.Empty
        Me.btnMenuH.PN_ColorCheckedHover = System.Drawing.Color.Empty
        Me.btnMenuH.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnMenuH.PN_IsCheck = False
        Me.btnMenuH.Rotation = 0R
        Me.btnMenuH.Size = New System.Drawing.Size(43, 76)
        Me.btnMenuH.TabIndex = 14
        Me.btnMenuH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMenuH.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.picLogoIcon)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 76)
        Me.Panel1.TabIndex = 185
        '
        'fPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1215, 590)
        Me.Controls.Add(Me.pnlBorda)
        Me.Controls.Add(Me.pnlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fPrincipal"
        Me.Text = "Principal"
        Me.pnlMenuSup.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRodape.ResumeLayout(False)
        CType(Me.picLogoIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMenuLFixo.ResumeLayout(False)
        Me.pnlBorda.ResumeLayout(False)
        Me.pnlTitulo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents pnlMenuSup As Panel
    Friend WithEvents lblVersao As Label
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents pnlMenuL As Panel
    Friend WithEvents btnUser As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlRodape As Panel
    Friend WithEvents picLogoIcon As PictureBox
    Friend WithEvents pnlMenuLFixo As Panel
    Friend WithEvents pnlBorda As Panel
    Friend WithEvents pnlTitulo As Panel
    Friend WithEvents btnMin As SolviVo.PN_BtnFA
    Friend WithEvents btnFechar As SolviVo.PN_BtnFA
    Friend WithEvents btnMEstoque As PN_BtnFA
    Friend WithEvents btnMFinanceiro As PN_BtnFA
    Friend WithEvents btnMVendas As PN_BtnFA
    Friend WithEvents btnMAdm As PN_BtnFA
    Friend WithEvents btnMenuH As PN_BtnFA
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnMCaixa As PN_BtnFA
    Friend WithEvents btnMRecargas As PN_BtnFA
    Friend WithEvents btnMServicos As PN_BtnFA
End Class
