''' <summary>
''' Shows billed service-order item totals for a billing date range in three grids: by cost center,
''' by technician and by product. Every query reuses the filter from ConfigWhere, which reads the
''' two date pickers, so a date change only takes effect on the next refresh. Atualiza_Geral, run
''' from the refresh button, reloads the cost center grid, the technician grid and an unfiltered
''' product grid. The technician filter button then reloads only the product grid, for the selected
''' technician row. The database connection is picked from varServidorWebBool on load and again on
''' every activation, and all queries run through it.
''' </summary>
Public Class fBodyOS

    ''' <summary>
    ''' Set on the first activation so the form is positioned only once; later activations only
    ''' reselect and reopen the connection.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Either vgADOComWeb or vgADOComLoc, chosen by varServidorWebBool; every query in the form
    ''' goes through this one connection.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    Private Sub fBodyOS_Load(sender As Object, e As EventArgs) Handles Me.Load

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

        ' Defaults the start date to cFuncoes.Data_MesIni; the end date keeps the picker's own
        ' value.
        dtFatDataInicio.Value = cFuncoes.Data_MesIni()

    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        ' Repeated on each activation, so the connection follows the current varServidorWebBool
        ' value and is opened again whenever the form comes to the front.
        vlADOCom.OpenBD()

        If vLoad = False Then
            vLoad = True
            ' Places the form below the title panel, a third of the spare body height down: a body
            ' of 600 and a form of 300 put it 100 below the title.
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
            Application.DoEvents()
        Else

        End If

    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Atualiza_Geral()
    End Sub

    Public Sub Atualiza_Geral()

        Preenche_grdCentroCusto()
        Preenche_grdTecnicos()
        ' The product grid is reloaded without the technician filter, so the button label is reset
        ' to match.
        btnFiltroTecnico.Text = "Técnico"
        Preenche_grdServicos(-1)

    End Sub

    Private Function ConfigWhere() As String
        ' Shared filter: skips items with an empty Id, cost center '008' and orders with situacao
        ' '8'. It covers whole days, from the start of the first date to the last second of the
        ' final date.
        ConfigWhere = "Where osi.Id <> '' and osi.CodCentroCusto <> '008' and osc.situacao <> '8' "
        ConfigWhere += "And OSC.DataFaturamento >= '" & cFormat.DataMySQL(dtFatDataInicio.Value) & " 00:00:00' "
        ConfigWhere += "And OSC.DataFaturamento <= '" & cFormat.DataMySQL(dtFatDataFinal.Value) & " 23:59:59' "
    End Function

    Private Sub Preenche_grdCentroCusto()

        Dim varSQLWhere As String = ConfigWhere()
        ' Grouping also by osc.id gives one row per order within each cost center, and the loop
        ' below merges those rows.
        varSQLWhere += " Group by osi.CodCentroCusto, osc.id order by sum(Subtotal) desc"
        Dim varSQLInner As String = ""
        varSQLInner += "Left Join osc on osi.Id_Referencia = concat('OSC-', osc.OSNumero) "
        varSQLInner += "Left Join centrocusto on centrocusto.codigo = osi.CodCentroCusto "
        Dim vlSQL As String = "Select osi.CodCentroCusto, sum(Subtotal) as ValorTotal, count(osi.id) as Qtd, centrocusto.descricao from osi "
        vlSQL += varSQLInner + varSQLWhere
        Dim lTable As DataTable = vlADOCom.FillTable(vlSQL)
        ' Above 2000 rows the grid is left as it was and only a notice is shown; the other fill
        ' methods keep the same rule.
        If lTable.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", vbInformation, "Aviso")
        Else

            grdCentroCusto.Visible = False
            grdCentroCusto.Rows.Clear()
            For i = 0 To lTable.Rows.Count - 1
                Dim varGrid As DataRow = lTable.Rows(i)
                ' Rows for the same cost center code land on the row index that cGridview.Find_Row
                ' returns, so their values accumulate.
                Dim varRow As Integer = cGridview.Find_Row(grdCentroCusto, "colCCId", varGrid("CodCentroCusto"))
                grdCentroCusto.Rows(varRow).Cells("colCCCentroCusto").Value = varGrid("descricao")
                If Not IsNumeric(grdCentroCusto.Rows(varRow).Cells("colCCQuantidade").FormattedValue) Then grdCentroCusto.Rows(varRow).Cells("colCCQuantidade").Value = "0"
                If Not IsNumeric(grdCentroCusto.Rows(varRow).Cells("colCCValorTotal").FormattedValue) Then grdCentroCusto.Rows(varRow).Cells("colCCValorTotal").Value = "0"
                ' Quantity counts query rows, that is orders, not the Qtd item count: a cost
                ' center with orders of 100 and 50 ends with quantity 2 and total 150.
                grdCentroCusto.Rows(varRow).Cells("colCCQuantidade").Value = (grdCentroCusto.Rows(varRow).Cells("colCCQuantidade").FormattedValue * 1) + 1
                grdCentroCusto.Rows(varRow).Cells("colCCValorTotal").Value = cFormat.Moeda((grdCentroCusto.Rows(varRow).Cells("colCCValorTotal").FormattedValue * 1) + varGrid("ValorTotal"))
            Next

            ' The label holds the running sum as plain text until it is formatted below.
            lblValorTotal.Text = "0"
            For i = 0 To grdCentroCusto.Rows.Count - 1
                If IsNumeric(grdCentroCusto.Rows(i).Cells("colCCValorTotal").FormattedValue) Then

                    lblValorTotal.Text = (lblValorTotal.Text * 1) + (grdCentroCusto.Rows(i).Cells("colCCValorTotal").FormattedValue * 1)

                    Try
                        ' Average value per order, so 150 / 2 gives 75; if the division or
                        ' formatting throws, the cell is blanked.
                        grdCentroCusto.Rows(i).Cells("colmTicketM").Value = cFormat.Moeda(grdCentroCusto.Rows(i).Cells("colCCValorTotal").FormattedValue / grdCentroCusto.Rows(i).Cells("colCCQuantidade").FormattedValue)
                    Catch ex As Exception
                        grdCentroCusto.Rows(i).Cells("colmTicketM").Value = ""
                    End Try

                End If
            Next

            lblValorTotal.Text = "Valor total : " + cFormat.Moeda(lblValorTotal.Text)

            grdCentroCusto.Visible = True
        End If

    End Sub

    Private Sub Preenche_grdPlanoContas()

        Dim varSQLWhere As String = ConfigWhere()
        ' Same filter grouped by plan-of-accounts code, with the rows put straight into the grid
        ' by cGridview.Fill.
        varSQLWhere += " Group by osi.CodPlanoContas order by sum(Subtotal) desc"
        Dim varSQLInner As String = ""
        varSQLInner += "Left Join osc on osi.Id_Referencia = concat('OSC-', osc.OSNumero) "
        varSQLInner += "Left Join caixa_planocontas on caixa_planocontas.codigo = osi.CodPlanoContas "
        Dim vlSQL As String = "Select sum(Subtotal) as ValorTotal, count(osi.id) as Qtd, caixa_planocontas.descricao from osi "
        vlSQL += varSQLInner + varSQLWhere
        Dim lTable As DataTable = vlADOCom.FillTable(vlSQL)
        If lTable.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", vbInformation, "Aviso")
        Else
            grdPlanoContas.Visible = False
            cGridview.Fill(grdPlanoContas, lTable)
            grdPlanoContas.Visible = True
        End If

    End Sub

    Private Sub Preenche_grdTecnicos()

        Dim varSQLWhere As String = ConfigWhere()
        ' One row per technician; the code column of the selected row feeds the product filter.
        varSQLWhere += " Group by osi.CodigoTecnico order by sum(Subtotal) desc"
        Dim varSQLInner As String = ""
        varSQLInner += "Left Join osc on osi.Id_Referencia = concat('OSC-', osc.OSNumero) "
        varSQLInner += "Left Join usuarios on usuarios.codigo = osi.CodigoTecnico "
        Dim vlSQL As String = "Select CodigoTecnico, sum(Subtotal) as ValorTotal, count(osi.id) as Qtd, usuarios.nome from osi "
        vlSQL += varSQLInner + varSQLWhere
        Dim lTable As DataTable = vlADOCom.FillTable(vlSQL)
        If lTable.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", vbInformation, "Aviso")
        Else
            grdTecnicos.Visible = False
            cGridview.Fill(grdTecnicos, lTable)
            grdTecnicos.Visible = True
        End If

    End Sub

    Private Sub Preenche_grdServicos(varRow As Integer)

        Dim varSQLWhere As String = ConfigWhere()
        ' Any non-negative argument filters by the technician in grdTecnicos.CurrentRow; -1 lists
        ' products for all technicians.
        If varRow >= 0 Then
            btnFiltroTecnico.Text = cFormat.Left(grdTecnicos.CurrentRow.Cells("ccolNomeTec").FormattedValue, 10)
            If btnFiltroTecnico.Text.Contains(" ") Then
                ' The button shows the name cut to 10 characters and then to its first word, so
                ' 'ABCDEFG HIJKLM' becomes 'ABCDEFG'.
                btnFiltroTecnico.Text = Mid(btnFiltroTecnico.Text, 1, InStr(btnFiltroTecnico.Text, " ") - 1)
            End If
            Dim varIdTec As String = grdTecnicos.CurrentRow.Cells("ccolCodTec").FormattedValue
            ' Backslashes and single quotes in the code are doubled before it is placed inside the
            ' quoted SQL literal.
            varSQLWhere += " and OSI.CodigoTecnico = '" & varIdTec.Replace("\", "\\").Replace("'", "''") & "' "
        End If
        varSQLWhere += " Group by osi.CodigoProduto order by sum(Subtotal) desc"
        Dim varSQLInner As String = ""
        varSQLInner += "Left Join osc on osi.Id_Referencia = concat('OSC-', osc.OSNumero) "
        varSQLInner += "Left Join produtos on produtos.codigoproduto = osi.CodigoProduto "
        Dim vlSQL As String = "Select sum(Subtotal) as ValorTotal, count(osi.id) as Qtd, produtos.descricao from osi "
        vlSQL += varSQLInner + varSQLWhere
        Dim lTable As DataTable = vlADOCom.FillTable(vlSQL)
        If lTable.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", vbInformation, "Aviso")
        Else
            grdServicos.Visible = False
            cGridview.Fill(grdServicos, lTable)
            grdServicos.Visible = True
        End If

    End Sub

    Private Sub btnFiltroTecnico_Click(sender As Object, e As EventArgs) Handles btnFiltroTecnico.Click
        ' Preenche_grdServicos reads CurrentRow, so nothing runs when no technician is selected.
        If grdTecnicos.CurrentRow Is Nothing Then Exit Sub
        Preenche_grdServicos(1)
    End Sub

    Private Sub btnFiltroLimpar_Click(sender As Object, e As EventArgs) Handles btnFiltroLimpar.Click
        ' Restores the label and reloads products without the technician filter.
        btnFiltroTecnico.Text = "Técnico"
        Preenche_grdServicos(-1)
    End Sub

End Class
