Imports MySql.Data.MySqlClient

''' <summary>
''' The start: logon through the program's own fUsuarioLogon (default instance) and cUsuario
''' against MariaDB.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Logon_RecusaSenhaErrada_AceitaACerta()
        TestDb.Inicia()
        ' A fresh cUsuario is set as the current user so a failed logon can be checked by
        ' reference.
        Dim vSemLogon As New cUsuario
        MUsuarios.vgUsuario = vSemLogon

        Dim f = SolviVo.My.MyProject.Forms.fUsuarioLogon
        ' With an empty varAcessoCod the form does a plain logon rather than a rights check.
        f.varAcessoCod = ""
        f.Show()
        f.txtUsuario.Text = TestDb.AdminCodigo
        f.txtSenha.Text = "errada"
        f.btnEntrar.PerformClick()
        ' The wrong password keeps the same object, leaves the form open and shows a message.
        Assert.Same(vSemLogon, MUsuarios.vgUsuario)
        Assert.False(f.IsDisposed)
        Assert.NotEqual("", f.lblMensagem.Text)

        f.txtSenha.Text = TestDb.AdminSenha
        f.btnEntrar.PerformClick()
        ' The right password replaces the global user with the administrator and hides the form.
        Assert.Equal("Administrador", MUsuarios.vgUsuario.Nome)
        Assert.True(MUsuarios.vgUsuario.ADM)
        Assert.False(f.Visible)
    End Sub

    ' A supervisor check (fOperacoesInt's "Desconto Superior") asks another user's right and keeps
    ' the logged-on user.
    <Fact>
    Public Sub Autorizacao_UsuarioSemDireito_NaoTrocaOUsuario()
        TestDb.Inicia()
        ' Inicia has already logged the administrator on; kept to compare by reference.
        Dim vAdmin = MUsuarios.vgUsuario
        vgADOComLoc.Comando_SQL("Delete from usuarios Where Codigo = '901'")
        Dim cmd As New MySqlCommand("Insert into usuarios (Codigo, Nome, Senha, Administrador, Ativo) Values ('901', 'Vendedor Teste', @s, '0', '1')", vgADOComLoc.vADOComLoc)
        ' The password is stored through cFuncoes.Cripto, so the plain "901" typed below can match
        ' it.
        cmd.Parameters.AddWithValue("@s", cFuncoes.Cripto("901"))
        cmd.ExecuteNonQuery()

        Dim f = SolviVo.My.MyProject.Forms.fUsuarioLogon
        ' A set varAcessoCod makes the form ask whether the typed user holds this right, without
        ' logging that user on.
        f.varAcessoCod = "DescontoSuperior"
        f.varAcessoDescricao = "Desconto Superior"
        f.Show()
        f.txtUsuario.Text = "901"
        f.txtSenha.Text = "901"
        f.btnEntrar.PerformClick()
        ' User 901 is not an administrator, so the right is refused and the form stays up.
        Assert.False(f.varAcessoResult)
        Assert.True(f.Visible)
        Assert.Same(vAdmin, MUsuarios.vgUsuario)

        f.txtUsuario.Text = TestDb.AdminCodigo
        f.txtSenha.Text = TestDb.AdminSenha
        f.btnEntrar.PerformClick()
        ' The administrator grants the right, yet the current user is still the same object.
        Assert.True(f.varAcessoResult)
        Assert.Same(vAdmin, MUsuarios.vgUsuario)
    End Sub

End Class
