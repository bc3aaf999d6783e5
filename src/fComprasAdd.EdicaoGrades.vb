' Keeps the rows of the purchase-entry grids consistent as each cell finishes editing. In the
' products grid, quantity, units per package, total units, discount, unit price and subtotal are
' tied together. In the sale-price grid, cost, margin and suggested price are tied together. Each
' handler works on the grid's current row, not the row index carried by the event, and writes
' amounts back through cFormat.Moeda. Editing the margin calls Calcula_Sugestao, while editing the
' price to save works the margin back out from the total cost.
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after any product cell edit; both status labels are switched so the product and tax
    ''' sections show as being edited before any value is checked.
    ''' </summary>
    Private Sub grdProdutos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellEndEdit
        LblConcluidoB.Text = "Editando"
        LblConcluidoT.Text = "Editando"

        ' The column index passes through a string and back to Integer under late binding; only
        ' the edited column's name is used by the branches below.
        Dim i As Integer = e.ColumnIndex.ToString * 1
        Dim coluna As String = grdProdutos.Columns(i).Name

        ' Product code and barcode lookups run first, so the quantity and price steps below work
        ' on whatever Procura_Produto leaves in the row.
        If coluna = "colbCodigoProduto" Then Call Procura_Produto(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbCodigoProduto").FormattedValue, grdProdutos.CurrentRow.Index)
        If coluna = "colbCodigoBarras" Then Call Procura_Produto(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbCodigoBarras").FormattedValue, grdProdutos.CurrentRow.Index)

        Dim Descontou_Item As Double = 0.0 : Dim Qtd_Total As Double = 0.0
        ' Quantity and units per package each fall back to 1 when non-numeric or below 1, so their
        ' product is at least 1 and the division by total units further down never divides by
        ' zero.
        If Not IsNumeric(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").FormattedValue) Then grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").Value = "1"
        If grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").FormattedValue * 1 < 1 Then grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").Value = "1"

        If Not IsNumeric(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdEmb").FormattedValue) Then grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdEmb").Value = "1"
        If grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdEmb").FormattedValue * 1 < 1 Then grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdEmb").Value = "1"

        ' Total units equal quantity times units per package, so 2 packages of 6 give 12.
        Qtd_Total = grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").FormattedValue * 1 * (grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdEmb").FormattedValue * 1)
        grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdTotal").Value = Qtd_Total

        ' A discount counts only when numeric; otherwise Descontou_Item stays 0.
        If IsNumeric(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbDesconto").FormattedValue) Then
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbDesconto").Value = cFormat.Moeda(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbDesconto").FormattedValue, "0,00", -1)
            Descontou_Item = grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbDesconto").FormattedValue * 1
        End If
        ' After a discount or unit price edit, the subtotal is total units times unit price minus
        ' the discount, so 12 × 5.00 − 3.00 gives 57.00.
        If coluna = "colbDesconto" Then
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").Value = cFormat.Moeda(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").FormattedValue, "0,00", -1)
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbSubtotal").Value = cFormat.Moeda(Qtd_Total * grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").FormattedValue - Descontou_Item, "", -1)
        End If

        If coluna = "colbValorUnitario" Then
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").Value = cFormat.Moeda(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").FormattedValue, "0,00", -1)
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbSubtotal").Value = cFormat.Moeda(Qtd_Total * grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").FormattedValue - Descontou_Item, "", -1)
        End If

        ' A subtotal edit is only reformatted here; the unit price is derived from it in the next
        ' step.
        If coluna = "colbSubtotal" Then
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbSubtotal").Value = cFormat.Moeda(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbSubtotal").FormattedValue, "", -1)
        End If

        ' Runs whatever column was edited: the unit price becomes (subtotal + discount) / total
        ' units, so a subtotal of 90.00 with a discount of 3.00 over 12 units gives 7.75.
        If IsNumeric(grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbSubtotal").FormattedValue) Then
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbValorUnitario").Value = cFormat.Moeda(((grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbSubtotal").FormattedValue * 1 + Descontou_Item) / grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQtdTotal").FormattedValue), "", -1)
        End If
    End Sub

    ''' <summary>
    ''' Tax grid edits only flag the tax status label; nothing is recalculated.
    ''' </summary>
    Private Sub grdTributacao_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdTributacao.CellEndEdit
        LblConcluidoT.Text = "Editando"
    End Sub

    Private Sub grdPrecoVenda_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdPrecoVenda.CellEndEdit
        Dim i As Integer = e.ColumnIndex.ToString * 1
        Dim coluna As String = sender.Columns(i).Name

        ' Editing the margin recalculates the suggested price for the current row.
        If coluna = "colfMargem" Then
            Call Calcula_Sugestao(grdPrecoVenda.CurrentRow.Index)
        End If

        ' Suggestion and saved-price edits are reformatted only when numeric; other text is left
        ' as typed.
        If coluna = "colfSugestao" Then
            Dim Vrow As Integer = sender.CurrentRow.Index
            If IsNumeric(sender.Rows(Vrow).Cells("colfSugestao").FormattedValue) Then
                sender.Rows(Vrow).Cells("colfSugestao").Value = cFormat.Moeda(sender.Rows(Vrow).Cells("colfSugestao").FormattedValue, "", -1)
            End If
        End If

        If coluna = "colfPrecoGravar" Then
            Dim Vrow As Integer = sender.CurrentRow.Index
            If IsNumeric(sender.Rows(Vrow).Cells("colfPrecoGravar").FormattedValue) Then
                sender.Rows(Vrow).Cells("colfPrecoGravar").Value = cFormat.Moeda(sender.Rows(Vrow).Cells("colfPrecoGravar").FormattedValue, "", -1)
                ' The margin always uses total cost, whatever cboCusto selects: (price − cost) /
                ' cost × 100, so a price of 50 over a cost of 40 gives 25.0.
                If IsNumeric(sender.Rows(Vrow).Cells("colfCustoTotal").FormattedValue) And IsNumeric(sender.Rows(Vrow).Cells("colfPrecoGravar").FormattedValue) Then
                    Dim vMargem As String = ((sender.Rows(Vrow).Cells("colfPrecoGravar").FormattedValue - sender.Rows(Vrow).Cells("colfCustoTotal").FormattedValue) / sender.Rows(Vrow).Cells("colfCustoTotal").FormattedValue) * 100
                    sender.Rows(Vrow).Cells("colfMargem").Value = Format(CDbl(vMargem), "0.0")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves the suggestion untouched when the margin, or the cost chosen by cboCusto (index 0 for
    ''' total, index 1 for average), is not numeric.
    ''' </summary>
    Private Sub Calcula_Sugestao(vRow As Integer)
        If cboCusto.SelectedIndex = 0 Then
            If Not IsNumeric(grdPrecoVenda.Rows(vRow).Cells("colfCustoTotal").FormattedValue) Then Exit Sub
        End If
        If cboCusto.SelectedIndex = 1 Then
            If Not IsNumeric(grdPrecoVenda.Rows(vRow).Cells("colfCustoMedio").FormattedValue) Then Exit Sub
        End If
        If Not IsNumeric(grdPrecoVenda.Rows(vRow).Cells("colfMargem").FormattedValue) Then Exit Sub
        ' Uses average cost when index 1 is selected and total cost otherwise.
        Dim vCusto As Double
        If cboCusto.SelectedIndex = 1 Then
            vCusto = grdPrecoVenda.Rows(vRow).Cells("colfCustoMedio").FormattedValue
        Else
            vCusto = grdPrecoVenda.Rows(vRow).Cells("colfCustoTotal").FormattedValue
        End If
        Dim vMargem As Double = grdPrecoVenda.Rows(vRow).Cells("colfMargem").FormattedValue

        ' The suggestion is the cost raised by the margin percentage, so a cost of 40 with a
        ' margin of 25 gives 50.
        Dim vSugestao As String = cFormat.Moeda(vCusto + ((vCusto * vMargem) / 100), "", -1)
        grdPrecoVenda.Rows(vRow).Cells("colfSugestao").Value = vSugestao

    End Sub
End Class
