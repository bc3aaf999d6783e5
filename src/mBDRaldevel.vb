' Loads the company record into the global vgEmpresaDados emitter object, assigns and caches a
' terminal number tied to this Windows installation, and reads or creates configuration rows, all
' through the shared vgADOComLoc database helper. PNNumeroTerminal creates vgADOComLoc when it is
' Nothing, but Empresa_Dados2 and Config_VeltaTia2 call OpenBD on it directly, so they need it to
' exist already. When FindRow sets vIDNew, the returned row is treated as a new record that the
' caller fills and then saves with UpdateRow. Confere_ClientesCodigoxIDs checks the clients table
' on its own connection.
Imports MySql.Data.MySqlClient
Module mBDRaldevel

    ''' <summary>
    ''' Every field starts as an empty string except RegimeApuracao, which starts as Nothing.
    ''' </summary>
    Public Class EmpresaDados
        Public _Apelido As String = ""
        Public Nome As String = ""
        Public NomeFantasia As String = ""
        Public CNPJ As String = ""
        Public Municipio As String = ""
        Public End_Rua As String = ""
        Public End_Numero As String = ""
        Public End_Bairro As String = ""
        Public End_Complemento As String = ""
        Public UF As String = ""
        Public Pais As String = ""
        Public Telefone As String = ""
        Public CRT As String = ""
        Public RegimeApuracao As String
        Public InscricaoEstadual As String = ""
        Public InscricaoMunicipal As String = ""
        Public CEP As String = ""
        Public Fax As String = ""
        Public E_mail As String = ""
        Public Site As String = ""
    End Class

    ''' <summary>
    ''' Picks the company by Codigo when varCodigo is given, otherwise the row with Id 1. The
    ''' municipality code is joined by matching UF followed by city name against siglauf followed by
    ''' nome.
    ''' </summary>
    Public Sub Empresa_Dados2(Optional varCodigo As String = "")

        vgEmpresaDados = New NFeEmitente

        vgADOComLoc.OpenBD("")

        Dim SelAux = "Select empresas.*, nfe_municipios.codigo as CodigoMunicipio from empresas " &
                        "Left join nfe_municipios on concat(nfe_municipios.siglauf, nfe_municipios.nome) = concat(empresas.uf, empresas.municipio) " &
                        " Where "
        Dim SelWhere = "empresas.Id = '1'"
        If varCodigo <> "" Then SelWhere = "empresas.Codigo = '" & MySqlHelper.EscapeString(varCodigo) & "'"
        Dim varLinha = vgADOComLoc.FindRow(SelAux & SelWhere)

        ' When no row matches, vgEmpresaDados stays as the fresh, empty NFeEmitente created above.
        If vgADOComLoc.vIDNew Or IsNothing(varLinha) Then Exit Sub

        vgEmpresaDados.CodigoLoja = varLinha("Codigo").ToString
        ' The CNPJ is read from the CPF column.
        vgEmpresaDados.CNPJ = varLinha("CPF").ToString
        vgEmpresaDados.Nome = varLinha("Nome").ToString
        vgEmpresaDados.NomeFantasia = varLinha("NomeFantasia").ToString
        vgEmpresaDados.CEP = varLinha("CEP").ToString
        vgEmpresaDados.CRT = varLinha("CRT").ToString
        ' An empty or non-numeric SNPercentual becomes 0.
        vgEmpresaDados.SimplesNacionalPerc = If(IsNumeric(varLinha("SNPercentual").ToString), varLinha("SNPercentual").ToString, 0)

        vgEmpresaDados.End_Bairro = varLinha("Bairro").ToString
        vgEmpresaDados.End_Complemento = varLinha("Complemento").ToString
        vgEmpresaDados.End_Numero = varLinha("Numero").ToString
        vgEmpresaDados.End_Rua = varLinha("Endereco").ToString

        vgEmpresaDados.E_mail = varLinha("E_mail").ToString


        vgEmpresaDados.InscricaoEstadual = varLinha("InscricaoEstadual").ToString

        vgEmpresaDados.InscricaoMunicipal = varLinha("InscricaoMunicipal").ToString

        ' Passes the seven characters starting at index 4 of the joined code to DesCripto. If no
        ' municipality matched, or the code has fewer than 11 characters, Substring throws.
        vgEmpresaDados.CodigoMunicipio = cFuncoes.DesCripto(varLinha("CodigoMunicipio").ToString.Substring(4, 7))
        vgEmpresaDados.Municipio = varLinha("Municipio").ToString


        vgEmpresaDados.Pais = "Brasil"

        vgEmpresaDados.RegimeApuracao = varLinha("RegimeApuracao").ToString

        vgEmpresaDados.Site = varLinha("HTTP").ToString
        vgEmpresaDados.Telefone = varLinha("Telefone").ToString
        vgEmpresaDados.UF = varLinha("UF").ToString

        vgEmpresaDados._Apelido = varLinha("ApelidoPasta").ToString


        vgEmpresaDados.RegimeICMSST = "1"

        ' The code is also kept in the global vgEmpresaCodigo for later calls.
        vgEmpresaCodigo = varLinha("Codigo").ToString

    End Sub


    Public Sub LoginVeltatia()

        Dim varNumTerminal = PNNumeroTerminal(False)
        Dim varCriptografia = CStr(cWinInfo.GetWindowsInstalCryptography)
        Dim varCNPJCodigo = vgEmpresaDados.CNPJ
        Dim varUsuCodigo = MUsuarios.vgUsuario.Codigo

        Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns the cached vgNTerminal unless varSet is True. Otherwise it looks up this
    ''' installation's terminais row. A new row gets the next number and is saved; with varSet, an
    ''' existing row is overwritten with the current vgNTerminal. It returns Nothing if FindRow
    ''' returns nothing.
    ''' </summary>
    Public Function PNNumeroTerminal(varSet As Boolean) As String

        If vgNTerminal <> "" And Not varSet Then Return vgNTerminal

        If IsNothing(vgADOComLoc) Then
            Dim conn As MySqlConnection = Nothing
            vgADOComLoc = New cBancoDados(conn)
        End If

        vgADOComLoc.OpenBD("")

        Dim varLinha = vgADOComLoc.FindRow("terminais", "WinCrypto = '" & cWinInfo.GetWindowsInstalCryptography & "'")

        If IsNothing(varLinha) Then Return Nothing

        If vgADOComLoc.vIDNew Then
            ' For example, if GetRowID returns 4, the new terminal is numbered 5 before Digito3
            ' formats it.
            varLinha("N_Terminal") = cFormat.Digito3((vgADOComLoc.GetRowID * 1) + 1)
            varLinha("WinCrypto") = cWinInfo.GetWindowsInstalCryptography
            vgADOComLoc.UpdateRow(Nothing)
        Else

            If vgNTerminal <> "" And varSet Then
                varLinha("N_Terminal") = cFormat.Digito3(vgNTerminal)
                vgADOComLoc.UpdateRow(Nothing)
            End If

        End If

        vgNTerminal = varLinha("N_Terminal").ToString

        Return vgNTerminal


    End Function

    ''' <summary>
    ''' Reads the configpn value for Codigo, either under terminal "*" or, when varCfgLocal is set,
    ''' under this machine's terminal number. A missing row is created holding ValorDefault, and
    ''' varSET overwrites the stored value with ValorDefault.
    ''' </summary>
    Public Function Config_VeltaTia2(varCodigo As String, Optional ValorDefault As String = "", Optional varCfgLocal As Boolean = False,
                                   Optional varSET As Boolean = False) As Object
        Dim varTerm As String = ""
        Dim varValor = ""
        If varCfgLocal Then
            varTerm = PNNumeroTerminal(False)
        Else
            varTerm = "*"
        End If
        vgADOComLoc.OpenBD("")
        Dim lDR = vgADOComLoc.FindRow("configpn", "N_Terminal = '" & varTerm & "' and Codigo = '" & MySqlHelper.EscapeString(varCodigo) & "'")
        If IsNothing(lDR) Then
            ' A lookup failure shows an error and returns the default without saving anything.
            MsgBox("Problemas com configuração." & vbNewLine & varCodigo, MsgBoxStyle.Critical, "Aviso")
            Return ValorDefault
        End If
        If Not vgADOComLoc.vIDNew Then
            varValor = lDR("Valor").ToString
        Else
            varValor = ValorDefault
            lDR("N_Terminal") = varTerm
            lDR("Codigo") = varCodigo
            lDR("Valor") = ValorDefault
        End If

        ' Every successful call saves the row, stamping today's date as yyyyMMdd.
        lDR("DataUsuIND") = Format(Date.Now, "yyyyMMdd")

        If varSET Then
            varValor = ValorDefault
            lDR("Valor") = ValorDefault
        End If

        vgADOComLoc.UpdateRow(Nothing)

        Return varValor


    End Function

    ''' <summary>
    ''' Returns False if any client has an id that differs from its Codigo, or if any of the 100
    ''' clients with the highest Codigo has a non-numeric Codigo; otherwise it returns True.
    ''' </summary>
    Public Function Confere_ClientesCodigoxIDs(Optional varConfereConfig As Boolean = True) As Boolean
        Dim cADO As New cBancoDados(CType(Nothing, MySqlConnection))
        Dim varSQL As String

        varSQL = "SELECT * FROM clientes WHERE id <> Codigo"
        Dim varDtR = cADO.FillTable(varSQL)
        ' Finding even one mismatched row ends the check with False.
        If varDtR.Rows.Count = 0 Then
        Else
            Return False
        End If


        varSQL = "Select * from Clientes Order by Codigo Desc limit 100"
        varDtR = cADO.FillTable(varSQL)
        For i = 0 To varDtR.Rows.Count - 1
            If Not IsNumeric(varDtR.Rows(i)("Codigo")) Then
                Return False
            End If
        Next
        Return True
    End Function
End Module
