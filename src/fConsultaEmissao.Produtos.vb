' Builds a per-product sales summary in grdProdutos from the invoice items, filtered by the shared
' Config_Where clause and, optionally, by an internal product group. The group code is typed into
' txtGrupoInterno or picked through the pGeral lookup form. Its description goes into
' lblGrupoInterno, and a non-empty label is what turns the group filter on. After each fill,
' Pinta_grdProdutos adds up the grid's value and quantity columns into the total labels.
Partial Public Class fConsultaEmissao
    Inherits System.Windows.Forms.Form

    'ADO

    Private Sub btnACProdutos_Click(sender As Object, e As EventArgs) Handles btnACProdutos.Click
        ' Clearing the group label and code here drops the group filter before the grid is
        ' refilled.
        lblProduto.Text = ""
        txtCodProduto.Text = ""
        txtGrupoInterno.Text = ""
        lblGrupoInterno.Text = ""

        Preenche_grdProdutos()
    End Sub

    Private Sub Preenche_grdProdutos()
        tabAbas.SelectedIndex = 0
        tabFiltros.SelectedTab = TabPage7

        Dim vlWhere As String = Config_Where()
        ' The filter applies only while lblGrupoInterno holds a description. The trailing %
        ' matches every group code that starts with the chosen one. Backslashes and quotes are
        ' doubled to fit inside the SQL string literal.
        If lblGrupoInterno.Text <> "" Then vlWhere += "And produtos.Grupo like '" + txtGrupoInterno.Text.Replace("\", "\\").Replace("'", "''") + "%' "

        Dim vlJoin As String
        ' Items reference their header as "DFE-" followed by the header Id, so the join rebuilds
        ' that text from dfec.Id.
        vlJoin = "LEFT JOIN dfec ON dfei.Id_Referencia = CONCAT('DFE-', dfec.Id) "
        vlJoin += "LEFT JOIN produtos ON produtos.CodigoProduto = dfei.CodigoProduto "

        Dim vlSQL As String
        ' The cost of each item line is the product's last cost times the quantity sold.
        vlSQL = "SELECT produtos.codigoproduto, produtos.Descricao AS 'DescricaoProduto', produtos.UCusto_NotaFiscalGeral * dfei.Quantidade as TotalVendasC2, "
        vlSQL += "dfei.quantidade AS 'QtdVendasP2', dfei.Subtotal AS 'TotalVendasP2' "
        vlSQL += "FROM dfei "
        vlSQL += vlJoin + vlWhere

        ' The inner query returns one row per item line, and this outer query sums those rows into
        ' one row per product code.
        vlSQL = "SELECT codigoproduto, DescricaoProduto, SUM(TotalVendasC2) AS TotalVendasC, SUM(QtdVendasP2) AS QtdVendasP, SUM(TotalVendasP2) AS TotalVendasP FROM (" + vlSQL
        vlSQL += ") tbl2 GROUP BY CodigoProduto"

        Dim vlDados As DataTable = vlADOCom.FillTable(vlSQL)
        cGridview.Fill(grdProdutos, vlDados, Nothing)

        Pinta_grdProdutos()
    End Sub

    Private Sub Pinta_grdProdutos()
        Dim vlValor As Double = 0
        Dim vlQtd As Double = 0

        For vlIndex As Integer = 0 To grdProdutos.Rows.Count - 1
            ' Cells whose formatted text is not numeric are skipped, so blank cells add nothing.
            If IsNumeric(grdProdutos.Rows(vlIndex).Cells("pValorTotal").FormattedValue) Then
                vlValor += grdProdutos.Rows(vlIndex).Cells("pValorTotal").FormattedValue
            End If

            If IsNumeric(grdProdutos.Rows(vlIndex).Cells("pQtdProd").FormattedValue) Then
                vlQtd += grdProdutos.Rows(vlIndex).Cells("pQtdProd").FormattedValue * 1
            End If
        Next

        lblValorTotalP.Text = cFormat.Moeda(vlValor, "", -1)
        lblQtdProdutos.Text = "Total de " & vlQtd & " produtos, no valor total de R$"
    End Sub

    Private Sub txtGrupoInterno_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInterno.TextChangeComplete
        Procura_GrupoProdutos()
    End Sub

    Private Sub Procura_GrupoProdutos()
        txtGrupoInterno.Text = cFormat.SubGrupo(txtGrupoInterno.Text)

        ' The lookup is skipped when a non-empty code equals its previous value.
        If txtGrupoInterno.Text = txtGrupoInterno.TextAnterior And txtGrupoInterno.Text <> "" Then Exit Sub

        lblGrupoInterno.Text = ""
        Dim ROW As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" + txtGrupoInterno.Text.Replace("\", "\\").Replace("'", "''") + "'")
        ' The description is read from ROW only when vIDNew is False after FindRow.
        If vlADOCom.vIDNew = False Then
            lblGrupoInterno.Text = ROW("Descricao").ToString
        End If
    End Sub

    Private Sub btnFindGI_Click(sender As Object, e As EventArgs) Handles btnFindGI.Click
        My.Forms.pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        My.Forms.pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        My.Forms.pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        My.Forms.pGeral.vTabela = "produtos_grupos"
        My.Forms.pGeral.vCampoLike = "Descricao"
        ' The lookup form is set up and searched before it is shown modally.
        My.Forms.pGeral.Processa_Pesquisa()

        cForms.OpenModal(My.Forms.pGeral)

        ' After the modal form closes, its picked code and description are copied here, and only
        ' then is the form disposed.
        txtGrupoInterno.Text = My.Forms.pGeral.lblCodigo.Text
        lblGrupoInterno.Text = My.Forms.pGeral.lblDescricao.Text

        My.Forms.pGeral.Dispose()
        My.Forms.fPrincipal.Select()
        Me.Select()

        Preenche_grdProdutos()
    End Sub
End Class
