' Validates and normalizes edits in the receivables grid grdContasEd, then flags changed rows for
' saving. CellEndEdit branches on the column name: date and money cells are reformatted and fall
' back to varValorAnteriorCell when invalid, and lookup columns are resolved by the Procura_
' routines. When the committed text differs from varValorAnteriorCell, the row's colSalvar is set
' and Pinta_grdContasEd repaints. Toggling cSel repaints through CellValueChanged, which
' CellContentClick triggers at once by committing the edit.
Option Explicit On

Imports FontAwesome.Sharp

Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    Private Sub grdContasEd_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellEndEdit
        Dim vCelula As Integer
        Dim vNomeColuna As String
        Dim vLinha As Integer

        vCelula = e.ColumnIndex.ToString * 1
        vNomeColuna = sender.Columns(vCelula).Name
        vLinha = sender.CurrentRow.Index

        'Vencimento
        If vNomeColuna = "colEdVencimento" Then
            ' The typed text goes through cFormat.Data first; if it still is not a date, the
            ' previous value is restored, and the cell is then stored as a Date rather than text.
            sender.Rows(vLinha).Cells("colEdVencimento").Value = cFormat.Data(sender.Rows(vLinha).Cells("colEdVencimento").FormattedValue)
            If IsDate(sender.Rows(vLinha).Cells("colEdVencimento").FormattedValue) = False Then
                sender.Rows(vLinha).Cells("colEdVencimento").Value = cFormat.Data(varValorAnteriorCell)
            End If
            sender.Rows(vLinha).Cells("colEdVencimento").Value = CDate(sender.Rows(vLinha).Cells("colEdVencimento").FormattedValue)
        End If

        'Valor
        If vNomeColuna = "colEdValor" Then
            ' Non-numeric, zero or negative amounts revert to the previous value, and the result
            ' is then stored as a Double, with "0" as the format fallback.
            If IsNumeric(sender.Rows(vLinha).Cells("colEdValor").FormattedValue) = False Then
                sender.Rows(vLinha).Cells("colEdValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)

            Else
                If sender.Rows(vLinha).Cells("colEdValor").FormattedValue * 1 <= 0 Then
                    sender.Rows(vLinha).Cells("colEdValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                End If
            End If
            sender.Rows(vLinha).Cells("colEdValor").Value = CDbl(cFormat.Moeda(sender.Rows(vLinha).Cells("colEdValor").FormattedValue, "0", -1)) * 1
        End If

        'Desconto
        If vNomeColuna = "colEdDesconto" Then
            sender.Rows(vLinha).Cells("colEdDesconto").Value = CDbl(cFormat.Moeda(sender.Rows(vLinha).Cells("colEdDesconto").FormattedValue, "0", -1)) * 1
            ' The discount is capped one cent below the amount so the net stays positive, e.g.
            ' Valor 100.00 with Desconto 150 becomes 99.99.
            If sender.Rows(vLinha).Cells("colEdDesconto").FormattedValue * 1 >= (sender.Rows(vLinha).Cells("colEdValor").FormattedValue * 1) Then
                sender.Rows(vLinha).Cells("colEdDesconto").Value = sender.Rows(vLinha).Cells("colEdValor").FormattedValue * 1 - 0.01
            End If
        End If

        'Acrescimo
        If vNomeColuna = "colEdAcrescimo" Then
            sender.Rows(vLinha).Cells("colEdAcrescimo").Value = CDbl(cFormat.Moeda(sender.Rows(vLinha).Cells("colEdAcrescimo").FormattedValue, "0", -1)) * 1
        End If

        'Forma Cobranca
        If vNomeColuna = "colFCobranca" Then Procura_FCobrancaGrdEd()

        'Vendedor
        If vNomeColuna = "colEdVendedor" Then Procura_VendedorGrdEd()

        'Plano de Contas
        If vNomeColuna = "colEdPlanoContas" Then Procura_PlanoContasGrdEd()

        'Centro de Custo
        If vNomeColuna = "colEdCentroCusto" Then Procura_CentroCustoGrdEd()

        'Conta Contabil
        If vNomeColuna = "colEdCodPC" Then
            ' Copying the typed account code into colEdPlanoContas lets the plan lookup resolve it
            ' as if it had been entered there.
            sender.Rows(vLinha).Cells("colEdPlanoContas").value = sender.Rows(vLinha).Cells(vCelula).Value
            Call Procura_PlanoContasGrdEd()
        End If
        If varValorAnteriorCell <> sender.Rows(vLinha).Cells(e.ColumnIndex).FormattedValue Then
            ' Ticking the selection box does not count as a data change, so it never marks the row
            ' for saving.
            If vNomeColuna = "cSel" Then Exit Sub
            Me.grdContasEd.Rows(vLinha).Cells("colSalvar").Value = True
            Call Pinta_grdContasEd()
        End If
    End Sub

    ''' <summary>
    ''' Treats the typed text, passed through cFormat.Digito3, as a code: it is stored in
    ''' colFCodForma and the description is cleared before an active receivable (tipoRP containing
    ''' R) TipoCobranca row is sought by that code, then by description prefix. If neither search
    ''' finds a row, colFCobranca stays blank while colFCodForma keeps the typed text.
    ''' </summary>
    Public Sub Procura_FCobrancaGrdEd()
        Dim vLinha As Integer
        Dim vFCobranca As String

        vLinha = Me.grdContasEd.CurrentRow.Index
        vFCobranca = cFormat.Digito3(Me.grdContasEd.Rows(vLinha).Cells("colFCobranca").FormattedValue).ToString

        Me.grdContasEd.Rows(vLinha).Cells("colFCodForma").Value = vFCobranca
        Me.grdContasEd.Rows(vLinha).Cells("colFCobranca").Value = ""
        If Trim(vFCobranca) = "" Then Exit Sub

        'Procura codigo da forma de pagamento
        Dim vRow As DataRow = vlADOCom.FindRow("TipoCobranca", "Ativo = '1' and tipoRP like '%R%' and Codigo = '" & Replace(vFCobranca, "'", "''") & "'")
        ' vIDNew being true means FindRow found no row.
        If Not vlADOCom.vIDNew Then
            Me.grdContasEd.Rows(vLinha).Cells("colFCobranca").Value = vRow("Descricao").ToString
        Else
            'Se nao achar procura pela descricao
            vRow = vlADOCom.FindRow("TipoCobranca", "Ativo = '1' and tipoRP like '%R%' and Descricao like '" & Replace(vFCobranca, "'", "''") & "%'")
            If Not vlADOCom.vIDNew Then
                Me.grdContasEd.Rows(vLinha).Cells("colFCobranca").Value = vRow("Descricao").ToString
                ' A match by description also replaces the typed text in colFCodForma with the
                ' real code.
                Me.grdContasEd.Rows(vLinha).Cells("colFCodForma").Value = vRow("Codigo").ToString
            End If
        End If
    End Sub

    Private Sub grdContasEd_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdContasEd.CellValueChanged
        Dim vCelula As Integer
        Dim vNomeColuna As String

        vCelula = e.ColumnIndex.ToString * 1
        vNomeColuna = sender.Columns(vCelula).Name

        If vNomeColuna = "cSel" Then Call Pinta_grdContasEd()
    End Sub

    Private Sub grdContasEd_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellContentClick
        ' Checkbox cells only raise CellValueChanged after the edit is committed, so committing on
        ' click makes the repaint immediate.
        sender.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

End Class
