''' <summary>
''' Runs table lookups, table fills and SQL commands through cAuth under the user key in vcUSerPUK.
''' Before running, lookups, fills and commands check cAuth.Usuario_Acesso against the screen and
''' function code stored by Usuario_AcessoVerificar, and they skip that check while the code is
''' empty. Comando_SQL and UFillTableRespCtlxxx answer through vRespCtl with status "200" or "400".
''' UFindRow also keeps its last row in vcDataRow and cAuth's vRowNew in vcIDNew2.
''' </summary>
Public Class cBDTabela

    Public vccAuth As New cAuth()
    Public vRespCtl As cRespCtl = New cRespCtl("", "")

    Public vcUSerPUK As String = ""
    Private vcAcessoTela As String = ""
    Private vcAcessoCodigo As String = ""
    Public vcDataRow As DataRow
    Public vcIDNew2 As vRowRet


    Public Sub Usuario_AcessoVerificar(varNomeTela As String, varCodigoFuncao As String)
        vcAcessoTela = varNomeTela
        vcAcessoCodigo = varCodigoFuncao
    End Sub

    ''' <summary>
    ''' Reads a setting from configpn on a fresh instance, which has no function code and so skips
    ''' the access check. An empty key returns "" instead of the default. A missing row, a failed
    ''' lookup (UFindRow returns Nothing on exceptions) or an empty Valor all return
    ''' varValorDefault, so Valor "" gives the default and "5" gives "5".
    ''' </summary>
    Public Shared Function Config_Veltatia2(varSenhaPUK As String, varCodigo As String, varValorDefault As String) As String

        Dim vRet As String
        Dim vrRow As DataRow

        Dim vccontasF As New cBDTabela()

        vccontasF.vcUSerPUK = varSenhaPUK

        If (vccontasF.vcUSerPUK = "") Then
            Return ""
        End If

        vrRow = vccontasF.UFindRow("configpn", "Codigo = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(varCodigo, "")) & "'")

        If Not IsNothing(vrRow) Then
            If vrRow.Item("Valor").ToString = "" Then
                Return varValorDefault
            Else
                vRet = vrRow.Item("Valor").ToString
            End If
        Else
            Return varValorDefault
        End If

        Return vRet

    End Function

    Public Function Gravarxx(vBody As Object)

    End Function

    ''' <summary>
    ''' Denied access and a negative result from cAuth.Comando_SQL both give "400"; zero or more
    ''' gives "200".
    ''' </summary>
    Public Function Comando_SQL(varComandoSQL As String)
        If vcAcessoCodigo <> "" Then
            If Not vccAuth.Usuario_Acesso(vcUSerPUK, vcAcessoTela, vcAcessoCodigo) Then
                Return vRespCtl.Response("400", "Usuário sem acesso.", Nothing)
            End If
        End If

        If vccAuth.Comando_SQL(vcUSerPUK, varComandoSQL) >= 0 Then
            Return vRespCtl.Response("200", "Comando executado", Nothing)
        Else
            Return vRespCtl.Response("400", "Erro ao executar", Nothing)
        End If

    End Function

    Private Function Verifica_Dados(vBody As Object) As Boolean
        Return True

    End Function

    Public Function UFindRow(varTabela As String, varWhere As String) As DataRow
        If vcAcessoCodigo <> "" Then
            If Not vccAuth.Usuario_Acesso(vcUSerPUK, vcAcessoTela, vcAcessoCodigo) Then Return Nothing
        End If

        Try
            vcDataRow = vccAuth.FindRow(vcUSerPUK, varTabela, varWhere).vrbRow
            vcIDNew2 = vccAuth.vgADOComAuth.vRowNew

            Return vcDataRow
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function UFindRowRespCtlxxx(vBody As Object) As Newtonsoft.Json.Linq.JObject

        Return Nothing
    End Function

    Public Function UFillTable(varSql As String) As DataTable
        If vcAcessoCodigo <> "" Then
            If Not vccAuth.Usuario_Acesso(vcUSerPUK, vcAcessoTela, vcAcessoCodigo) Then Return Nothing
        End If

        Dim vcRet As DataTable = vccAuth.FillTable(vcUSerPUK, varSql)

        Return vcRet

    End Function

    ''' <summary>
    ''' A Nothing table or denied access returns Nothing, not a "400" response; a found table is put
    ''' on vRespCtl.vJArray before the "200" response is built.
    ''' </summary>
    Public Function UFillTableRespCtlxxx(Optional varSql As Object = "") As Newtonsoft.Json.Linq.JObject
        If vcAcessoCodigo <> "" Then
            If Not vccAuth.Usuario_Acesso(vcUSerPUK, vcAcessoTela, vcAcessoCodigo) Then Return Nothing
        End If

        Dim vRet As DataTable = UFillTable(CStr(varSql))

        If Not IsNothing(vRet) Then
            Dim RetJ As Newtonsoft.Json.Linq.JArray = Newtonsoft.Json.Linq.JArray.FromObject(vRet)

            vRespCtl.vJArray = RetJ

            Return vRespCtl.Response("200", "Registros encontrados", Nothing)
        End If

        Return Nothing
    End Function


End Class
