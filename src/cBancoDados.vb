Imports MySql.Data.MySqlClient


''' <summary>
''' Holds one MySQL connection plus the last adapter, table and row loaded, so calls share state.
''' FindRow leaves vRow and vRowBuilder ready for UpdateRow, and every query method calls OpenBD
''' first to reuse or rebuild the connection.
''' </summary>
Public Class cBancoDados
    ''' <summary>
    ''' The live connection. OpenBD replaces it with a new MySqlConnection whenever it has to open
    ''' one.
    ''' </summary>
    Public vADOComLoc As MySqlConnection
    ''' <summary>
    ''' True when the last FindRow matched nothing and appended a blank row. GetRowID reads this
    ''' flag.
    ''' </summary>
    Public vIDNew As Boolean
    ''' <summary>
    ''' Outcome of the last FindRow. It stays Erro until the query succeeds, then becomes Existe or
    ''' Novo.
    ''' </summary>
    Public vRowNew As vRowRet

    ''' <summary>
    ''' When True, open messages and exception messages are appended to a text log through
    ''' cFile.AddLogArqTXT, tagged "cBD".
    ''' </summary>
    Public vGeraLogTXT As Boolean = False

    Private Sub ModeloSelect()
    End Sub

    ''' <summary>
    ''' Adopts an existing connection. OpenBD keeps it only while it is open and the requested title
    ''' matches the stored one.
    ''' </summary>
    Public Sub New(Optional ByRef varConexao As MySqlConnection = Nothing)
        If Not IsNothing(varConexao) Then
            vADOComLoc = varConexao
        End If
    End Sub
    ''' <summary>
    ''' Copies only the connection string, so this instance opens its own connection with the same
    ''' settings on its first OpenBD.
    ''' </summary>
    Public Sub New(ByRef varConexaoOrigem As cBancoDados)
        vConnectionString = varConexaoOrigem.vConnectionString
    End Sub
    ''' <summary>
    ''' Stores the INI title. A non-empty title opens at once; an empty one leaves OpenBD to pick
    ''' its fixed default later.
    ''' </summary>
    Public Sub New(ByVal IniBancoAbrir As String)
        vConexaoAberta = IniBancoAbrir
        If IniBancoAbrir <> "" Then
            OpenBD()
        End If
    End Sub
    ''' <summary>
    ''' Cleared at the start of each query method and set to the exception text on failure. FindRow
    ''' checks it after its retry loop to decide whether to return Nothing.
    ''' </summary>
    Public vMessage As String = ""

    ''' <summary>
    ''' The last table and row loaded. Every FindRow and FillTable call overwrites them.
    ''' </summary>
    Public vDataSet As DataTable
    Public vRow As DataRow
    Private vAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
    Private vBuilder As MySql.Data.MySqlClient.MySqlCommandBuilder
    Private vTrans As MySql.Data.MySqlClient.MySqlTransaction

    Public vBancoDados As String = ""

    ''' <summary>
    ''' INI section title of the current connection. OpenBD compares it to decide whether an open
    ''' connection can be reused.
    ''' </summary>
    Private vConexaoAberta As String = ""
    ''' <summary>
    ''' Once set, by the first OpenBD or by the copy constructor, this string replaces the INI-built
    ''' one in every later OpenBD.
    ''' </summary>
    Public vConnectionString As String = ""

    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal. Nothing becomes the empty text.
    ''' </summary>
    Private Shared Function SqlTexto(ByVal varValor As String) As String
        If varValor Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(varValor)
    End Function

    ''' <summary>
    ''' Returns True once a connection is open. The title comes from the argument, else the stored
    ''' title, else a fixed default, and the first non-empty one found becomes the stored title.
    ''' </summary>
    Public Function OpenBD(Optional ByVal varTituloINI As String = "") As Boolean

        vMessage = ""
        If vConexaoAberta = "" Then vConexaoAberta = varTituloINI
        If varTituloINI = "" Then varTituloINI = vConexaoAberta
        If varTituloINI = "" Then
            varTituloINI = "Veltatia"
            vConexaoAberta = "Veltatia"
        End If

        ' An open connection under the same title is returned as is. A closed one is closed and
        ' rebuilt. An open one under another title falls through and is replaced by a new
        ' connection.
        If Not (vADOComLoc Is Nothing) Then

            If vADOComLoc.State = ConnectionState.Open Then
                If vConexaoAberta = varTituloINI Then
                    Return True
                End If
            Else
                vADOComLoc.Close()
            End If
        End If

        Dim connStr As String
        ' Each setting is read from "<App_Path>\<title>.ini", in the section named after the
        ' title, with a default used when the key is missing.
        Dim servidor As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\" & varTituloINI & ".ini", varTituloINI, "IPServidor", "localhost")
        Dim bcliente As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\" & varTituloINI & ".ini", varTituloINI, "BDCliente", "veltatia")

        ' The login is stored encrypted. A missing key decrypts to the "(default)" marker, and
        ' then the built-in login and password are used and BDSenha is never read.
        Dim Logon As String = cFuncoes.DesCripto(cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\" & varTituloINI & ".ini", varTituloINI, "BDLogin", cFuncoes.Cripto("(default)")))
        Dim Senha As String = "<db-password>"
        If Logon <> "(default)" Then
            Senha = cFuncoes.DesCripto(cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\" & varTituloINI & ".ini", varTituloINI, "BDSenha", "-"))
        Else
            Logon = "usuario_bd"
        End If
        Dim varTimeOut As Integer = 15 '15seg
        ' Pooling is off and the connect timeout is 15 seconds. The database name is concatenated
        ' into the string directly, while server, user and password go through the placeholders.
        connStr = String.Format("server={0};user id={1}; password={2}; database=" & bcliente & "; pooling=false; Connect Timeout=" & varTimeOut & "; ", servidor, Logon, Senha)

        ' Only the first string built is cached. Later calls ignore the INI, so edits to the file
        ' do not reach an instance that has already opened.
        If vConnectionString <> "" Then
            connStr = vConnectionString
        Else
            vConnectionString = connStr
        End If

        If vGeraLogTXT Then cFile.AddLogArqTXT("Abrindo " & bcliente, "cBD")

        ' A failed open is reported as False with vMessage set, rather than thrown.
        Try
            Return OpenX(vADOComLoc, connStr)
        Catch ex As Exception
            vMessage = ex.Message
            If vGeraLogTXT Then cFile.AddLogArqTXT(ex.Message, "cBD")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' varConO is passed ByRef, so the assignment replaces the caller's field, vADOComLoc.
    ''' Exceptions from Open propagate to the Catch in OpenBD.
    ''' </summary>
    Private Function OpenX(ByRef varConO As MySqlConnection, connStr As String) As Boolean
        varConO = New MySqlConnection(connStr)
        varConO.Open()

        If vGeraLogTXT Then cFile.AddLogArqTXT("Open - OK ", "cBD")

        Return True
    End Function
    ''' <summary>
    ''' Asks the server for the current schema and caches it in vBancoDados, which becomes empty
    ''' when the query fails. Because this goes through FindRow, it also replaces vRow and
    ''' vRowBuilder.
    ''' </summary>
    Public Function GetBancoDados() As String

        Dim varRow As DataRow = FindRow("Select DATABASE() As 'BD'")
        If IsNothing(varRow) Then
            vBancoDados = ""

            Return ""
        End If

        vBancoDados = varRow("BD").ToString

        Return varRow("BD").ToString

    End Function
    ''' <summary>
    ''' Switches schema with USE, doubling backticks so the name stays one identifier, then confirms
    ''' the switch through DATABASE() with a case-insensitive compare. An empty name changes nothing
    ''' and returns True.
    ''' </summary>
    Public Function SetBancoDados(ByVal varBancoDados As String) As Boolean

        If varBancoDados = "" Then Return True
        Comando_SQL("use `" & Replace(varBancoDados, "`", "``") & "`")

        Dim varRow As DataRow = FindRow("Select DATABASE() As 'BD'")
        If IsNothing(varRow) Then
            vBancoDados = ""
            Return False
        End If

        vBancoDados = varRow("BD").ToString

        Return (vBancoDados.ToLower = varBancoDados.ToLower)

    End Function
    ''' <summary>
    ''' Lists the schema names visible to the login. The list is empty when the query fails.
    ''' </summary>
    Public Function MySql_ShowBancosDados() As List(Of String)

        Dim Lista As New List(Of String)

        Dim vtabela As DataTable = FillTable("SHOW DATABASES")

        If IsNothing(vtabela) Then

            Return Lista

        End If
        For i = 0 To vtabela.Rows.Count - 1

            Lista.Add(vtabela.Rows(i).Item("Database"))

        Next
        Return Lista
    End Function
    ''' <summary>
    ''' Needs vBancoDados filled first by GetBancoDados or SetBancoDados, and returns Nothing
    ''' otherwise. The result has one SHOW TABLE STATUS row per table.
    ''' </summary>
    Public Function MySql_ShowTabelas() As DataTable

        If IsNothing(vBancoDados) OrElse vBancoDados = "" Then

            Return Nothing

        End If
        Dim vtabela As DataTable = FillTable("SHOW TABLE STATUS FROM `" & Replace(vBancoDados, "`", "``") & "`")


        Return vtabela

    End Function
    Public Function Clone(ByRef varConexaoOrigem As cBancoDados) As cBancoDados

        Return Nothing

    End Function
    Public Function State() As ConnectionState
        Return vADOComLoc.State
    End Function
    Public Sub Dispose()
        Finalize()
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Reads Valor from the configpn row matching terminal and code, with "*" as the default
    ''' terminal. With no match, FindRow appends a blank row, so Valor is empty and the default is
    ''' returned; for example, Config_Get("X", "10") with no row gives "10".
    ''' </summary>
    Public Function Config_Get(ByVal varCodigo As String, ByVal varValorDefault As String, Optional ByVal varNTerm As String = "*") As String

        FindRow("configpn",
                           "N_Terminal = '" & SqlTexto(varNTerm) & "' and " &
                           "Codigo = '" & SqlTexto(varCodigo) & "'")

        ' Erro means the lookup query itself failed.
        If Not (vRowNew = vRowRet.Erro) Then
            If vRow.Item("Valor").ToString = "" Then
                Return varValorDefault
            Else
                Return vRow.Item("Valor").ToString
            End If
        Else
            Return varValorDefault
        End If

    End Function
    ''' <summary>
    ''' Works as an upsert. FindRow yields either the existing row or a fresh blank one, and after
    ''' the three fields are filled, UpdateRow sends an UPDATE or an INSERT through the command
    ''' builder.
    ''' </summary>
    Public Function Config_Set(ByVal varCodigo As String, ByVal varValor As String, Optional ByVal varNTerm As String = "*") As Boolean

        Dim vRowx As DataRow = FindRow("configpn",
                           "N_Terminal = '" & SqlTexto(varNTerm) & "' and " &
                           "Codigo = '" & SqlTexto(varCodigo) & "'")


        ' On a failed lookup nothing is written and False is returned.
        If Not (vRowNew = vRowRet.Erro) Then

            vRowx.Item("N_Terminal") = varNTerm
            vRowx.Item("Codigo") = varCodigo
            vRowx.Item("Valor") = varValor

            Return UpdateRow()

        End If

        Return False
    End Function
    ''' <summary>
    ''' Looks up the first row of varTabela matching varWhere, or appends a blank row when none
    ''' matches, and records which case applied in vRowNew and vIDNew.
    ''' </summary>
    Public Function FindRow(ByVal varTabela As String, varWhere As String) As DataRow
        vRowNew = vRowRet.Erro
        vMessage = ""

        ' When cFormat.Somente_Numero returns varWhere unchanged, or varWhere is "-1" or "+", the
        ' text is treated as an Id value. For example, FindRow("clientes", "42") queries "...
        ' Where Id <> '' and  ID = '42'".
        If cFormat.Somente_Numero(varWhere, "") = varWhere Or varWhere = "-1" Or varWhere = "+" Then
            varWhere = " ID = '" & varWhere & "'"

        End If


        ' Up to two attempts are made. Each one calls OpenBD first, so a dropped connection can be
        ' rebuilt before the second try.
        For i = 1 To 2

            OpenBD()

            Dim varSql As String = "Select * from " & varTabela & " Where Id <> '' and " & varWhere
            vAdapter = New MySqlDataAdapter(varSql, vADOComLoc)
            vDataSet = New DataTable
            ' The command builder derives INSERT and UPDATE commands from this SELECT for
            ' UpdateRow. The table name is set so that GetRowID and SetCodigo can build their SQL
            ' from it.
            vBuilder = New MySqlCommandBuilder(vAdapter)
            vDataSet.TableName = varTabela
            Try
                vAdapter.Fill(vDataSet)

            Catch ex As Exception
                vMessage = ex.Message

                Continue For

            End Try

            Exit For
        Next

        ' Any recorded fill error makes the result Nothing, with vRowNew left at Erro.
        If vMessage <> "" Then
            Return Nothing
        End If


        Dim varRowN As DataRow
        ' Only the first row is used. With no rows, a blank row is appended and marked Novo, so
        ' that UpdateRow inserts it once the caller fills it.
        If vDataSet.Rows.Count > 0 Then
            varRowN = vDataSet.Rows(0)

            vIDNew = False
            vRowNew = vRowRet.Existe

        Else
            varRowN = vDataSet.Rows.Add

            vIDNew = True
            vRowNew = vRowRet.Novo

        End If

        vRow = varRowN

        ' Snapshots the adapter, builder, table and row so a caller can keep them and save this
        ' row after later lookups overwrite the fields.
        Set_cRowBuilder()

        Return varRowN

    End Function

    ''' <summary>
    ''' Same flow as the table overload, but it takes a complete SQL statement and does not set the
    ''' table name.
    ''' </summary>
    Public Function FindRow(ByVal varSql As String) As DataRow
        vRowNew = vRowRet.Erro
        vMessage = ""


        For i = 1 To 2

            OpenBD()

            vAdapter = New MySqlDataAdapter(varSql, vADOComLoc)
            vDataSet = New DataTable
            vBuilder = New MySqlCommandBuilder(vAdapter)
            Try
                vAdapter.Fill(vDataSet)

            Catch ex As Exception
                vMessage = ex.Message

                Continue For

            End Try

            Exit For
        Next

        If vMessage <> "" Then
            Return Nothing
        End If


        Dim varRowN As DataRow
        If vDataSet.Rows.Count > 0 Then
            varRowN = vDataSet.Rows(0)

            vIDNew = False
            vRowNew = vRowRet.Existe

        Else
            varRowN = vDataSet.Rows.Add

            vIDNew = True
            vRowNew = vRowRet.Novo

        End If

        vRow = varRowN

        Set_cRowBuilder()

        Return varRowN

    End Function
    Public vRowBuilder As cRowBuilder

    ''' <summary>
    ''' Bundles what one FindRow produced, so that UpdateRow can save that specific row.
    ''' </summary>
    Public Class cRowBuilder
        Public vrbDataSet As DataTable
        Public vrbRow As DataRow
        Public vrbAdapter As MySqlDataAdapter
        Public vrbBuilder As MySqlCommandBuilder
        Public vrRowNew As vRowRet
    End Class
    Private Sub Set_cRowBuilder()
        vRowBuilder = New cRowBuilder

        vRowBuilder.vrbAdapter = vAdapter
        vRowBuilder.vrbDataSet = vDataSet
        vRowBuilder.vrbBuilder = vBuilder
        vRowBuilder.vrbRow = vRow
        vRowBuilder.vrRowNew = vRowNew

    End Sub

    ''' <summary>
    ''' A single word with no space is treated as a table name: "clientes" becomes "Select * from
    ''' clientes Order by Id". The result is Nothing when the connection cannot open or both
    ''' attempts throw.
    ''' </summary>
    Public Function FillTable(ByVal varSql As String) As DataTable

        vMessage = ""

        For i = 1 To 2

            If OpenBD() = False Then Return Nothing

            ' After the first rewrite the text contains spaces, so a retry does not wrap it a
            ' second time.
            If InStr(varSql, " ") = 0 Then
                varSql = "Select * from " & varSql & " Order by Id"
            End If

            vAdapter = New MySqlDataAdapter(varSql, vADOComLoc)
            vDataSet = New DataTable

            Try
                vAdapter.Fill(vDataSet)

                Return vDataSet
            Catch ex As Exception
                If vGeraLogTXT Then cFile.AddLogArqTXT(ex.Message, "cBD")

                vMessage = ex.Message
                Continue For

            End Try

        Next

        Return Nothing

    End Function
    ''' <summary>
    ''' The second argument is classified by content. Anything containing "=", "like", "&lt;" or
    ''' "&gt;" becomes a WHERE clause; anything else becomes an ORDER BY, after it is lowercased and
    ''' trimmed and "order by" is removed.
    ''' </summary>
    Public Function FillTable(ByVal varTabela As String, ByVal varWhereOrderBy As String) As DataTable

        vMessage = ""

        If OpenBD() = False Then Return Nothing

        Dim varSql As String = "Select * from " & varTabela

        If InStr(varWhereOrderBy, "=") <> 0 Or InStr(LCase(varWhereOrderBy), "like") <> 0 Or InStr(varWhereOrderBy, "<") <> 0 Or InStr(varWhereOrderBy, ">") <> 0 Then
            varSql &= " Where " & varWhereOrderBy
        Else
            ' For example, ("produtos", "Order By Nome") produces "Select * from produtos Order by
            ' nome". Unlike the other overload, this one makes a single attempt.
            varWhereOrderBy = varWhereOrderBy.ToLower.Trim.Replace("order by", "")

            varSql &= " Order by " & varWhereOrderBy
        End If

        vAdapter = New MySqlDataAdapter(varSql, vADOComLoc)
        vDataSet = New DataTable
        Try
            vAdapter.Fill(vDataSet)

        Catch ex As Exception
            If vGeraLogTXT Then cFile.AddLogArqTXT(ex.Message, "cBD")
            vMessage = ex.Message

            Return Nothing

        End Try

        Return vDataSet

    End Function
    ''' <summary>
    ''' Returns the Id of the current row, or -1 when no row has been loaded. For a row that FindRow
    ''' appended, it reads max(id) from the row's table, which returns 0 when that is empty, so the
    ''' value reflects the insert only when this runs after UpdateRow.
    ''' </summary>
    Public Function GetRowID() As Integer

        If Not IsNothing(vRow) Then
            If vIDNew Then

                Dim varCom As String
                varCom = "Select max(id) as MaxID from " & vRow.Table.TableName

                ' These locals shadow the fields, so the loaded table and adapter stay intact.
                Dim vAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(varCom, vADOComLoc)
                Dim vDataSet As New DataTable

                vAdapter.Fill(vDataSet)

                If vDataSet.Rows(0).Item("MaxID").ToString <> "" Then
                    Return vDataSet.Rows(0).Item("MaxID")
                Else
                    Return 0

                End If
            Else

                Return vRow.Item("Id")

            End If
        Else

            Return -1

        End If

    End Function

    ''' <summary>
    ''' Writes Format(id, vFormato) into vNomeCampo of the current row. For example, id 37 with
    ''' "00000" gives "00037". The code is returned only when the UPDATE reports affected rows, and
    ''' the result is empty when the id is 0 or less.
    ''' </summary>
    Public Function SetCodigo(ByVal vNomeCampo As String, vFormato As String) As String

        Dim vID As Integer = GetRowID()

        If vID <= 0 Then
            Return ""
        End If

        Dim varComSql As String
        Dim varCodigo As String

        varCodigo = Format(vID, vFormato)

        varComSql = "Update " & vRow.Table.TableName & " Set " & vNomeCampo & " = '" & varCodigo & "' Where id = '" & vID & "'"

        Dim RespCom As Long = Comando_SQL(varComSql)

        If RespCom > 0 Then Return varCodigo
        Return ""

    End Function

    ''' <summary>
    ''' Runs a non-query and returns its affected-row count. It retries once after an exception and
    ''' returns -999 when the connection cannot open or both attempts throw.
    ''' </summary>
    Public Function Comando_SQL(ByVal varComandoSql As String, Optional varAsync As Boolean = False) As Long

        vMessage = ""

        For i = 1 To 2
            If OpenBD() = False Then
                Return -999

            End If

            Try
                If varAsync = False Then
                    Dim varComSql As New MySqlCommand(varComandoSql, vADOComLoc)
                    Dim varNRet As Long = varComSql.ExecuteNonQuery

                    Return varNRet

                End If

                Return -999

            Catch ex As Exception
                If vGeraLogTXT Then cFile.AddLogArqTXT(ex.Message, "cBD")
                vMessage = ex.Message

                If i = 2 Then Return -999

                Continue For

            End Try

        Next

        Return -999

    End Function
    ''' <summary>
    ''' Saves the row held by the given builder, by default the one from the last FindRow.
    ''' Adapter.Update inserts rows that were appended and updates rows that were modified; on an
    ''' exception it returns False and sets vMessage.
    ''' </summary>
    Public Function UpdateRow(Optional varRowBuilder As cRowBuilder = Nothing) As Boolean
        If IsNothing(varRowBuilder) Then varRowBuilder = vRowBuilder

        Try

            varRowBuilder.vrbBuilder.GetUpdateCommand()
            varRowBuilder.vrbAdapter.Update(varRowBuilder.vrbDataSet)

            Return True

        Catch ex As Exception
            If vGeraLogTXT Then cFile.AddLogArqTXT(ex.Message, "cBD")

            vMessage = ex.Message

            Return False

        End Try

    End Function
    Public Function TransactionExecXX(ByVal varEnable As Boolean) As Boolean
        Return False

    End Function
    Public Function CriaBancoDados(ByVal varNomeBanco As String) As Boolean

        Dim varComSql As String

        ' The name passes through cFormat.ASCII_Puro before being placed in backticks, and success
        ' is judged by an affected count above zero.
        varComSql = "CREATE DATABASE `" & cFormat.ASCII_Puro(varNomeBanco) & "`"
        Dim RespCom As Long = Comando_SQL(varComSql)

        If RespCom > 0 Then Return True


        Return False

    End Function
    ''' <summary>
    ''' Aligns the destination table with the origin and stores varVersaoO as its table comment. A
    ''' missing table is created from the origin's DDL and filled with data. An existing table gains
    ''' missing columns and missing secondary indexes and has differing column types changed; extra
    ''' destination columns are left in place.
    ''' </summary>
    Public Shared Function Compara_Tabelas(ByRef vCBancoO As cBancoDados, varTabelaO As String, varVersaoO As String, ByRef vCBancoD As cBancoDados, varTabelaD As String, Optional ByRef vlblStatus As Label = Nothing) As Boolean

        Dim varComSql As String

        '##Pegar tabela Original e comparar
        varComSql = "Show table status where name = '" & SqlTexto(varTabelaO) & "' "
        Dim vTOrig As DataTable = vCBancoO.FillTable(varComSql)

        ' With no origin table there is nothing to copy, so False is returned.
        If IsNothing(vTOrig) OrElse vTOrig.Rows.Count = 0 Then Return False

        Dim varComment As String = vTOrig.Rows(0).Item("comment").ToString

        varComSql = "Show table status where name = '" & SqlTexto(varTabelaD) & "' "
        Dim vTDest As DataTable = vCBancoD.FillTable(varComSql)
        If IsNothing(vTDest) Then Return False

        Dim varDestComment As String = "-99-"
        If vTDest.Rows.Count = 0 Then
            If Cria_Tabela(vCBancoO, varTabelaO, vCBancoD, varTabelaD, vlblStatus) Then
                varComSql = "ALTER TABLE " & varTabelaD & " COMMENT ='" & SqlTexto(varVersaoO) & "'"
                vCBancoD.Comando_SQL(varComSql)

                Return True

            End If

            Return False

        Else
            'Tabela já existe no banco destino

            varDestComment = vTDest.Rows(0).Item("comment").ToString

            If varDestComment = varComment Then
            End If

        End If

        'TABELA EXISTE: pegar e comparar colunas
        Dim vDesc As DataTable
        varComSql = "SHOW Fields from " & varTabelaO

        vDesc = vCBancoO.FillTable(varComSql)

        Dim varCampo As String = ""

        Dim i As Integer
        ' Each origin column is looked up by name in the destination.
        For i = 0 To (vDesc.Rows.Count - 1)

            If vDesc.Rows(i).Item("Field").ToString <> "" Then

                varCampo = vDesc.Rows(i).Item("Field").ToString
                'Se campo nao existir destino - adicionar
                ' Se campo existir - verificar tipo

                varComSql = "SHOW Fields from " & varTabelaD & " where field = '" & SqlTexto(varCampo) & "' "
                Dim vDescD As DataTable

                vDescD = vCBancoD.FillTable(varComSql)

                If vDescD.Rows.Count > 0 Then
                    If vDesc.Rows(i).Item("Type").ToString <> vDescD.Rows(0).Item("Type").ToString Then
                        ' CHANGE keeps the column name and applies only the origin's Type text.
                        varComSql = "Alter table " & varTabelaD & " Change " & varCampo & " " & varCampo

                        varCampo = vDesc.Rows(i).Item("Type").ToString
                        varComSql &= " " & varCampo & " "

                        vCBancoD.Comando_SQL(varComSql)

                    End If
                Else
                    varComSql = "Alter table " & varTabelaD & " ADD " & varCampo
                    varCampo = vDesc.Rows(i).Item("Type").ToString
                    varComSql &= " " & varCampo & " "

                    ' A new column goes FIRST when it is first in the origin, else AFTER the
                    ' preceding origin column, which earlier iterations already ensured exists.
                    ' For example, origin columns id, nome, valor with nome missing give "ADD nome
                    ' <type> After id".
                    If i = 0 Then
                        varComSql &= " FIRST"
                    Else
                        varCampo = vDesc.Rows((i - 1)).Item("Field").ToString
                        varComSql &= " After " & varCampo
                    End If


                    vCBancoD.Comando_SQL(varComSql)

                End If

            End If

        Next

        Dim vIndex As DataTable
        varComSql = "SHOW index FROM " & varTabelaO

        vIndex = vCBancoO.FillTable(varComSql)

        Dim keyName As String
        ' SHOW INDEX returns one row per indexed column. The primary key and the keys id_chave and
        ' cabin_data are skipped.
        For i = 0 To (vIndex.Rows.Count - 1)

            keyName = LCase(vIndex.Rows(i).Item("key_name").ToString)

            If keyName <> "" And keyName <> "primary" And keyName <> "id_chave" And keyName <> "cabin_data" Then
                varComSql = "SHOW index from " & varTabelaD & " where key_name = '" & SqlTexto(keyName) & "' "

                Dim vIndex_Dest As DataTable

                vIndex_Dest = vCBancoD.FillTable(varComSql)

                ' The inner loop gathers every column of the missing key in listed order. Later
                ' rows of the same key then find it already present and are skipped.
                If vIndex_Dest.Rows.Count = 0 Then
                    varCampo = ""
                    For j As Integer = 0 To (vIndex.Rows.Count - 1)
                        If LCase(vIndex.Rows(j).Item("key_name").ToString) = keyName Then
                            If varCampo <> "" Then varCampo &= ", "
                            varCampo &= vIndex.Rows(j).Item("Column_name").ToString
                        End If
                    Next

                    varComSql = "Alter table " & varTabelaD & " ADD INDEX " & keyName & " (" & varCampo & ")"
                    vCBancoD.Comando_SQL(varComSql)

                End If

            End If

        Next

        ' The version is kept in the table comment, where later comparisons read it as the comment
        ' value.
        varComSql = "ALTER TABLE " & varTabelaD & " COMMENT ='" & SqlTexto(varVersaoO) & "'"
        vCBancoD.Comando_SQL(varComSql)

        Return True

    End Function
    ''' <summary>
    ''' Rebuilds the origin's DDL, taken from column 1 of SHOW CREATE TABLE, for the destination
    ''' name, runs it, and then copies the rows. The result is True whether or not the CREATE itself
    ''' succeeded.
    ''' </summary>
    Private Shared Function Cria_Tabela(ByRef vCBancoO As cBancoDados, varTabelaO As String, ByRef vCBancoD As cBancoDados, varTabelaD As String, Optional ByRef vlblStatus As Label = Nothing) As Boolean
        Dim varComSql As String

        varComSql = "SHOW CREATE TABLE " & varTabelaO
        Dim vDesc As DataTable = vCBancoO.FillTable(varComSql)

        If vDesc.Rows.Count = 0 Then
            Return False

        End If

        Dim s
        If vDesc.Rows.Count > 0 Then
            s = vDesc.Rows(0).Item(1)
        Else
            Return False

        End If

        Dim varASCII As String = ""

        ' Copies the DDL value character by character into a String so the text functions below
        ' can work on it.
        For i = 0 To (s.Length - 1)
            varASCII &= Chr(s(i))

        Next

        ' Cuts everything from "AUTO_INCREMENT=" onward, which drops the counter and any table
        ' options that follow it.
        If InStr(varASCII, "AUTO_INCREMENT=") Then
            varASCII = Mid(varASCII, 1, InStr(varASCII, "AUTO_INCREMENT=") - 1)
        End If

        ' Keeps everything from the first " (", the column list, and prefixes it with the
        ' destination name. For example, "CREATE TABLE `a` (...) ENGINE=InnoDB " becomes "CREATE
        ' TABLE b (...) ENGINE=InnoDB ".
        If InStr(varASCII, " (") > 0 Then varASCII = "CREATE TABLE " & varTabelaD & Mid(varASCII, InStr(varASCII, " ("))

        vCBancoD.Comando_SQL(varASCII)

        PN_Inserts(vCBancoO, varTabelaO, vCBancoD, varTabelaD, vlblStatus)

        Return True

    End Function

    ''' <summary>
    ''' Copies rows in pages of 500 ordered by Id (LIMIT 0,500, then 500,500, and so on) until a
    ''' page comes back empty.
    ''' </summary>
    Private Shared Function PN_Inserts(ByRef vCBancoO As cBancoDados, varTabelaO As String, ByRef vCBancoD As cBancoDados, varTabelaD As String, Optional ByRef vlblStatus As Label = Nothing) As Boolean
        Dim varComSql As String

        Dim startLimit As Long = 0

        Do
            varComSql = "Select * from " & varTabelaO & " Order by Id Limit " & startLimit & ", 500"

            Dim vDados As DataTable = vCBancoO.FillTable(varComSql)
            If vDados.Rows.Count = 0 Then
                Exit Do

            End If

            ' The destination is truncated only before the first page, and only when the origin
            ' has at least one row.
            If startLimit = 0 Then
                vCBancoD.Comando_SQL("Truncate " & varTabelaD)
            End If
            Dim i As Integer
            For i = 0 To (vDados.Rows.Count - 1)

                ' "+" makes FindRow match no row and append a blank one. Every column, Id
                ' included, is then copied by name and inserted through UpdateRow.
                Dim vFindRow As DataRow = vCBancoD.FindRow(varTabelaD, "+")
                Dim k As Integer
                For k = 0 To (vDados.Columns.Count - 1)
                    vFindRow(vDados.Columns(k).ColumnName) = vDados.Rows(i).Item(vDados.Columns(k).ColumnName)

                Next

                vCBancoD.UpdateRow()

                If Not IsNothing(vlblStatus) Then vlblStatus.Text = "Baixando dados... " & (startLimit + i)

            Next

            startLimit = startLimit + 500

        Loop

        Return True

    End Function
    ''' <summary>
    ''' Issues KILL for each server process whose TIME, in seconds, exceeds varTime. A failed
    ''' listing is ignored, leaving an empty table, so nothing is killed.
    ''' </summary>
    Public Sub KillProcess(varTime As Long)

        If OpenBD() = False Then Exit Sub

        Dim varComSql As String
        varComSql = "SELECT ID, USER, HOST, DB, COMMAND, TIME, STATE, LEFT('INFO', 51200) AS 'Info' FROM information_schema.PROCESSLIST"
        vAdapter = New MySqlDataAdapter(varComSql, vADOComLoc)


        ' This local shadows the field, but vAdapter above is the shared field and is overwritten.
        Dim vDataSet = New DataTable
        Try
            vAdapter.Fill(vDataSet)

        Catch ex As Exception

        End Try

        Dim i As Integer
        For i = 0 To (vDataSet.Rows.Count - 1)

            Dim varID As String = vDataSet.Rows(i).Item("ID")
            Dim varTime_2 As Double = vDataSet.Rows(i).Item("Time").ToString

            If varTime_2 * 1 > varTime Then
                Comando_SQL("Kill " & vDataSet.Rows(i).Item("ID").ToString)

            End If

        Next

    End Sub
    ''' <summary>
    ''' Runs mysqldump with host, user, password, -e and the database, then any table names
    ''' separated by spaces or tabs, then an optional --where. Each argument is quoted through
    ''' ArgumentoCmd, and standard output is appended to varArquivoDestino.
    ''' </summary>
    Public Shared Function MySql_Backup(varArquivoDestino As String, varIP As String, varUsuario As String, varSenha As String, varBancoDados As String, Optional ByVal varTabela As String = "", Optional ByVal varWhere As String = "", Optional ByVal varShowCMD As Boolean = False) As Boolean

        If varWhere <> "" Then
            varWhere = " --where=" & varWhere

        End If

        Dim cmd As New System.Diagnostics.ProcessStartInfo
        cmd.FileName = "C:\VeltaTia\P.Auxiliares\mysqldump.exe"

        Dim varComSql As String

        varComSql = " -h " & ArgumentoCmd(varIP) &
            " -u " & ArgumentoCmd(varUsuario) & " " & ArgumentoCmd("-p" & varSenha) &
            " -e " & ArgumentoCmd(varBancoDados)

        If Not IsNothing(varTabela) Then
            For Each varNomeTabela As String In varTabela.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                varComSql &= " " & ArgumentoCmd(varNomeTabela)
            Next
        End If

        If varWhere <> "" Then
            ' Substring(1) removes the leading space added above, so "id>10" is passed as the
            ' single argument --where=id>10.
            varComSql &= " " & ArgumentoCmd(varWhere.Substring(1))
        End If

        cmd.Arguments = varComSql
        cmd.UseShellExecute = False
        cmd.RedirectStandardOutput = True
        cmd.WindowStyle = ProcessWindowStyle.Hidden

        ' With varShowCMD set, the window becomes visible and the full command line is written to
        ' cmdsql.bat in App_Path.
        If varShowCMD Then
            cmd.WindowStyle = ProcessWindowStyle.Normal

            cFile.GravaTXT(Funcoes.App_Path() & "/cmdsql.bat", "C:\VeltaTia\P.Auxiliares\mysqldump.exe " & varComSql, False, False)
        End If

        ' Output is copied until the stream closes. The loop then waits on ExitTime, which throws
        ' while the process is still running, and falls back to Responding; it returns False if
        ' the file cannot be written or both checks throw.
        Using proc As Process = Process.Start(cmd)
            Try
                Using vSaida As New IO.FileStream(varArquivoDestino, IO.FileMode.Append, IO.FileAccess.Write)
                    proc.StandardOutput.BaseStream.CopyTo(vSaida)
                End Using
            Catch ex As Exception
                Return False
            End Try
            While True
                Try
                    If proc.ExitTime < DateTime.Now Then
                        'Tempo de saida menor q agora = vai ter uma data de exit time

                        Exit While

                    End If
                Catch ex As Exception
                    Try
                        If proc.Responding = False Then Exit While
                    Catch exx As Exception
                        Return False
                    End Try
                End Try
            End While
        End Using

        Return True

    End Function

    ''' <summary>
    ''' Quotes one argument following the usual Windows argument-parsing convention. Text with no
    ''' space, tab or quote passes unchanged; otherwise it is wrapped in quotes, backslashes before
    ''' a quote are doubled plus one, and trailing backslashes are doubled.
    ''' </summary>
    Private Shared Function ArgumentoCmd(ByVal varValor As String) As String
        If varValor Is Nothing Then varValor = ""
        If varValor <> "" AndAlso varValor.IndexOfAny(New Char() {" "c, ControlChars.Tab, """"c}) < 0 Then Return varValor
        Dim sb As New System.Text.StringBuilder("""")
        Dim barras As Integer = 0
        For Each c As Char In varValor
            If c = "\"c Then
                barras += 1
            ElseIf c = """"c Then
                sb.Append("\"c, barras * 2 + 1)
                sb.Append(c)
                barras = 0
            Else
                sb.Append("\"c, barras)
                sb.Append(c)
                barras = 0
            End If
        Next
        ' For example, a"b becomes "a\"b", C:\x y\ becomes "C:\x y\\", and an empty value becomes
        ' "".
        sb.Append("\"c, barras * 2)
        sb.Append(""""c)
        Return sb.ToString
    End Function


End Class
