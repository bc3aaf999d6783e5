' Authenticates users and checks and logs their access through a cBancoDados object passed ByRef
' to every method. Each lookup builds a filter string with values escaped by TextoSQL and calls
' FindRow. It then reads GetRowID or vIDNew to tell a found row from a new one, and UpdateRow
' saves the changed row. Login by code, e-mail or KeyString issues a one-day SenhaPUK, which
' LoginPUK, Procura_UsuarioPUK and the key form of Usuario_Acesso accept until ExpiracaoPUK
' passes. Usuario_Acesso registers unknown screens and functions on first use and stores a default
' access row per company, user and function.
Imports System.Data
Imports System.Data.OleDb
Imports SolviVo.cBancoDados
Imports Newtonsoft.Json

''' <summary>
''' The shared login and lookup methods return Nothing instead of a user whenever a lookup or check
''' fails.
''' </summary>
Public Class cUsuario
    Public Id As String = ""
    Public TipoEC As String = ""
    Public BDEmpresa As String = ""
    Public EmpresaOrigem As String = ""
    Public EmpresaDestino As String = ""
    Public Codigo As String = ""
    Public Nome As String = ""
    Public Setor As String = ""
    Public ADM As Boolean = False
    Public Grupo As String = ""
    Public Senha As String = ""
    Public ContraSenha As String = ""
    ''' <summary>
    ''' Copied from the keystring column; LoginKeyString and Procura_UsuarioKey find the user by it,
    ''' and ResetSenha replaces it with a new key each time the password changes.
    ''' </summary>
    Public KeyString As String = ""
    ''' <summary>
    ''' Key issued by the login and reset methods together with an ExpiracaoPUK; the PUK lookups
    ''' accept it only while that expiry is in the future.
    ''' </summary>
    Public SenhaPUK As String = ""
    Public CelWhats As String = ""
    Public Email As String = ""

    Public Logado As Boolean = False
    Public UsoTimeOut As DateTime

    ''' <summary>
    ''' Doubles backslashes and single quotes so a value can sit inside the quoted filter strings
    ''' built below, and turns Nothing into an empty string; for example O'Neil\x becomes
    ''' O''Neil\\x.
    ''' </summary>
    Private Shared Function TextoSQL(varTexto As String) As String
        If IsNothing(varTexto) Then Return ""
        Return varTexto.Replace("\", "\\").Replace("'", "''")
    End Function

    Public Shared Function LoginCodigo(varLogin As String, varSenha As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "Codigo = '" & TextoSQL(varLogin) & "'")
        ' GetRowID above zero is taken as a match on Codigo; the supplied password, passed through
        ' Cripto, must then equal the stored Senha text.
        If vlADOCom.GetRowID > 0 Then
            If Not IsNothing(vlRowUsu) Then

                If Cripto(varSenha) = vlRowUsu("Senha").ToString Then
                    Dim vlPUK As String
                    ' A successful login writes UltimoLogin and a fresh SenhaPUK expiring one day
                    ' later, so any earlier SenhaPUK of this user stops matching.
                    vlPUK = GeraBigKeyString(100, False)
                    vlRowUsu("UltimoLogin") = Date.Now
                    vlRowUsu("SenhaPUK") = vlPUK
                    vlRowUsu("ExpiracaoPUK") = Date.Now.AddDays(1)
                    vlADOCom.UpdateRow(Nothing)
                    ' The returned user is built from the changed row, so its SenhaPUK is the new
                    ' key.
                    Return Preenche_Usuario(vlRowUsu)
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        End If
        Return Nothing
    End Function
    Public Shared Function LoginEmail(varEmail As String, varSenha As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "Email = '" & TextoSQL(varEmail) & "'")
        ' Same flow as LoginCodigo with the row matched on Email; here GetRowID above zero alone
        ' decides that the row is read.
        If vlADOCom.GetRowID > 0 Then
            If Cripto(varSenha) = vlRowUsu("Senha").ToString Then
                Dim vlPUK As String
                vlPUK = GeraBigKeyString(100, False)
                vlRowUsu("UltimoLogin") = Date.Now
                vlRowUsu("SenhaPUK") = vlPUK
                vlRowUsu("ExpiracaoPUK") = Date.Now.AddDays(1)
                vlADOCom.UpdateRow(Nothing)
                Return Preenche_Usuario(vlRowUsu)
            Else
                Return Nothing
            End If
        End If
        Return Nothing
    End Function
    Public Shared Function LoginKeyString(varKeyString As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "KeyString = '" & TextoSQL(varKeyString) & "'")
        ' No password is asked: a matching KeyString alone logs the user in and issues a new
        ' one-day SenhaPUK.
        If vlADOCom.GetRowID > 0 Then
            Dim vlPUK As String
            vlPUK = GeraBigKeyString(100, False)
            vlRowUsu("UltimoLogin") = Date.Now
            vlRowUsu("SenhaPUK") = vlPUK
            vlRowUsu("ExpiracaoPUK") = Date.Now.AddDays(1)
            vlADOCom.UpdateRow(Nothing)
            Return Preenche_Usuario(vlRowUsu)
        End If
        Return Nothing
    End Function
    Public Shared Function LoginPUK(varSenhaPUK As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "SenhaPUK = '" & TextoSQL(varSenhaPUK) & "'")
        If vlADOCom.GetRowID > 0 Then
            ' A missing or non-date ExpiracaoPUK rejects the key; otherwise it passes while
            ' ExpiracaoPUK is later than now, and only UltimoLogin is written, so the same
            ' SenhaPUK keeps working until it expires.
            If Not IsDate(vlRowUsu("ExpiracaoPUK")) Then
                Return Nothing
            ElseIf CDate(vlRowUsu("ExpiracaoPUK")) > Date.Now Then
                vlRowUsu("UltimoLogin") = Date.Now
                vlADOCom.UpdateRow(Nothing)
                Return Preenche_Usuario(vlRowUsu)
            Else
                Return Nothing
            End If
        End If
        Return Nothing
    End Function
    Public Shared Function ResetSenhaPUK(varEmail As String, varValidade As Date, varCriarNovo As Boolean, ByRef vlADOCom As cBancoDados) As String
        ' The validity must lie from zero to seven days ahead: a validity ten days out gives
        ' DateDiff 10 and Nothing, and one two days in the past gives -2 and Nothing too.
        If DateDiff(DateInterval.Day, Date.Now, varValidade) > 7 Then
            Return Nothing
        ElseIf DateDiff(DateInterval.Day, Date.Now, varValidade) < 0 Then
            Return Nothing
        End If
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "Email = '" & TextoSQL(varEmail) & "'")
        If Not IsNothing(vlRowUsu) Then
            ' vIDNew marks that no user had this e-mail; the row is then filled as a new user only
            ' when varCriarNovo is True.
            If vlADOCom.vIDNew Then
                If varCriarNovo Then
                    vlRowUsu("DataCadastro") = Date.Now
                    vlRowUsu("Email") = varEmail
                    vlRowUsu("Nome") = cFormat.Left(varEmail, InStr(varEmail, "@") - 1)
                Else
                    Return Nothing
                End If
            End If
            ' Unlike the login methods, the expiry is the caller's varValidade rather than one
            ' day, and the key itself is returned to the caller.
            Dim vlSenhaPUK As String = GeraBigKeyString(100, False)
            vlRowUsu("SenhaPUK") = vlSenhaPUK
            vlRowUsu("ExpiracaoPUK") = varValidade
            vlADOCom.UpdateRow(Nothing)
            Return vlSenhaPUK
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same checks and steps as ResetSenhaPUK, with the user matched on CelWhats and a new user's
    ''' Nome set to the number itself.
    ''' </summary>
    Public Shared Function ResetSenhaPUKWhats(varWhats As String, varValidade As Date, varCriarNovo As Boolean, ByRef vlADOCom As cBancoDados) As String
        If DateDiff(DateInterval.Day, Date.Now, varValidade) > 7 Then
            Return Nothing
        ElseIf DateDiff(DateInterval.Day, Date.Now, varValidade) < 0 Then
            Return Nothing
        End If
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "CelWhats = '" & TextoSQL(varWhats) & "'")
        If Not IsNothing(vlRowUsu) Then
            If vlADOCom.vIDNew Then
                If varCriarNovo Then
                    vlRowUsu("DataCadastro") = Date.Now
                    vlRowUsu("CelWhats") = varWhats
                    vlRowUsu("Nome") = varWhats
                Else
                    Return Nothing
                End If
            End If
            Dim vlSenhaPUK As String = GeraBigKeyString(100, False)
            vlRowUsu("SenhaPUK") = vlSenhaPUK
            vlRowUsu("ExpiracaoPUK") = varValidade
            vlADOCom.UpdateRow(Nothing)
            Return vlSenhaPUK
        End If
        Return Nothing
    End Function
    Public Shared Function ResetSenha(varKey As String, varSenha As String, ByRef vlADOCom As cBancoDados) As Boolean
        Dim vlRowUsu As DataRow
        ' varKey may match either KeyString or SenhaPUK; the result is False when no existing row
        ' matches.
        vlRowUsu = vlADOCom.FindRow("usuarios", "keystring = '" & TextoSQL(varKey) & "' or SenhaPUK = '" & TextoSQL(varKey) & "'")
        If Not vlADOCom.vIDNew And Not IsNothing(vlRowUsu) Then
            Dim vlNewKey As String
            ' Rotating KeyString with the new password stops the old stored key from signing in.
            ' A SenhaPUK used here must be unexpired and is replaced; otherwise it is left as it was.
            If vlRowUsu("SenhaPUK").ToString = varKey And vlRowUsu("keystring").ToString <> varKey Then
                ' This branch runs only when varKey matched SenhaPUK and not KeyString; a key
                ' equal to both columns is handled as a KeyString with no expiry check.
                If Not IsDate(vlRowUsu("ExpiracaoPUK")) OrElse CDate(vlRowUsu("ExpiracaoPUK")) <= Date.Now Then Return False
                vlRowUsu("SenhaPUK") = GeraBigKeyString(100, False)
                ' ExpiracaoPUK set to now leaves the replacement key already expired for LoginPUK
                ' and Procura_UsuarioPUK, which both need a later time.
                vlRowUsu("ExpiracaoPUK") = Date.Now
            End If
            vlNewKey = GeraBigKeyString(100, False)
            vlRowUsu("KeyString") = vlNewKey
            ' Senha stores the Cripto form of the new password, the same form the login methods
            ' compare against.
            vlRowUsu("Senha") = Cripto(varSenha)
            vlADOCom.UpdateRow(Nothing)
            Return True
        End If
        Return False
    End Function
    Public Shared Function Procura_UsuarioID(varLoginID As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "id = '" & TextoSQL(varLoginID) & "'")
        If Not vlADOCom.vIDNew Then
            ' A user found without a keystring gets one generated and saved before the user is
            ' returned.
            If vlRowUsu("keystring").ToString = "" Then
                Dim vlKey As String = GeraBigKeyString(100, False)
                vlRowUsu("keystring") = vlKey
                vlADOCom.UpdateRow(Nothing)
            End If
            Return Preenche_Usuario(vlRowUsu)
        End If
        Return Nothing
    End Function
    Public Shared Function Procura_UsuarioKey(varKey As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "keystring = '" & TextoSQL(varKey) & "'")
        ' Matches on keystring with no expiry check, unlike the PUK lookup.
        If Not vlADOCom.vIDNew Then
            Return Preenche_Usuario(vlRowUsu)
        End If
        Return Nothing
    End Function
    Public Shared Function Procura_UsuarioPUK(varPUK As String, ByRef vlADOCom As cBancoDados) As cUsuario
        Dim vlRowUsu As DataRow
        vlRowUsu = vlADOCom.FindRow("usuarios", "SenhaPUK = '" & TextoSQL(varPUK) & "'")
        If Not vlADOCom.vIDNew Then
            ' A found row still yields Nothing when ExpiracaoPUK is missing, not a date or not
            ' later than now; only the not-found case below is written to the text log, and only
            ' when vGeraLogTXT is set.
            If IsNothing(vlRowUsu) OrElse Not IsDate(vlRowUsu("ExpiracaoPUK")) OrElse CDate(vlRowUsu("ExpiracaoPUK")) <= Date.Now Then Return Nothing
            Return Preenche_Usuario(vlRowUsu)
        End If
        If vlADOCom.vGeraLogTXT Then cFile.AddLogArqTXT("cUsuario - nao encontrado " & vlADOCom.vMessage, "cBD")

        Return Nothing
    End Function
    Private Shared Function Preenche_Usuario(varRowUsuario As DataRow) As cUsuario
        ' Senha, ContraSenha, CelWhats, Logado and UsoTimeOut are not read from the row and keep
        ' their defaults on the returned object.
        If IsNothing(varRowUsuario) Then Return Nothing

        Dim vlUsu As New cUsuario
        vlUsu.Id = varRowUsuario("Id").ToString
        vlUsu.TipoEC = varRowUsuario("TipoEC").ToString
        vlUsu.BDEmpresa = varRowUsuario("BDEmpresa").ToString
        vlUsu.EmpresaOrigem = varRowUsuario("EmpresaOrigem").ToString
        vlUsu.EmpresaDestino = varRowUsuario("EmpresaDestino").ToString
        vlUsu.Codigo = varRowUsuario("Codigo").ToString
        vlUsu.Nome = varRowUsuario("Nome").ToString
        vlUsu.Setor = varRowUsuario("Setor").ToString
        ' An empty Administrador leaves ADM False; otherwise its text is converted to Boolean, so
        ' 1 or True gives True and 0 gives False.
        If varRowUsuario("Administrador").ToString <> "" Then
            vlUsu.ADM = varRowUsuario("Administrador").ToString
        End If
        vlUsu.Grupo = varRowUsuario("Grupo").ToString
        vlUsu.Email = varRowUsuario("Email").ToString
        vlUsu.KeyString = varRowUsuario("keystring").ToString
        vlUsu.SenhaPUK = varRowUsuario("SenhaPUK").ToString
        Return vlUsu
    End Function

    Public Shared Function Usuario_Acesso(varKeyString As String, varCodigoFuncao As String, ByRef vlADOCom As cBancoDados) As Boolean
        ' varKeyString is looked up as a SenhaPUK, so only an unexpired PUK passes; the check then
        ' runs for screen web with an empty EmpresaDestino.
        Dim vlUsuario = Procura_UsuarioPUK(varKeyString, vlADOCom)
        If Not IsNothing(vlUsuario) Then
            Return Usuario_Acesso("", "web", varCodigoFuncao, vlUsuario, vlADOCom)
        End If
        Return False
    End Function
    Public Shared Function Usuario_Acesso(varNomeTela As String, varCodigoFuncao As String, varUsuario As cUsuario, ByRef vlADOCom As cBancoDados) As Boolean
        ' Uses the user's own EmpresaDestino as the company.
        Return Usuario_Acesso(varUsuario.EmpresaDestino, varNomeTela, varCodigoFuncao, varUsuario, vlADOCom)
    End Function
    Public Shared Function Usuario_Acesso(varEmpresaDestino As String, varNomeTela As String, varCodigoFuncao As String, varUsuario As cUsuario, ByRef vlADOCom As cBancoDados) As Boolean
        If IsNothing(varUsuario) Then Return False
        ' Administrators pass before any lookup; for everyone else an empty screen name denies
        ' access.
        If varUsuario.ADM = "1" Then Return True

        If varNomeTela = "" Then Return False
        varNomeTela = varNomeTela.Replace("'", "")
        ' An existing access row answers directly: its TipoAcesso text is converted to the Boolean
        ' result, so 1 gives True and 0 gives False.
        Dim vlRowUsuAce = vlADOCom.FindRow("usuarios_acessos", "EmpresaDestino = '" & TextoSQL(varEmpresaDestino) & "' and UsuarioId = '" & TextoSQL(varUsuario.Id) & "' and Funcao = '" & TextoSQL(varCodigoFuncao) & "'")
        If Not vlADOCom.vIDNew And Not IsNothing(vlRowUsuAce) Then
            Return vlRowUsuAce("TipoAcesso").ToString
        End If

        ' Reached when FindRow handed back a new access row; the screen and function are
        ' registered on first use and a default access row is stored.
        If Not IsNothing(vlRowUsuAce) Then
            Dim vlRowTela As DataRow = vlADOCom.FindRow("usu_telas", "NomeTela = '" & TextoSQL(varNomeTela) & "'")
            If vlADOCom.vIDNew Then
                vlRowTela("NomeTela") = varNomeTela
                vlADOCom.UpdateRow(Nothing)
            End If

            ' GetRowID is read right after the usu_telas lookup or insert, before the next
            ' FindRow, to get that screen's id.
            Dim vlTelaId As Integer = vlADOCom.GetRowID()
            Dim vlValorPadrao As Integer = "0"
            Dim vlRowFunc As DataRow = vlADOCom.FindRow("usu_funcoes", "TelaId = '" & vlTelaId & "' and CodigoFuncao = '" & TextoSQL(varCodigoFuncao) & "'")
            ' A new function gets ValorPadrao 0 and a placeholder description; an existing one
            ' supplies its ValorPadrao when that is not empty, for example 1.
            If vlADOCom.vIDNew Then
                vlRowFunc("TelaId") = vlTelaId
                vlRowFunc("CodigoFuncao") = varCodigoFuncao
                vlRowFunc("Descricao") = "-- " & varCodigoFuncao & " --"
                vlRowFunc("ValorPadrao") = vlValorPadrao
                vlADOCom.UpdateRow(Nothing)
            Else
                If vlRowFunc("ValorPadrao").ToString <> "" Then
                    vlValorPadrao = vlRowFunc("ValorPadrao").ToString
                End If
            End If

            ' Without a user Id no access row is saved, but the default is still returned.
            If varUsuario.Id <> "" Then
                ' The lookup includes EmpresaDestino, so only a row for the same company, user and
                ' function is reused if one exists.
                vlRowUsuAce = vlADOCom.FindRow("usuarios_acessos", "EmpresaDestino = '" & TextoSQL(varEmpresaDestino) & "' and UsuarioId = '" & TextoSQL(varUsuario.Id) & "' and Funcao = '" & TextoSQL(varCodigoFuncao) & "'")
                vlRowUsuAce("EmpresaDestino") = varEmpresaDestino
                vlRowUsuAce("UsuarioId") = varUsuario.Id
                vlRowUsuAce("Funcao") = varCodigoFuncao
                vlRowUsuAce("TipoAcesso") = vlValorPadrao
                vlADOCom.UpdateRow(Nothing)
            End If


            ' The integer default becomes the Boolean result: 0 is False and any other value True.
            Return vlValorPadrao
        End If

        Return False
    End Function
    Public Shared Sub Grava_Log_Acessos(varUsuario As cUsuario, varEmpresaDestino As String, varNomeTela As String, varCodigoFuncao As String, varCodigoIDRegistro As String, varHistorico As String, ByRef vlADOCom As cBancoDados, Optional varLocalOrigem As String = "")
        ' The screen is looked up by name and inserted when new, and its GetRowID value is stored
        ' on the log row as TelaId.
        Dim vlRowTela As DataRow = vlADOCom.FindRow("usu_telas", "NomeTela = '" & TextoSQL(varNomeTela) & "'")
        If vlADOCom.vIDNew Then
            vlRowTela("NomeTela") = varNomeTela
            vlADOCom.UpdateRow(Nothing)
        End If
        Dim vlTelaId = vlADOCom.GetRowID
        ' The row FindRow returns for the + filter is filled as a new log entry and saved.
        Dim vlRowLogs As DataRow = vlADOCom.FindRow("usu_loghs", "+")
        If Not IsNothing(vlRowLogs) Then
            vlRowLogs("DataAcesso") = Date.Now
            vlRowLogs("LocalOrigem") = varLocalOrigem
            vlRowLogs("UsuarioId") = varUsuario.Id
            vlRowLogs("EmpresaDestino") = varEmpresaDestino
            vlRowLogs("TelaId") = vlTelaId
            vlRowLogs("CodigoFuncao") = varCodigoFuncao
            vlRowLogs("IDRegistro") = varCodigoIDRegistro
            vlRowLogs("Historico") = varHistorico
            vlADOCom.UpdateRow(Nothing)
        End If
    End Sub
    Public Shared Sub Grava_Log_US(varUsuarioId As Integer, varEmpresaDestino As String, varNomeTela As String, varUtilizacao As String, varComplemento As String, ByRef vlADOCom As cBancoDados, Optional varLocalOrigem As String = "")
        Dim vlRowTela As DataRow = vlADOCom.FindRow("usu_telas", "NomeTela = '" & TextoSQL(varNomeTela) & "'")
        If vlADOCom.vIDNew Then
            vlRowTela("NomeTela") = varNomeTela
            vlADOCom.UpdateRow(Nothing)
        End If
        ' Unlike Grava_Log_Acessos, an error reported in vRowNew after the screen lookup or insert
        ' ends the method with nothing logged.
        If vlADOCom.vRowNew = vRowRet.Erro Then
            Exit Sub
        End If

        Dim vlTelaId = vlADOCom.GetRowID
        Dim vlRowLogUs As DataRow = vlADOCom.FindRow("usu_logus", "+")
        If Not IsNothing(vlRowLogUs) Then
            vlRowLogUs("DataUso") = Date.Now
            vlRowLogUs("LocalOrigem") = varLocalOrigem
            ' The user arrives here as an Integer id rather than a cUsuario.
            vlRowLogUs("UsuarioId") = varUsuarioId
            vlRowLogUs("EmpresaDestino") = varEmpresaDestino
            vlRowLogUs("TelaId") = vlTelaId
            vlRowLogUs("CodigoUtilizacao") = varUtilizacao
            vlRowLogUs("Complemento") = varComplemento
            vlADOCom.UpdateRow(Nothing)
        End If
    End Sub
End Class
