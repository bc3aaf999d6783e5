' Keeps the product grid's prices, per-item discounts and order totals consistent, and fills in
' technician and seller cells on its rows. Per-row work runs through Calcula_SubTotalItem, which
' first reapplies the type "09" price rule, then recomputes the row's subtotals and calls
' Calcula_Total to rebuild the total labels and both discount boxes from the grid, and finally
' repaints row styles. Each discount box is turned into a percentage that Calcula_DescontoItem
' writes to every eligible row before the totals are rebuilt. Rows whose description starts with
' "(P) -" are highlighted and are left out of discount spreading and rounding correction.
Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

    Public Sub Procura_TecnicoGrdProdutos(Optional ByVal varRowPesq As Integer = -1)
        Dim vlCodigo As String

        Dim varIndex As Integer = grdProdutos.CurrentRow.Index
        ' Any index of zero or more overrides the current row; the default -1 uses the current row.
        If varRowPesq >= 0 Then varIndex = varRowPesq
        ' The technician cell holds what the user typed; it is moved into the code cell and the
        ' name cell is cleared, so an unmatched entry leaves the typed text as the code and an
        ' empty name.
        vlCodigo = cFormat.Digito3(grdProdutos.Rows(varIndex).Cells("colbTecnico").FormattedValue)
        grdProdutos.Rows(varIndex).Cells("colbCodTecnico").Value = vlCodigo
        grdProdutos.Rows(varIndex).Cells("colbTecnico").Value = ""
        If Trim(vlCodigo) = "" Then Exit Sub
        ' The row is read only when vIDNew is false after FindRow; an exact code match is tried
        ' first.
        Dim vlRow As DataRow = vlADOCom.FindRow("Usuarios", "Codigo = '" & Replace(vlCodigo, "'", "''") & "'")
        If Not vlADOCom.vIDNew Then
            grdProdutos.Rows(varIndex).Cells("colbTecnico").Value = vlRow.Item("Nome").ToString
            Exit Sub
        End If
        ' Falling back, the typed text is matched as a substring of the name, and a hit overwrites
        ' both the name and the code cells.
        vlRow = vlADOCom.FindRow("Usuarios", "Nome like '%" & Replace(vlCodigo, "'", "''") & "%'")
        If Not vlADOCom.vIDNew Then
            grdProdutos.Rows(varIndex).Cells("colbTecnico").Value = vlRow.Item("Nome").ToString
            grdProdutos.Rows(varIndex).Cells("colbCodTecnico").Value = vlRow.Item("Codigo").ToString
        End If
    End Sub

    Private Sub Calcula_SubTotalItem(ByVal varIndex As Integer)

        ' Rows without a product code are not recalculated but are still repainted.
        If grdProdutos.Rows(varIndex).Cells("colbCodigoProduto").FormattedValue <> "" Then

            Calcula_SubTotalItemRet(varIndex)

            Dim vlRValorUnitario As Double = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbValorUnitario").FormattedValue)
            Dim vlRDesconto As Double = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbDesconto").FormattedValue)
            Dim vlQuantidade As Double = grdProdutos.Rows(varIndex).Cells("colbQuantidade").FormattedValue
            Dim vlRSubTotal As Double = cFormat.Moeda(vlRValorUnitario * vlQuantidade)
            grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vlRValorUnitario)
            ' The discount is a percentage of the gross subtotal: unit 10, quantity 3 and discount
            ' 10 give a gross 30 and a net 27.
            grdProdutos.Rows(varIndex).Cells("colbSubTotal").Value = cFormat.Moeda(vlRSubTotal - cFormat.Moeda(vlRSubTotal / 100 * vlRDesconto))
            ' The gross subtotal is kept separately so Calcula_Total can rebuild the undiscounted
            ' sum.
            grdProdutos.Rows(varIndex).Cells("colbSubTotalOrig").Value = cFormat.Moeda(vlRSubTotal)
            Calcula_Total()

        End If
        mForms.cGridview.PaintReadOnly(grdProdutos)
        Pinta_grdProdutos()
    End Sub

    Private Sub Calcula_SubTotalItemRet(ByVal varIndex As Integer)

        ' Only type "09" rows are repriced, always starting from the original unit price, so
        ' repeated calls never compound the reduction.
        If grdProdutos.Rows(varIndex).Cells("colTipoItem").FormattedValue = "09" Then
            Dim vlRValorUnitario As Double = grdProdutos.Rows(varIndex).Cells("colbValorUnitarioOriginal").FormattedValue
            If LblSubstituto.Visible Then
                ' A 5% reduction applies while LblSubstituto is shown, e.g. 100 becomes 95, and
                ' the cell is tinted to flag it.
                vlRValorUnitario = vlRValorUnitario - (vlRValorUnitario * 0.05)
                grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vlRValorUnitario)
                grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Style.BackColor = Color.FromArgb(255, 226, 148, 77)
            Else
                grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vlRValorUnitario)
                grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Style.BackColor = grdProdutos.Rows(varIndex).Cells("colbValorUnitarioOriginal").Style.BackColor
            End If
        End If

    End Sub

    Private Sub Calcula_TotalRet()
        ' Calcula_SubTotalItem calls Calcula_SubTotalItemRet as well, so the repricing also runs
        ' on the recalculation pass for rows that have a product code.
        For i = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(i).Cells("colTipoItem").FormattedValue = "09" Then
                Calcula_SubTotalItemRet(i)
                Calcula_SubTotalItem(i)
            End If
        Next
    End Sub

    Private Sub Pinta_grdProdutos()

        ' Static, so one font object is created and reused by every call.
        Static vlFont As Font = New Font("Segoe UI", 12, FontStyle.Bold)

        For i = 0 To grdProdutos.Rows.Count - 1
            If cFormat.Left(grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue, 5) = "(P) -" Then
                grdProdutos.Rows(i).Cells("colbDescricao").Style.Font = vlFont
                grdProdutos.Rows(i).Cells("colbDescricao").Style.ForeColor = Color.DarkGreen
                grdProdutos.Rows(i).Cells("colbValorUnitario").Style.Font = vlFont
                grdProdutos.Rows(i).Cells("colbValorUnitario").Style.ForeColor = Color.DarkGreen
                For e = 0 To grdProdutos.Columns.Count - 1
                    grdProdutos.Rows(i).Cells(e).Style.BackColor = Color.FromArgb(238, 249, 238)
                Next
            End If
            ' Checked after the "(P) -" block, so a recurring row's description colour replaces
            ' the green.
            If IsNumeric(grdProdutos.Rows(i).Cells("colRecorrencia").FormattedValue) Then
                grdProdutos.Rows(i).Cells("colbDescricao").Style.Font = vlFont
                grdProdutos.Rows(i).Cells("colbDescricao").Style.ForeColor = Color.CadetBlue
            End If
        Next
    End Sub


    Private Sub Calcula_Total()
        Dim vlSubTotalBruto As Double = 0
        Dim vlTotalLiquido As Double = 0
        For i = 0 To grdProdutos.Rows.Count - 1
            ' Rows with an empty or non-numeric subtotal add nothing to either total.
            If grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue <> "" And IsNumeric(grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue) Then
                vlTotalLiquido = vlTotalLiquido + (cFormat.Moeda(grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue, "0") * 1)
                vlSubTotalBruto = vlSubTotalBruto + (cFormat.Moeda(grdProdutos.Rows(i).Cells("colbSubTotalOrig").FormattedValue, "0") * 1)
            End If
        Next

        lblSubTotal.Text = cFormat.Moeda(vlSubTotalBruto)
        lblTotalLiquido.Text = cFormat.Moeda(vlTotalLiquido)
        ' The money discount is gross minus net, and the percentage follows from it: 200 gross and
        ' 180 net give 20 and 10%.
        txtDescontoRS.Text = cFormat.Moeda(CDbl(lblSubTotal.Text) - CDbl(lblTotalLiquido.Text))
        txtDscntPrcnt.Text = cFormat.Moeda(CDbl(txtDescontoRS.Text) / CDbl(lblSubTotal.Text) * 100)

    End Sub

    Private Sub Calcula_DescontoItem(ByVal varDesconto As Double)
        For i = 0 To grdProdutos.Rows.Count - 1
            ' "(P) -" rows and rows without a product code keep their own discount.
            If grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue <> "" And cFormat.Left(grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue, 5) <> "(P) -" Then
                grdProdutos.Rows(i).Cells("colbDesconto").Value = cFormat.Moeda(varDesconto)
                Calcula_SubTotalItem(i)
            End If
        Next
    End Sub

    Private Sub PreencheVendedor_grdProdutos()
        Dim vlCodigo As String = txtVendedor.Text
        Dim vlNome As String = lblVendedor.Text
        ' With no seller name there is nothing to copy; rows that already name a seller are never
        ' overwritten.
        If vlNome = "" Then Exit Sub

        For i = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue <> "" Then
                If grdProdutos.Rows(i).Cells("colbVendedor").FormattedValue = "" Then
                    grdProdutos.Rows(i).Cells("colbCodVendedor").Value = vlCodigo
                    grdProdutos.Rows(i).Cells("colbVendedor").Value = vlNome
                End If
            End If
        Next
    End Sub

    Private Sub txtDscntPrcnt_TextChangeComplete(ByVal sender As Object, ByVal e As EventArgs) Handles txtDscntPrcnt.TextChangeComplete
        ' A zero or empty subtotal means there is nothing to spread a discount over.
        If lblSubTotal.Text = "0,00" Or lblSubTotal.Text = "" Then Exit Sub
        If Not IsNumeric(txtDscntPrcnt.Text) Then txtDscntPrcnt.Text = "0"
        If txtDscntPrcnt.Text * 1 > 100 Then txtDscntPrcnt.Text = "100"
        Calcula_DescontoItem(txtDscntPrcnt.Text)
        Calcula_Total()
    End Sub

    Private Sub txtDscntR_TextChangeComplete(ByVal sender As Object, ByVal e As EventArgs) Handles txtDescontoRS.TextChangeComplete
        If lblSubTotal.Text = "0,00" Or lblSubTotal.Text = "" Then Exit Sub
        If Not IsNumeric(txtDescontoRS.Text) Then txtDescontoRS.Text = "0"
        ' A money discount is capped at the gross subtotal.
        If txtDescontoRS.Text * 1 > lblSubTotal.Text * 1 Then txtDescontoRS.Text = lblSubTotal.Text
        Dim vlDesconto As Double = txtDescontoRS.Text
        txtDscntPrcnt.Text = cFormat.Moeda(CDbl(txtDescontoRS.Text) / CDbl(lblSubTotal.Text) * 100)
        ' The amount is applied as a percentage per row, so per-row rounding can leave the rebuilt
        ' total discount slightly off the amount typed.
        Calcula_DescontoItem(txtDscntPrcnt.Text)
        Calcula_Total()
        ' Any gap between the typed amount and the rebuilt discount is taken off a single row:
        ' typing 10,00 that rebuilds to 9,99 passes 0,01, lowering that row's subtotal by one
        ' cent.
        If CDbl(txtDescontoRS.Text) <> vlDesconto Then Corrigi_ValorR(cFormat.Moeda((vlDesconto - txtDescontoRS.Text), "0"))
    End Sub

    Private Sub Corrigi_ValorR(ByVal varCorrecao As Double)
        Dim vlDescal As Double = 0
        Dim varIndex As Integer = -1
        For i = 0 To grdProdutos.Rows.Count - 1
            ' The row with the largest subtotal absorbs the correction; the strict comparison
            ' keeps the first of equal rows, and rows at zero or below are never picked.
            If cFormat.Moeda(grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue, "0") > vlDescal And cFormat.Left(grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue, 5) <> "(P) -" Then
                vlDescal = grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue
                varIndex = i
            End If
        Next
        If varIndex = -1 Then Exit Sub
        grdProdutos.Rows(varIndex).Cells("colbSubTotal").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue - varCorrecao, "0")
        ' Totals are rebuilt so the labels and discount boxes reflect the corrected row.
        Calcula_Total()

    End Sub

End Class
