''' <summary>
''' Logon por código e senha (cUsuario.LoginCodigo).
''' Com varAcessoCod vazio, entra ou troca o usuário do sistema (MUsuarios.vgUsuario).
''' Com varAcessoCod preenchido, confere se o usuário digitado tem esse acesso e devolve em
''' varAcessoResult, sem trocar o vgUsuario (ex.: desconto autorizado por um superior).
''' </summary>
Public Class fUsuarioLogon
    Public varAcessoCod As String = ""
    Public varAcessoDescricao As String = ""
    Public varAcessoResult As Boolean = False

    Private Sub fUsuarioLogon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        varAcessoResult = False
        lblMensagem.Text = ""
        lblAcesso.Text = varAcessoDescricao
        txtUsuario.Text = ""
        txtSenha.Text = ""
        If varAcessoCod = "" And Not IsNothing(vgUsuario) Then txtUsuario.Text = vgUsuario.Codigo
    End Sub

    Private Sub fUsuarioLogon_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If txtUsuario.Text = "" Then txtUsuario.SetFocus() Else txtSenha.SetFocus()
    End Sub

    Private Sub txtUsuario_KeyPressEnter(sender As Object, e As EventArgs) Handles txtUsuario.KeyPressEnter
        txtSenha.SetFocus()
    End Sub

    Private Sub txtSenha_KeyPressEnter(sender As Object, e As EventArgs) Handles txtSenha.KeyPressEnter
        btnEntrar.PerformClick()
    End Sub

    Private Sub btnEntrar_Click(sender As Object, e As EventArgs) Handles btnEntrar.Click
        lblMensagem.Text = ""
        Dim vUsuario As cUsuario = cUsuario.LoginCodigo(txtUsuario.Text, txtSenha.Text, vgADOComLoc)
        If IsNothing(vUsuario) Then
            lblMensagem.Text = "Usuário ou senha inválidos."
            txtSenha.Text = ""
            txtSenha.SetFocus()
            Exit Sub
        End If

        If varAcessoCod <> "" Then
            varAcessoResult = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, varAcessoCod, vUsuario, vgADOComLoc)
            If Not varAcessoResult Then
                lblMensagem.Text = "Usuário sem acesso a " & varAcessoDescricao & "."
                Exit Sub
            End If
        Else
            vgUsuario = vUsuario
        End If

        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
