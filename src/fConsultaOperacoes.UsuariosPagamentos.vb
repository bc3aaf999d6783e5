' Builds and runs SQL queries that total a form's operations per technician and per payment
' method, and also wires the form's filter, lookup, print and NF-e buttons. Choosing a row in the
' user-group grid lists sales per technician of that group. The payments button reuses the text of
' ConfigWhere with the Id column renamed, and it adds joins only when an item-level filter label
' is filled. The group picker and typed codes both end in Procura_GrupoInt, which checks the code
' against produtos_grupos and copies it into the second group field.
Partial Public Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

    Private Sub lblGrupo_TextChanged(sender As Object, e As EventArgs) Handles lblGrupo.TextChanged
        ' A chosen group clears and disables the seller filter, so the two filters are never
        ' applied together.
        If lblGrupo.Text <> "" Then
            txtVendedor.Text = ""
            lblVendedor.Text = ""
            txtVendedor.Enabled = False
            btnFindVend.Enabled = False
        Else
            txtVendedor.Enabled = True
            btnFindVend.Enabled = True
        End If
    End Sub
    Private Sub grdGUsuarios_SelectionChanged(sender As Object, e As EventArgs) Handles grdGUsuarios.SelectionChanged
        Preenche_grdUsuarios1()
    End Sub
    Private Sub Preenche_grdUsuarios1()

        ' There is no current row when the grid is empty or has no selection.
        If IsNothing(grdGUsuarios.CurrentRow) Then Exit Sub
        Dim QueryWhere As String
        Dim QueryFrom As String
        Dim QuerySQL As String
        Dim vGrupo As String = cFormat.Digito3(grdGUsuarios.CurrentRow.Cells("colguCodigo").FormattedValue)

        ' The grid is cleared before any early exit, so an empty group code leaves the grid empty.
        grdUsuarios.Rows.Clear()

        'Where
        QueryWhere = "Where opinternai.Id <> '' And (opinternac.Situacao = '1') "

        If vGrupo <> "" Then
            ' Backslashes and single quotes are doubled so the code stays inside the MySQL string
            ' literal.
            QueryWhere += " and usuarios.grupo = '" & vGrupo.Replace("\", "\\").Replace("'", "''") & "' "
        Else
            Exit Sub
        End If

        If dtODataInicio.Checked = True Then
            ' The time suffixes make both ends cover whole days: start and end on the same date
            ' span 00:00:00 to 23:59:59.
            QueryWhere += "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(dtODataInicio.Value) & " 00:00:00' "
        End If

        If dtODataFinal.Checked = True Then
            QueryWhere += "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(dtODataFinal.Value) & " 23:59:59' "
        End If

        ' Grouping by technician gives one row per technician, with the SUM of Subtotal and the
        ' COUNT of items for that technician.
        QueryWhere += " GROUP BY opinternai.CodigoTecnico "
        'From
        QueryFrom = ""
        ' Items point to their header through text made of 'OPC-' plus the header Id, so header Id
        ' 15 matches 'OPC-15'.
        QueryFrom += "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
        QueryFrom += "LEFT JOIN usuarios ON usuarios.Codigo = opinternai.CodigoTecnico "

        QuerySQL = ""
        QuerySQL += "Select opinternai.*, SUM(opinternai.Subtotal) As 'TotalVendas', COUNT(opinternai.Id) As 'QtdItens', usuarios.nome as Usuario "
        QuerySQL += "FROM opinternai "
        QuerySQL += QueryFrom & QueryWhere

        cGridview.Fill(grdUsuarios, vlADOCom.FillTable(QuerySQL), Nothing)

    End Sub
    Private Sub btnLNFe_Click(sender As Object, e As EventArgs) Handles btnLNFe.Click

        If IsNothing(grdOperacoes.CurrentRow) Then Exit Sub
        cForms.openChildForm(fEmissaoNFe)
        ' The operation Id must be written into the opened form before Procura_Operacao, which
        ' searches on that label.
        fEmissaoNFe.lblIdOp.Text = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        fEmissaoNFe.Procura_Operacao()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click

        Dim vlcPDF As New cPDF

        vlcPDF.JSonObj = cForms.Form2JSon(Me)
        ' The operations grid is passed as a DataTable alongside the form's fields as JSON. Both
        ' fill the HTML template, which is then opened as a PDF.
        vlcPDF.DatatableObj.Add(cForms.GridviewToDataTable(grdOperacoes, -1))
        vlcPDF.Imprime_HTML(App_Path() & "\Relatorios\Operacoes\PDF3-ConsOperacoes.html")

        vlcPDF.PDFOpen(vlcPDF.HTMLMascara, True)

    End Sub

    Private Sub btnFindGIFt_Click(sender As Object, e As EventArgs) Handles btnFindGIFt.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "descricao"

        cForms.OpenModal(pGeral)

        ' The picked code is read before pGeral is disposed, because disposal discards the modal's
        ' label.
        txtGrupoInternoFt.Text = pGeral.lblCodigo.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

        txtGrupoInternoFt.SetFocus()
        Procura_GrupoInt()
    End Sub

    Public Sub Procura_GrupoInt()

        lblGrupoInternoFt.Text = ""

        If txtGrupoInternoFt.Text = "" Then Exit Sub
        ' The code is normalized by cFormat.SubGrupo before lookup, so the search uses the same
        ' format as the table.
        txtGrupoInternoFt.Text = cFormat.SubGrupo(txtGrupoInternoFt.Text)

        Dim vlRow As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & txtGrupoInternoFt.Text.Replace("\", "\\").Replace("'", "''") & "'")
        ' The description comes from vlADOCom.vRow and not from vlRow. The second group field is
        ' filled only when a row was found.
        If vlADOCom.vIDNew = False And IsNothing(vlRow) = False Then
            lblGrupoInternoFt.Text = vlADOCom.vRow("Descricao").ToString
            txtGrupoInterno.Text = txtGrupoInternoFt.Text
            lblGrupoInterno.Text = lblGrupoInternoFt.Text
        End If

    End Sub

    Private Sub txtGrupoInternoFt_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInternoFt.TextChangeComplete
        Procura_GrupoInt()
    End Sub

    Private Sub btnAPagamentos_Click(sender As Object, e As EventArgs) Handles btnAPagamentos.Click
        Preenche_grdPagamentos()
    End Sub
    Private Sub Preenche_grdPagamentos()
        Dim QuerySQL As String
        Dim QueryWhere As String
        Dim QueryFrom As String

        tabAbas.SelectedTab = TabPage8

        grdPagamentos.Rows.Clear()

        ' This is a plain text replace, so every occurrence of "opinternai.Id" in the filter
        ' changes, including the start of longer names such as Id_Referencia.
        QueryWhere = ConfigWhere().Replace("opinternai.Id", "pagamentos.Id")
        ' Only rows with TipoES 'E' are counted. There is one result row per payment code.
        QueryWhere += " and pagamentos.TipoES = 'E' GROUP BY pagamentos.CodigoPagamento "

        QueryFrom = " "
        QueryFrom += "LEFT JOIN opinternac ON pagamentos.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
        QueryFrom += "LEFT JOIN pagamentos_formas ON pagamentos_formas.codigopagamento = pagamentos.codigopagamento "

        ' The usuarios and produtos joins reference opinternai, so they need the same item join.
        ' Each is added only when its own label is set.
        If lblVendedor.Text <> "" Or lblProduto.Text <> "" Or lblGrupo.Text <> "" Or lblGrupoInternoFt.Text <> "" Then
            QueryFrom += "LEFT JOIN opinternai ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id)  "
        End If

        If lblGrupo.Text <> "" Then
            QueryFrom += "LEFT JOIN usuarios ON usuarios.codigo = opinternai.CodigoTecnico "
        End If

        If lblGrupoInternoFt.Text <> "" Then
            QueryFrom += "LEFT JOIN produtos ON produtos.codigoProduto = opinternai.CodigoProduto "
        End If

        QuerySQL = "SELECT SUM(pagamentos.Valor) AS 'TotalVendasG', COUNT(pagamentos.Id) AS 'QtdVendasG', pagamentos_formas.descricao as PagamentoNome, pagamentos.* "
        QuerySQL += "FROM pagamentos "
        QuerySQL += QueryFrom & QueryWhere

        cGridview.Fill(grdPagamentos, vlADOCom.FillTable(QuerySQL), Nothing)
        lblTotalPagamentos.Text = "0"

        For i = 0 To grdPagamentos.Rows.Count - 1
            If IsNumeric(grdPagamentos.Rows(i).Cells("colSubPgtos").FormattedValue) Then
                ' Cells that are not numeric are skipped. The running total is kept as the label's
                ' text, and the final value is formatted as currency.
                lblTotalPagamentos.Text += grdPagamentos.Rows(i).Cells("colSubPgtos").FormattedValue * 1
            End If
        Next

        lblTotalPagamentos.Text = cFormat.Moeda(lblTotalPagamentos.Text, "", -1)
    End Sub
    Private Sub btnVoltarG_Click(sender As Object, e As EventArgs) Handles btnVoltarG.Click
        tabAbas.SelectedTab = TabPage3
        btnVoltarG.Visible = False
    End Sub
End Class
