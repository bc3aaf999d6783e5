<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBodyAdministrativo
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
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblEmpresa = New System.Windows.Forms.Label()
        Me.pnlMeta = New System.Windows.Forms.Panel()
        Me.lblValorMeta = New System.Windows.Forms.Label()
        Me.LblTMeta = New System.Windows.Forms.Label()
        Me.pnlTarefas = New System.Windows.Forms.Panel()
        Me.lblQtdTarefas = New System.Windows.Forms.Label()
        Me.LblTTarefas = New System.Windows.Forms.Label()
        Me.pnlUsuarios = New System.Windows.Forms.Panel()
        Me.lblQtdUsuarios = New System.Windows.Forms.Label()
        Me.LblTUsuarios = New System.Windows.Forms.Label()
        Me.btnAtualizar = New PN_BtnFA()
        Me.pnlMeta.SuspendLayout()
        Me.pnlTarefas.SuspendLayout()
        Me.pnlUsuarios.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular)
        Me.lblTitulo.ForeColor = System.Drawing.Color.DimGray
        Me.lblTitulo.Location = New System.Drawing.Point(20, 15)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(400, 32)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "Administrativo"
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblEmpresa.ForeColor = System.Drawing.Color.Black
        Me.lblEmpresa.Location = New System.Drawing.Point(22, 50)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(740, 24)
        Me.lblEmpresa.TabIndex = 1
        Me.lblEmpresa.Text = "--"
        '
        'pnlMeta
        '
        Me.pnlMeta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMeta.Controls.Add(Me.lblValorMeta)
        Me.pnlMeta.Controls.Add(Me.LblTMeta)
        Me.pnlMeta.Location = New System.Drawing.Point(22, 95)
        Me.pnlMeta.Name = "pnlMeta"
        Me.pnlMeta.Size = New System.Drawing.Size(230, 100)
        Me.pnlMeta.TabIndex = 2
        '
        'LblTMeta
        '
        Me.LblTMeta.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LblTMeta.ForeColor = System.Drawing.Color.DimGray
        Me.LblTMeta.Location = New System.Drawing.Point(10, 10)
        Me.LblTMeta.Name = "LblTMeta"
        Me.LblTMeta.Size = New System.Drawing.Size(210, 20)
        Me.LblTMeta.Text = "Meta de vendas do mês"
        '
        'lblValorMeta
        '
        Me.lblValorMeta.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblValorMeta.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblValorMeta.Location = New System.Drawing.Point(10, 45)
        Me.lblValorMeta.Name = "lblValorMeta"
        Me.lblValorMeta.Size = New System.Drawing.Size(210, 40)
        Me.lblValorMeta.Text = "0,00"
        '
        'pnlTarefas
        '
        Me.pnlTarefas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlTarefas.Controls.Add(Me.lblQtdTarefas)
        Me.pnlTarefas.Controls.Add(Me.LblTTarefas)
        Me.pnlTarefas.Location = New System.Drawing.Point(272, 95)
        Me.pnlTarefas.Name = "pnlTarefas"
        Me.pnlTarefas.Size = New System.Drawing.Size(230, 100)
        Me.pnlTarefas.TabIndex = 3
        '
        'LblTTarefas
        '
        Me.LblTTarefas.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LblTTarefas.ForeColor = System.Drawing.Color.DimGray
        Me.LblTTarefas.Location = New System.Drawing.Point(10, 10)
        Me.LblTTarefas.Name = "LblTTarefas"
        Me.LblTTarefas.Size = New System.Drawing.Size(210, 20)
        Me.LblTTarefas.Text = "Tarefas abertas / negociação"
        '
        'lblQtdTarefas
        '
        Me.lblQtdTarefas.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblQtdTarefas.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblQtdTarefas.Location = New System.Drawing.Point(10, 45)
        Me.lblQtdTarefas.Name = "lblQtdTarefas"
        Me.lblQtdTarefas.Size = New System.Drawing.Size(210, 40)
        Me.lblQtdTarefas.Text = "0"
        '
        'pnlUsuarios
        '
        Me.pnlUsuarios.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlUsuarios.Controls.Add(Me.lblQtdUsuarios)
        Me.pnlUsuarios.Controls.Add(Me.LblTUsuarios)
        Me.pnlUsuarios.Location = New System.Drawing.Point(522, 95)
        Me.pnlUsuarios.Name = "pnlUsuarios"
        Me.pnlUsuarios.Size = New System.Drawing.Size(230, 100)
        Me.pnlUsuarios.TabIndex = 4
        '
        'LblTUsuarios
        '
        Me.LblTUsuarios.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LblTUsuarios.ForeColor = System.Drawing.Color.DimGray
        Me.LblTUsuarios.Location = New System.Drawing.Point(10, 10)
        Me.LblTUsuarios.Name = "LblTUsuarios"
        Me.LblTUsuarios.Size = New System.Drawing.Size(210, 20)
        Me.LblTUsuarios.Text = "Usuários ativos"
        '
        'lblQtdUsuarios
        '
        Me.lblQtdUsuarios.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblQtdUsuarios.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblQtdUsuarios.Location = New System.Drawing.Point(10, 45)
        Me.lblQtdUsuarios.Name = "lblQtdUsuarios"
        Me.lblQtdUsuarios.Size = New System.Drawing.Size(210, 40)
        Me.lblQtdUsuarios.Text = "0"
        '
        'btnAtualizar
        '
        Me.btnAtualizar.IconChar = FontAwesome.Sharp.IconChar.Sync
        Me.btnAtualizar.IconSize = 24
        Me.btnAtualizar.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnAtualizar.Location = New System.Drawing.Point(632, 215)
        Me.btnAtualizar.Name = "btnAtualizar"
        Me.btnAtualizar.Size = New System.Drawing.Size(120, 36)
        Me.btnAtualizar.TabIndex = 5
        Me.btnAtualizar.Text = "Atualizar"
        '
        'fBodyAdministrativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnAtualizar)
        Me.Controls.Add(Me.pnlUsuarios)
        Me.Controls.Add(Me.pnlTarefas)
        Me.Controls.Add(Me.pnlMeta)
        Me.Controls.Add(Me.lblEmpresa)
        Me.Controls.Add(Me.lblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fBodyAdministrativo"
        Me.ShowInTaskbar = False
        Me.pnlMeta.ResumeLayout(False)
        Me.pnlTarefas.ResumeLayout(False)
        Me.pnlUsuarios.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitulo As Label
    Friend WithEvents lblEmpresa As Label
    Friend WithEvents pnlMeta As Panel
    Friend WithEvents lblValorMeta As Label
    Friend WithEvents LblTMeta As Label
    Friend WithEvents pnlTarefas As Panel
    Friend WithEvents lblQtdTarefas As Label
    Friend WithEvents LblTTarefas As Label
    Friend WithEvents pnlUsuarios As Panel
    Friend WithEvents lblQtdUsuarios As Label
    Friend WithEvents LblTUsuarios As Label
    Friend WithEvents btnAtualizar As PN_BtnFA
End Class
