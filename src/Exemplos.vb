''' <summary>
''' Builds a SQL query selecting contas_rp rows whose CodigoMensal is null or empty, with the client
''' name taken from clientes matched by CPF.
''' </summary>
Module Exemplos

    Private Sub Exemplo_SelectBD()
        Dim qry_where As String = " Where contas_rp.Id <> '' "
        qry_where += " and (contas_rp.CodigoMensal is null or  contas_rp.CodigoMensal = '') "
        qry_where += " Order by xxxxxx"
        Dim qry_joins As String = " "
        qry_joins += " Left Join clientes on clientes.cpf = contas_rp.codigoparticipante "

        Dim qry_select As String = "select contas_rp.* "
        qry_select += ", clientes.nome as nomecliente "
        qry_select += " from contas_rp "
        ' Joins must precede the where text, because that text ends with the Order by clause.
        qry_select = qry_select + qry_joins + qry_where

    End Sub


End Module
