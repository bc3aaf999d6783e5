' Validates and normalizes edits in grdContasEd once a cell leaves edit mode: due dates, amounts,
' discounts and store codes are checked, and bad input falls back to the value in
' varValorAnteriorCell, while lookup columns hand off to the Procura_ routines. Any edited cell
' whose shown text now differs from varValorAnteriorCell flags its row in colSalvar and repaints
' the grid through Pinta_grdContasEd. Ticking cSel repaints instead through CellValueChanged.
Partial Public Class fContasPagar
    Inherits System.Windows.Forms.Form

    Private Sub grdContasEd_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellEndEdit

            ' sender is an untyped Object, so every member call on it is resolved at run time; the
            ' index goes through a string and back to Integer.
            Dim varColumnIndex As Integer = e.ColumnIndex.ToString() * 1
            Dim varColuna As String
            Dim varLinha As Integer

            varColuna = sender.Columns(varColumnIndex).Name
            ' The row is taken from CurrentRow, not e.RowIndex.
            varLinha = sender.CurrentRow.Index

            If varColuna = "colEdVencimento" Then
                ' The date is reformatted first and, if it still is not a date, replaced by the
                ' earlier value; the CDate below then stores a typed Date and throws if neither
                ' was valid.
                sender.Rows(varLinha).Cells("colEdVencimento").Value = cFormat.Data(sender.Rows(varLinha).Cells("colEdVencimento").FormattedValue)

                If Not IsDate(sender.Rows(varLinha).Cells("colEdVencimento").FormattedValue) Then
                    sender.Rows(varLinha).Cells("colEdVencimento").Value = cFormat.Data(varValorAnteriorCell)
                End If

                sender.Rows(varLinha).Cells("colEdVencimento").Value = CDate(sender.Rows(varLinha).Cells("colEdVencimento").FormattedValue)

            End If

            If varColuna = "colEdValor" Then
                'controla casas decimais e seta valor zerado
                If Not IsNumeric(sender.Rows(varLinha).Cells("colEdValor").FormattedValue) Then

                    ' Text that is not a number, and zero or negative amounts, fall back to the
                    ' earlier value before the cell is stored as a Double.
                    sender.Rows(varLinha).Cells("colEdValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                Else
                    If sender.Rows(varLinha).Cells("colEdValor").FormattedValue * 1 <= 0 Then

                        sender.Rows(varLinha).Cells("colEdValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                    End If
                End If

            sender.Rows(varLinha).Cells("colEdValor").Value = CDbl(cFormat.Moeda(sender.Rows(varLinha).Cells("colEdValor").FormattedValue, "0", -1)) * 1
            End If

            If varColuna = "colEdDesconto" Then

                'controla casas decimais, seta valor zerado e não deixa desconto maior que o valor
                sender.Rows(varLinha).Cells("colEdDesconto").Value = CDbl(cFormat.Moeda(sender.Rows(varLinha).Cells("colEdDesconto").FormattedValue, "0", -1)) * 1

                ' Compared as numbers: with an amount of 100.00, a discount of 100 or 150 becomes
                ' 99.99.
                If sender.Rows(varLinha).Cells("colEdDesconto").FormattedValue * 1 >= sender.Rows(varLinha).Cells("colEdValor").FormattedValue * 1 Then

                    sender.Rows(varLinha).Cells("colEdDesconto").Value = (sender.Rows(varLinha).Cells("colEdValor").FormattedValue * 1) - 0.01
                End If

            End If

            If varColuna = "colEdLoja" Then
                If Not IsNumeric(sender.Rows(varLinha).Cells("colEdLoja").FormattedValue) Then

                    sender.Rows(varLinha).Cells("colEdLoja").Value = varValorAnteriorCell
                Else
                    ' Store codes are padded to six digits, so 42 becomes 000042.
                    sender.Rows(varLinha).Cells("colEdLoja").Value = Format(sender.Rows(varLinha).Cells("colEdLoja").FormattedValue * 1, "000000")
                End If

            End If

            If varColuna = "colFCobranca" Then
                Procura_FCobrancaGrdEd()
            End If

            If varColuna = "colEdPlanoContas" Then
                Procura_PlanoContasGrdEd()
            End If

            If varColuna = "colEdCentroCusto" Then
                Procura_CentroCustoGrdEd()
            End If

            If varColuna = "colEdCodPC" Then
                ' The typed account code is copied into colEdPlanoContas so the lookup runs on it.
                sender.Rows(varLinha).Cells("colEdPlanoContas").value = sender.Rows(varLinha).Cells(varColumnIndex).Value

                Procura_PlanoContasGrdEd()
            End If

            ' cSel is left out because its changes are handled in CellValueChanged.
            If varValorAnteriorCell <> sender.Rows(varLinha).Cells(e.ColumnIndex).FormattedValue Then
                If varColuna <> "cSel" Then
                    grdContasEd.Rows(varLinha).Cells("colSalvar").Value = True
                    Pinta_grdContasEd()
                End If
            End If

    End Sub

    Private Sub grdContasEd_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellValueChanged

            Dim varColumnIndex As Integer = e.ColumnIndex.ToString() * 1
            Dim varColuna As String

            varColuna = sender.Columns(varColumnIndex).Name

            ' CellValueChanged also fires for values set in code, so those repaint too.
            If varColuna = "cSel" Then
                Pinta_grdContasEd()
            End If
    End Sub

End Class
