Imports MySql.Data.MySqlClient
Imports SolviVo.cBancoDados

''' <summary>
''' Wraps a company database connection behind a PUK check. Each data method calls Aguarde, which
''' waits for pending requests in vcListReq, registers its own key and re-authenticates when
''' vgMultiBanco is set. It then delegates to vgADOComAuth and removes its key.
''' </summary>
Public Class cAuth
    ''' <summary>
    ''' Used only to look up the user by PUK, while vgADOComAuth is switched to that user's company
    ''' database.
    ''' </summary>
    Public vlADOComUser As cBancoDados
    Public vgADOComAuth As cBancoDados
    Public vgUsuario As cUsuario
    Public vgMultiBanco As Boolean = True
    Public vgAutenticou As Boolean
    Public vgGeraLogTXT As Boolean = False
    ''' <summary>
    ''' Both are set by FindRow: vgRowNew holds the row status (Erro before the lookup and on
    ''' failure), and vgDataRow holds the found row.
    ''' </summary>
    Public vgRowNew As vRowRet
    Public vgDataRow As DataRow

    ''' <summary>
    ''' Keys of requests between Aguarde and their own Remove. Aguarde keeps waiting while any key
    ''' is present.
    ''' </summary>
    Private vcListReq As New List(Of String)

    Private Sub Exemplos()
    End Sub

    Public Sub New()
        ' The typed Nothing selects the constructor overload taking a MySqlConnection, so both
        ' start without a connection.
        vlADOComUser = New cBancoDados(CType(Nothing, MySqlConnection))
        vgADOComAuth = New cBancoDados(CType(Nothing, MySqlConnection))

        ' A user object exists from the start, so the IsNothing branch in Autentica runs only
        ' after a failed lookup has set vgUsuario to Nothing.
        vgUsuario = New cUsuario
    End Sub

    Public Function Autentica(vPUK As String) As Boolean
        vgADOComAuth.vGeraLogTXT = vgGeraLogTXT
        ' Prefix "#00" means a single database, and turning vgMultiBanco off makes Aguarde skip
        ' re-authentication.
        If mVariaveisG.vgSitePrefixoBD <> "#00" Then vgMultiBanco = True Else vgMultiBanco = False 'Nesta central de dados ele caiu na BDComum, entao nao precisa verificar Auth!
        If IsNothing(vgUsuario) Then
            vgUsuario = cUsuario.Procura_UsuarioPUK(vPUK, vlADOComUser)
            If IsNothing(vgUsuario) Then
                If vgGeraLogTXT Then cFile.AddLogArqTXT("cAuth - Usuário IsNothing (" & vPUK & ")", "cBD")
                Return False
            End If
        End If
        ' A cached user is reused only while its PUK matches. Otherwise it is reloaded, and a
        ' failed reload leaves vgUsuario Nothing.
        If vgUsuario.SenhaPUK <> vPUK Then 'Se o PUK mudou, requisita novam.
            vgUsuario = cUsuario.Procura_UsuarioPUK(vPUK, vlADOComUser)
            If IsNothing(vgUsuario) Then
                If vgGeraLogTXT Then cFile.AddLogArqTXT("cAuth - Usuário IsNothing 2 (" & vPUK & ")", "cBD")
                Return False
            End If
        End If
        ' The comparison ignores case, so "Emp01" against "emp01" counts as already selected and
        ' returns True without calling SetBancoDados.
        If vgADOComAuth.vBancoDados.ToLower <> vgUsuario.BDEmpresa.ToLower Then
            vgAutenticou = vgADOComAuth.SetBancoDados(vgUsuario.BDEmpresa)
        Else
            vgAutenticou = True
        End If

        Return vgAutenticou
    End Function

    Public Function Usuario_Acesso(vPUK As String, varNomeTela As String, varCodigoFuncao As String) As Boolean
        If Autentica(vPUK) Then
            Return cUsuario.Usuario_Acesso(vgUsuario.EmpresaDestino, varNomeTela, varCodigoFuncao, vgUsuario, vgADOComAuth)
        Else
            Return False
        End If
    End Function

    Public Function Config_VeltatiaGet(vPUK As String, varCodigo As String, varValorDefault As String) As String
        ' The key is unique per call, so only this request's entry is removed from vcListReq.
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True) 'Opa, vou usar BigKey para essa requisição para garantir que nenhuma outra requisição vai confundir com essa!

        ' A wait timeout or failed authentication returns the default instead of raising an error.
        If Not Aguarde(vPUK, vReqKey) Then Return varValorDefault

        ' Backslashes are doubled before quotes, so a code a\'b becomes a\\''b inside the quoted
        ' literal.
        vgADOComAuth.FindRow("configpn", "Codigo = '" & Replace(Replace(varCodigo, "\", "\\"), "'", "''") & "'")
        If vgADOComAuth.vRowNew <> vRowRet.Erro Then
            ' An empty Valor is treated like a missing row, and the default is returned.
            If vgADOComAuth.vRowBuilder.vrbRow("Valor").ToString = "" Then
                vcListReq.Remove(vReqKey)
                Return varValorDefault
            Else
                vcListReq.Remove(vReqKey)
                Return vgADOComAuth.vRowBuilder.vrbRow("Valor").ToString
            End If
        Else
            vcListReq.Remove(vReqKey)
            Return varValorDefault
        End If
    End Function
    Public Function Config_VeltatiaSet(vPUK As String, varCodigo As String, varValor As String) As Boolean
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True) 'Opa, vou usar BigKey para essa requisição para garantir que nenhuma outra requisição vai confundir com essa!

        If Not Aguarde(vPUK, vReqKey) Then Return False 'Timeout, erro!
        ' The key is released before FindRow, which runs its own Aguarde. Keeping it would make
        ' that inner wait loop until its 500-step limit.
        vcListReq.Remove(vReqKey)
        Dim vRB As cBancoDados.cRowBuilder = FindRow(vPUK, "configpn", "Codigo = '" & Replace(Replace(varCodigo, "\", "\\"), "'", "''") & "'")
        ' Relies on FindRow having set vgRowNew and vgDataRow. The row is edited in place and
        ' written back by UpdateRow, which waits again.
        If vgRowNew <> vRowRet.Erro Then
            With vgDataRow
                .Item("Codigo") = varCodigo
                .Item("Valor") = varValor
            End With
            Return UpdateRow(vPUK, vRB)
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Polls TempoMilisec(2, False) while any key is pending and gives up after 500 polls, then
    ''' adds vReqKey. After a True result, callers must remove vReqKey on every path.
    ''' </summary>
    Private Function Aguarde(vPUK As String, vReqKey As String) As Boolean
        vgADOComAuth.vGeraLogTXT = vgGeraLogTXT

        'Usuário pode ter solicitado outro comando, então vamos aguardar que nao!
        Dim vTmpEspera As Long = 0
        If vgGeraLogTXT = True Then cFile.AddLogArqTXT("Inicialização do aguardo", "cBD")
        While vcListReq.Count > 0
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT("Aguardando...", "cBD")
            cFuncoes.TempoMilisec(2, False)
            vTmpEspera += 1
            If vTmpEspera >= 500 Then
                'limete de espera atingido!'
                cFile.AddLogArqTXT("Tempo de espera limite - vTmpEspera", "cBD")
                vcListReq.Remove(vReqKey)
                Return False
            End If
        End While
        ' The key is added before Autentica so other callers keep waiting during authentication.
        ' It is removed again if authentication fails.
        vcListReq.Add(vReqKey)

        If vgMultiBanco Then
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Multi banco de dados detectado, verificando PUK ({vPUK})", "cBD")
            If Not Autentica(vPUK) Then 'PUK inválida!
                If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Autenticação da PUK falhou, retornando erro ({vPUK})", "cBD")
                vcListReq.Remove(vReqKey)
                Return False
            End If
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Autentição concluída com êxito da PUK ({vPUK})", "cBD")
        Else
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Banco de dados simples detectado", "cBD")
        End If

        Return True
    End Function

    'Funcões de BD'
    Public Function UpdateRow(vPUK As String, ByRef vRowBuilder As cBancoDados.cRowBuilder) As Boolean
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        ' A failed wait returns Nothing, which becomes False for this Boolean result.
        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        ' The key is freed before the database call, so the wait orders only the start of
        ' requests, not their execution.
        vcListReq.Remove(vReqKey)
        Return vgADOComAuth.UpdateRow(vRowBuilder)
    End Function
    Public Function FillTable(vPUK As String, vSQL As String) As DataTable
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        vcListReq.Remove(vReqKey)
        ' Returns Nothing when the wait times out or authentication fails.
        Return vgADOComAuth.FillTable(vSQL)
    End Function
    Public Function FillTable(vPUK As String, vTable As String, vWhereOrder As String) As DataTable
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        vcListReq.Remove(vReqKey)
        Return vgADOComAuth.FillTable(vTable, vWhereOrder)
    End Function
    Public Function FindRow(vPUK As String, vSQL As String) As cBancoDados.cRowBuilder
        ' Reset first, so a failed wait leaves vgRowNew reporting Erro.
        vgRowNew = vRowRet.Erro
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Iniciando aguardo do FindRow ({vSQL}) com PUK ({vPUK})", "cBD")
        If Not Aguarde(vPUK, vReqKey) Then Return Nothing
        ' Finally frees the key even when the lookup or its logging throws.
        Try
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Realizando FindRow ({vSQL}) com PUK ({vPUK})", "cBD")
            vgADOComAuth.FindRow(vSQL)
            Dim vRowBuilder As cBancoDados.cRowBuilder = vgADOComAuth.vRowBuilder
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Retornando ({vRowBuilder.vrbRow.Table}) do FindRow ({vSQL}) com PUK ({vPUK})", "cBD")
            vgRowNew = vgADOComAuth.vRowNew
            ' vgDataRow changes only on success, and after Erro it still holds the previous row.
            If Not (vgADOComAuth.vRowNew = vRowRet.Erro) Then vgDataRow = vRowBuilder.vrbRow
            Return vRowBuilder
        Finally
            vcListReq.Remove(vReqKey)
        End Try
    End Function

    Public Function FindRow(vPUK As String, vTable As String, vWhere As String) As cBancoDados.cRowBuilder
        vgRowNew = vRowRet.Erro
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Iniciando aguardo do FindRow ({vTable & vWhere}) com PUK ({vPUK})", "cBD")
        If Not Aguarde(vPUK, vReqKey) Then Return Nothing
        Try
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Realizando FindRow ({vTable & vWhere}) com PUK ({vPUK})", "cBD")
            vgADOComAuth.FindRow(vTable, vWhere)
            Dim vRowBuilder As cBancoDados.cRowBuilder = vgADOComAuth.vRowBuilder
            If vgGeraLogTXT = True Then cFile.AddLogArqTXT($"Retornando ({vRowBuilder.vrbRow.Table}) do FindRow ({vTable & vWhere}) com PUK ({vPUK})", "cBD")
            vgRowNew = vgADOComAuth.vRowNew
            If Not (vgADOComAuth.vRowNew = vRowRet.Erro) Then vgDataRow = vRowBuilder.vrbRow
            Return vRowBuilder
        Finally
            vcListReq.Remove(vReqKey)
        End Try
    End Function
    Public Function Comando_SQL(vPUK As String, vComandoSQL As String) As Long
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        vcListReq.Remove(vReqKey)
        ' The False argument is passed through unchanged to cBancoDados.Comando_SQL.
        Return vgADOComAuth.Comando_SQL(vComandoSQL, False)
    End Function
    Public Function GetRowIDxxx(vPUK As String) As Integer
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        vcListReq.Remove(vReqKey)
        Return vgADOComAuth.GetRowID()
    End Function
    ''' <summary>
    ''' Returns the table's current MAX(id) for a new row, the row's own Id for an existing one, and
    ''' -1 when there is no row.
    ''' </summary>
    Public Function GetRowID(vPUK As String, ByRef vRowBuilder As cBancoDados.cRowBuilder) As Integer
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        If IsNothing(vRowBuilder.vrbRow) = False Then
            If vRowBuilder.vrRowNew = vRowRet.Novo Then
                ' For a table with ids 1 to 7 this returns 7, the last id in use. An empty table
                ' makes MAX yield NULL, read as "" and returned as 0.
                Dim vSQLMax As String = "Select max(id) as MaxID from " & vRowBuilder.vrbRow.Table.TableName
                Try
                    ' Queries vADOComLoc directly, and Finally frees the key on both returns and
                    ' on errors.
                    Using da As New MySqlDataAdapter(vSQLMax, vgADOComAuth.vADOComLoc)
                        Dim dt = New DataTable()
                        da.Fill(dt)
                        If dt.Rows(0)("MaxID").ToString <> "" Then
                            Return CInt(dt.Rows(0)("MaxID"))
                        Else
                            Return 0
                        End If
                    End Using
                Finally
                    vcListReq.Remove(vReqKey)
                End Try
            Else
                vcListReq.Remove(vReqKey)
                Return CInt(vRowBuilder.vrbRow("Id"))
            End If
        Else
            vcListReq.Remove(vReqKey)
            Return -1
        End If
    End Function

    Public Function SetCodigo(vPUK As String, vCampo As String, vFormato As String) As String
        Dim vReqKey As String = cFuncoes.GeraBigKeyString(8, True)

        If Not Aguarde(vPUK, vReqKey) Then Return Nothing

        vcListReq.Remove(vReqKey)
        ' Delegates code generation for vCampo with vFormato to the authenticated connection.
        Return vgADOComAuth.SetCodigo(vCampo, vFormato)
    End Function
End Class
