<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fUsuarios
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTitulo = New System.Windows.Forms.Panel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.btnFechar = New SolviVo.PN_BtnFA()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.grdUsuarios = New System.Windows.Forms.DataGridView()
        Me.colUId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUAtivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.txtCodigo = New SolviVo.PN_Text()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.txtNome = New SolviVo.PN_Text()
        Me.lblSenha = New System.Windows.Forms.Label()
        Me.txtSenha = New SolviVo.PN_Text()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtEmail = New SolviVo.PN_Text()
        Me.lblSetor = New System.Windows.Forms.Label()
        Me.txtSetor = New SolviVo.PN_Text()
        Me.lblGrupo = New System.Windows.Forms.Label()
        Me.cboGrupo = New System.Windows.Forms.ComboBox()
        Me.chkAtivo = New System.Windows.Forms.CheckBox()
        Me.chkVendedor = New System.Windows.Forms.CheckBox()
        Me.chkAdministrador = New System.Windows.Forms.CheckBox()
        Me.lblAcessos = New System.Windows.Forms.Label()
        Me.grdAcessos = New System.Windows.Forms.DataGridView()
        Me.colAFuncao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colATela = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAAcesso = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.btnNovo = New SolviVo.PN_BtnFA()
        Me.btnGravar = New SolviVo.PN_BtnFA()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        CType(Me.grdUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAcessos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTitulo
        '
        Me.pnlTitulo.Controls.Add(Me.btnFechar)
        Me.pnlTitulo.Controls.Add(Me.lblTitulo)
        Me.pnlTitulo.Name = "pnlTitulo"
        Me.pnlTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitulo.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitulo.Size = New System.Drawing.Size(900, 58)
        Me.pnlTitulo.TabIndex = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 24.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Size = New System.Drawing.Size(600, 58)
        Me.lblTitulo.Text = "Cadastro de Usuários"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblTitulo.TabIndex = 1
        '
        'btnFechar
        '
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.BackColor = System.Drawing.Color.Transparent
        Me.btnFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnFechar.IconChar = FontAwesome.Sharp.IconChar.Times
        Me.btnFechar.IconSize = 32
        Me.btnFechar.Location = New System.Drawing.Point(842, 0)
        Me.btnFechar.Size = New System.Drawing.Size(58, 58)
        Me.btnFechar.PN_BorderBackColor = System.Drawing.Color.Transparent
        Me.btnFechar.PN_BorderRadius = 0
        Me.btnFechar.PN_IconColorHover = System.Drawing.Color.DarkOrange
        Me.btnFechar.TabIndex = 2
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.btnGravar)
        Me.pnlBody.Controls.Add(Me.btnNovo)
        Me.pnlBody.Controls.Add(Me.grdAcessos)
        Me.pnlBody.Controls.Add(Me.lblAcessos)
        Me.pnlBody.Controls.Add(Me.chkAdministrador)
        Me.pnlBody.Controls.Add(Me.chkVendedor)
        Me.pnlBody.Controls.Add(Me.chkAtivo)
        Me.pnlBody.Controls.Add(Me.cboGrupo)
        Me.pnlBody.Controls.Add(Me.lblGrupo)
        Me.pnlBody.Controls.Add(Me.txtSetor)
        Me.pnlBody.Controls.Add(Me.lblSetor)
        Me.pnlBody.Controls.Add(Me.txtEmail)
        Me.pnlBody.Controls.Add(Me.lblEmail)
        Me.pnlBody.Controls.Add(Me.txtSenha)
        Me.pnlBody.Controls.Add(Me.lblSenha)
        Me.pnlBody.Controls.Add(Me.txtNome)
        Me.pnlBody.Controls.Add(Me.lblNome)
        Me.pnlBody.Controls.Add(Me.txtCodigo)
        Me.pnlBody.Controls.Add(Me.lblCodigo)
        Me.pnlBody.Controls.Add(Me.grdUsuarios)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 58)
        Me.pnlBody.Size = New System.Drawing.Size(900, 542)
        Me.pnlBody.TabIndex = 3
        '
        'grdUsuarios
        '
        Me.grdUsuarios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colUId, Me.colUCodigo, Me.colUNome, Me.colUAtivo})
        Me.grdUsuarios.Name = "grdUsuarios"
        Me.grdUsuarios.AllowUserToAddRows = False
        Me.grdUsuarios.AllowUserToDeleteRows = False
        Me.grdUsuarios.ReadOnly = True
        Me.grdUsuarios.RowHeadersVisible = False
        Me.grdUsuarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdUsuarios.BackgroundColor = System.Drawing.Color.White
        Me.grdUsuarios.Location = New System.Drawing.Point(10, 10)
        Me.grdUsuarios.Size = New System.Drawing.Size(300, 520)
        Me.grdUsuarios.MultiSelect = False
        Me.grdUsuarios.TabIndex = 4
        '
        'colUId
        '
        Me.colUId.HeaderText = "Id"
        Me.colUId.Name = "colUId"
        Me.colUId.Visible = False
        '
        'colUCodigo
        '
        Me.colUCodigo.HeaderText = "Código"
        Me.colUCodigo.Name = "colUCodigo"
        Me.colUCodigo.Width = 60
        '
        'colUNome
        '
        Me.colUNome.HeaderText = "Nome"
        Me.colUNome.Name = "colUNome"
        Me.colUNome.Width = 170
        '
        'colUAtivo
        '
        Me.colUAtivo.HeaderText = "Ativo"
        Me.colUAtivo.Name = "colUAtivo"
        Me.colUAtivo.Width = 50
        '
        'lblCodigo
        '
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblCodigo.ForeColor = System.Drawing.Color.DimGray
        Me.lblCodigo.Location = New System.Drawing.Point(330, 10)
        Me.lblCodigo.Text = "Código"
        Me.lblCodigo.TabIndex = 9
        '
        'txtCodigo
        '
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Location = New System.Drawing.Point(330, 30)
        Me.txtCodigo.Size = New System.Drawing.Size(80, 24)
        Me.txtCodigo.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.txtCodigo.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtCodigo.Password = False
        Me.txtCodigo.MaxLength = 100
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.TabIndex = 10
        '
        'lblNome
        '
        Me.lblNome.Name = "lblNome"
        Me.lblNome.AutoSize = True
        Me.lblNome.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblNome.ForeColor = System.Drawing.Color.DimGray
        Me.lblNome.Location = New System.Drawing.Point(430, 10)
        Me.lblNome.Text = "Nome"
        Me.lblNome.TabIndex = 11
        '
        'txtNome
        '
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Location = New System.Drawing.Point(430, 30)
        Me.txtNome.Size = New System.Drawing.Size(300, 24)
        Me.txtNome.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.txtNome.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtNome.Password = False
        Me.txtNome.MaxLength = 60
        Me.txtNome.TabIndex = 12
        '
        'lblSenha
        '
        Me.lblSenha.Name = "lblSenha"
        Me.lblSenha.AutoSize = True
        Me.lblSenha.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblSenha.ForeColor = System.Drawing.Color.DimGray
        Me.lblSenha.Location = New System.Drawing.Point(330, 60)
        Me.lblSenha.Text = "Senha"
        Me.lblSenha.TabIndex = 13
        '
        'txtSenha
        '
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Location = New System.Drawing.Point(330, 80)
        Me.txtSenha.Size = New System.Drawing.Size(150, 24)
        Me.txtSenha.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.txtSenha.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtSenha.Password = True
        Me.txtSenha.MaxLength = 30
        Me.txtSenha.TabIndex = 14
        '
        'lblEmail
        '
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblEmail.ForeColor = System.Drawing.Color.DimGray
        Me.lblEmail.Location = New System.Drawing.Point(500, 60)
        Me.lblEmail.Text = "E-mail"
        Me.lblEmail.TabIndex = 15
        '
        'txtEmail
        '
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Location = New System.Drawing.Point(500, 80)
        Me.txtEmail.Size = New System.Drawing.Size(230, 24)
        Me.txtEmail.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.txtEmail.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtEmail.Password = False
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.TabIndex = 16
        '
        'lblSetor
        '
        Me.lblSetor.Name = "lblSetor"
        Me.lblSetor.AutoSize = True
        Me.lblSetor.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblSetor.ForeColor = System.Drawing.Color.DimGray
        Me.lblSetor.Location = New System.Drawing.Point(330, 110)
        Me.lblSetor.Text = "Setor"
        Me.lblSetor.TabIndex = 17
        '
        'txtSetor
        '
        Me.txtSetor.Name = "txtSetor"
        Me.txtSetor.Location = New System.Drawing.Point(330, 130)
        Me.txtSetor.Size = New System.Drawing.Size(150, 24)
        Me.txtSetor.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.txtSetor.PNFormato = SolviVo.PN_Text.TextFormato.PString
        Me.txtSetor.Password = False
        Me.txtSetor.MaxLength = 30
        Me.txtSetor.TabIndex = 18
        '
        'lblGrupo
        '
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.AutoSize = True
        Me.lblGrupo.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblGrupo.ForeColor = System.Drawing.Color.DimGray
        Me.lblGrupo.Location = New System.Drawing.Point(500, 110)
        Me.lblGrupo.Text = "Grupo"
        Me.lblGrupo.TabIndex = 19
        '
        'cboGrupo
        '
        Me.cboGrupo.Name = "cboGrupo"
        Me.cboGrupo.Location = New System.Drawing.Point(500, 130)
        Me.cboGrupo.Size = New System.Drawing.Size(230, 24)
        Me.cboGrupo.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.cboGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGrupo.TabIndex = 20
        '
        'chkAtivo
        '
        Me.chkAtivo.Name = "chkAtivo"
        Me.chkAtivo.AutoSize = True
        Me.chkAtivo.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkAtivo.Location = New System.Drawing.Point(330, 165)
        Me.chkAtivo.Text = "Ativo"
        Me.chkAtivo.TabIndex = 21
        '
        'chkVendedor
        '
        Me.chkVendedor.Name = "chkVendedor"
        Me.chkVendedor.AutoSize = True
        Me.chkVendedor.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkVendedor.Location = New System.Drawing.Point(430, 165)
        Me.chkVendedor.Text = "Vendedor"
        Me.chkVendedor.TabIndex = 22
        '
        'chkAdministrador
        '
        Me.chkAdministrador.Name = "chkAdministrador"
        Me.chkAdministrador.AutoSize = True
        Me.chkAdministrador.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkAdministrador.Location = New System.Drawing.Point(560, 165)
        Me.chkAdministrador.Text = "Administrador"
        Me.chkAdministrador.TabIndex = 23
        '
        'lblAcessos
        '
        Me.lblAcessos.Name = "lblAcessos"
        Me.lblAcessos.AutoSize = True
        Me.lblAcessos.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblAcessos.ForeColor = System.Drawing.Color.DimGray
        Me.lblAcessos.Location = New System.Drawing.Point(330, 195)
        Me.lblAcessos.Text = "Acessos do usuário (funções)"
        Me.lblAcessos.TabIndex = 24
        '
        'grdAcessos
        '
        Me.grdAcessos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colAFuncao, Me.colATela, Me.colAAcesso})
        Me.grdAcessos.Name = "grdAcessos"
        Me.grdAcessos.AllowUserToAddRows = False
        Me.grdAcessos.AllowUserToDeleteRows = False
        Me.grdAcessos.RowHeadersVisible = False
        Me.grdAcessos.BackgroundColor = System.Drawing.Color.White
        Me.grdAcessos.Location = New System.Drawing.Point(330, 215)
        Me.grdAcessos.Size = New System.Drawing.Size(555, 265)
        Me.grdAcessos.TabIndex = 25
        '
        'colAFuncao
        '
        Me.colAFuncao.HeaderText = "Função"
        Me.colAFuncao.Name = "colAFuncao"
        Me.colAFuncao.ReadOnly = True
        Me.colAFuncao.Width = 230
        '
        'colATela
        '
        Me.colATela.HeaderText = "Tela"
        Me.colATela.Name = "colATela"
        Me.colATela.ReadOnly = True
        Me.colATela.Width = 220
        '
        'colAAcesso
        '
        Me.colAAcesso.HeaderText = "Acesso"
        Me.colAAcesso.Name = "colAAcesso"
        Me.colAAcesso.Width = 70
        '
        'btnNovo
        '
        Me.btnNovo.Name = "btnNovo"
        Me.btnNovo.IconChar = FontAwesome.Sharp.IconChar.Plus
        Me.btnNovo.IconSize = 24
        Me.btnNovo.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnNovo.Location = New System.Drawing.Point(575, 490)
        Me.btnNovo.Size = New System.Drawing.Size(140, 40)
        Me.btnNovo.Text = "Novo"
        Me.btnNovo.TabIndex = 29
        '
        'btnGravar
        '
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.IconChar = FontAwesome.Sharp.IconChar.Check
        Me.btnGravar.IconSize = 24
        Me.btnGravar.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnGravar.Location = New System.Drawing.Point(745, 490)
        Me.btnGravar.Size = New System.Drawing.Size(140, 40)
        Me.btnGravar.Text = "Gravar"
        Me.btnGravar.TabIndex = 30
        '
        'fUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Usuários"
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlTitulo)
        Me.Name = "fUsuarios"
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        CType(Me.grdUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAcessos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTitulo As Panel
    Friend WithEvents lblTitulo As Label
    Friend WithEvents btnFechar As PN_BtnFA
    Friend WithEvents pnlBody As Panel
    Friend WithEvents grdUsuarios As DataGridView
    Friend WithEvents colUId As DataGridViewTextBoxColumn
    Friend WithEvents colUCodigo As DataGridViewTextBoxColumn
    Friend WithEvents colUNome As DataGridViewTextBoxColumn
    Friend WithEvents colUAtivo As DataGridViewTextBoxColumn
    Friend WithEvents lblCodigo As Label
    Friend WithEvents txtCodigo As PN_Text
    Friend WithEvents lblNome As Label
    Friend WithEvents txtNome As PN_Text
    Friend WithEvents lblSenha As Label
    Friend WithEvents txtSenha As PN_Text
    Friend WithEvents lblEmail As Label
    Friend WithEvents txtEmail As PN_Text
    Friend WithEvents lblSetor As Label
    Friend WithEvents txtSetor As PN_Text
    Friend WithEvents lblGrupo As Label
    Friend WithEvents cboGrupo As ComboBox
    Friend WithEvents chkAtivo As CheckBox
    Friend WithEvents chkVendedor As CheckBox
    Friend WithEvents chkAdministrador As CheckBox
    Friend WithEvents lblAcessos As Label
    Friend WithEvents grdAcessos As DataGridView
    Friend WithEvents colAFuncao As DataGridViewTextBoxColumn
    Friend WithEvents colATela As DataGridViewTextBoxColumn
    Friend WithEvents colAAcesso As DataGridViewCheckBoxColumn
    Friend WithEvents btnNovo As PN_BtnFA
    Friend WithEvents btnGravar As PN_BtnFA
End Class
