Imports MySql.Data.MySqlClient

''' <summary>
''' What fSplash sets up, through the program's own code: the globals, vgADOComLoc opened by
''' cBancoDados.OpenBD from the Veltatia.ini beside SolviVo.exe, the company and terminal, and the
''' administrator logged on through cUsuario.LoginCodigo. Tests call Inicia() first.
''' </summary>
Public Module TestDb
    Public Const AdminCodigo As String = "001"
    Public Const AdminSenha As String = "admin"

    Public Sub Inicia()
        If Not IsNothing(vgADOComLoc) AndAlso Not IsNothing(vgEmpresaDados) AndAlso
           Not IsNothing(MUsuarios.vgUsuario) AndAlso MUsuarios.vgUsuario.Id <> "" Then Return

        vgVersaoNome = "SolviVo"
        vgVersaoBuild = GetType(cBancoDados).Assembly.GetName.Version.ToString
        vgSistemaSubVersao = "PI2"
        varServidorWebBool = False

        vgADOComLoc = New cBancoDados(CType(Nothing, MySqlConnection))
        If Not vgADOComLoc.OpenBD("") Then Throw New InvalidOperationException("Banco de dados: " & vgADOComLoc.vMessage)
        vgADOComLoc2 = New cBancoDados(vgADOComLoc)

        Empresa_Dados2()
        PNNumeroTerminal(False)

        MUsuarios.vgUsuario = cUsuario.LoginCodigo(AdminCodigo, AdminSenha, vgADOComLoc)
        If IsNothing(MUsuarios.vgUsuario) Then Throw New InvalidOperationException("Logon do administrador falhou")
    End Sub
End Module
