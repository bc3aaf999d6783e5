' Recomputes the totals of a purchase entry from the item rows in grdProdutos. Calcula_Total walks
' each item row, works out its unit value, unit cost and suggested sale price, and sums taxes,
' freight, expenses and discounts into the summary labels, which act as running accumulators.
' Calcula_DifICMS writes each item's per-unit ICMS state difference into colbDiferencaICMS, copies
' it into grdTributacao row by row, and then calls Atualiza_GrdTributacao. Calcula_Total reads
' colbDiferencaICMS as it stands, so a cost includes a new difference only if Calcula_DifICMS ran
' first.
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

#Region "Calculo Total"
    ''' <summary>
    ''' Runs in one pass over the rows. Label text serves as the running sum: VB turns String +
    ''' Double into a numeric addition, so each += adds to the number in the label. The labels are
    ''' formatted with cFormat.Moeda only after the loop.
    ''' </summary>
    Public Sub Calcula_Total(Optional varRecalculaDesconto As Boolean = True)

        ' Every accumulator label must start at "0" before the loop adds to it. lblTotalFinal is
        ' not reset here because it is assigned outright after the loop.
        lblTotalProdutos.Text = "0"
        lblBaseICMS.Text = "0"
        lblTotICMS.Text = "0"
        lblBaseST.Text = "0"
        lblTotST.Text = "0"
        lblTotIPI.Text = "0"
        lblDespesas.Text = "0"
        lblDescontos.Text = "0"
        lblFrete.Text = "0"
        lblPIS.Text = "0"
        lblCofins.Text = "0"
        ' A row whose quantity or subtotal is not numeric adds nothing to any total, and its
        ' computed cells keep their old values.
        For i As Integer = 0 To grdProdutos.Rows.Count - 1
            Dim vvCusto As Double = 0
            Dim vvDesconto As Double = 0

            If IsNumeric(grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString) And IsNumeric(grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString) Then
                ' colbSubtotal is net of the discount, so the discount is added back to get the
                ' gross unit price.
                If IsNumeric(grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue) Then vvDesconto = CDbl(grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue * 1)
                ' Example: subtotal 90, discount 10, quantity 3 gives a unit value of (90 + 10) /
                ' 3 = 33.33.
                grdProdutos.Rows(i).Cells("colbValorUnitario").Value = cFormat.Moeda((CDbl(grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString) * 1 + vvDesconto) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)

                grdProdutos.Rows(i).Cells("colbSubtotal").Value = cFormat.Moeda(grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString, "", -1)
                If IsNumeric(grdProdutos.Rows(i).Cells("colbDespesa").FormattedValue.ToString) Then
                    ' This is a plain assignment, so expense is the first per-unit addend of the
                    ' cost. Every addend but the state difference is divided by colbQuantidade.
                    vvCusto = cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbDespesa").FormattedValue.ToString) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)
                    ' Totals use the row's full expense, while the cost uses only its per-unit
                    ' share.
                    lblDespesas.Text += CDbl(grdProdutos.Rows(i).Cells("colbDespesa").FormattedValue.ToString) * 1
                End If
                If IsNumeric(grdProdutos.Rows(i).Cells("colbDespesaCC").FormattedValue.ToString) Then
                    ' This expense goes into the unit cost only. It is not added to any label or
                    ' to the final total.
                    vvCusto += cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbDespesaCC").FormattedValue.ToString) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)
                End If
                ' The state difference is already per unit (Calcula_DifICMS divides it by colbQtdTotal).
                If IsNumeric(grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue.ToString) Then
                    vvCusto += cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue.ToString), "", -1)
                End If
                If IsNumeric(grdProdutos.Rows(i).Cells("colbFrete").FormattedValue.ToString) Then
                    vvCusto += cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbFrete").FormattedValue.ToString) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)
                    lblFrete.Text += CDbl(grdProdutos.Rows(i).Cells("colbFrete").FormattedValue.ToString) * 1
                End If

                If IsNumeric(grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue.ToString) Then
                    ' Subtracts the per-unit discount, which cancels the amount added back to the
                    ' unit value. With the example row, 10 / 3 = 3.33 comes off the cost.
                    vvCusto -= cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue.ToString) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)
                    lblDescontos.Text += CDbl(grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue.ToString) * 1
                End If

                ' ICMS normal, ICMS base, PIS and Cofins are summed for display only. Neither the
                ' unit cost nor lblTotalFinal includes them.
                If IsNumeric(grdProdutos.Rows(i).Cells("colbBaseICMSNormal").FormattedValue.ToString) Then lblBaseICMS.Text += CDbl(grdProdutos.Rows(i).Cells("colbBaseICMSNormal").FormattedValue.ToString) * 1
                If IsNumeric(grdProdutos.Rows(i).Cells("colbValorICMSNormal").FormattedValue.ToString) Then lblTotICMS.Text += CDbl(grdProdutos.Rows(i).Cells("colbValorICMSNormal").FormattedValue.ToString) * 1
                If IsNumeric(grdProdutos.Rows(i).Cells("colbBaseICMSST").FormattedValue.ToString) Then lblBaseST.Text += CDbl(grdProdutos.Rows(i).Cells("colbBaseICMSST").FormattedValue.ToString) * 1
                If IsNumeric(grdProdutos.Rows(i).Cells("colbValorICMSST").FormattedValue.ToString) Then
                    lblTotST.Text += CDbl(grdProdutos.Rows(i).Cells("colbValorICMSST").FormattedValue.ToString) * 1
                    vvCusto += cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbValorICMSST").FormattedValue.ToString) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)
                End If
                If IsNumeric(grdProdutos.Rows(i).Cells("colbValorIPI").FormattedValue.ToString) Then
                    lblTotIPI.Text += CDbl(grdProdutos.Rows(i).Cells("colbValorIPI").FormattedValue.ToString) * 1
                    vvCusto += cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbValorIPI").FormattedValue.ToString) / grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString, "", -1)
                End If
                If IsNumeric(grdProdutos.Rows(i).Cells("colbValorPIS").FormattedValue.ToString) Then lblPIS.Text += CDbl(grdProdutos.Rows(i).Cells("colbValorPIS").FormattedValue.ToString) * 1
                If IsNumeric(grdProdutos.Rows(i).Cells("colbValorCofins").FormattedValue.ToString) Then lblCofins.Text += CDbl(grdProdutos.Rows(i).Cells("colbValorCofins").FormattedValue.ToString) * 1

                ' Example: unit value 33.33, expense 6 over 3 units (2), freight 3 (1), discount
                ' -3.33 and IPI 9 (3) give a cost of 36.00.
                grdProdutos.Rows(i).Cells("colbCusto").Value = cFormat.Moeda(CDbl(grdProdutos.Rows(i).Cells("colbValorUnitario").FormattedValue.ToString) * 1 + vvCusto, "", -1)

                If IsNumeric(grdProdutos.Rows(i).Cells("colbMargem").FormattedValue.ToString) Then
                    ' Reads back the cost as formatted, so the suggestion is built on the
                    ' displayed value.
                    Dim vvCusto2 As Double = CDbl(grdProdutos.Rows(i).Cells("colbCusto").FormattedValue.ToString)
                    ' Adds the margin as a percentage of cost. For example, a cost of 36 with a
                    ' margin of 25 gives 36 + 9 = 45.
                    grdProdutos.Rows(i).Cells("colbSugestao").Value = cFormat.Moeda(vvCusto2 + (vvCusto2 * CDbl(grdProdutos.Rows(i).Cells("colbMargem").FormattedValue.ToString)) / 100, "", -1)
                    ' Red marks a suggestion above the current sale price. A row with no numeric
                    ' colbVenda is shown in black.
                    If IsNumeric(grdProdutos.Rows(i).Cells("colbVenda").FormattedValue.ToString) AndAlso CDbl(grdProdutos.Rows(i).Cells("colbSugestao").FormattedValue.ToString) * 1 > CDbl(grdProdutos.Rows(i).Cells("colbVenda").FormattedValue.ToString) * 1 Then
                        grdProdutos.Rows(i).Cells("colbSugestao").Style.ForeColor = Color.Firebrick
                    Else
                        grdProdutos.Rows(i).Cells("colbSugestao").Style.ForeColor = Color.Black
                    End If
                End If

                ' Sums the net subtotals. The discount is added back after the loop.
                lblTotalProdutos.Text = CDbl(lblTotalProdutos.Text) * 1 + CDbl(grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString)
            End If

        Next


        lblDescontos.Text = cFormat.Moeda(lblDescontos.Text * 1, "", -1)
        ' Discounts are formatted first and then added back, so lblTotalProdutos shows the gross
        ' product total. For example, subtotals of 90 plus discounts of 10 give 100.
        lblTotalProdutos.Text = cFormat.Moeda(lblTotalProdutos.Text * 1 + lblDescontos.Text * 1, "", -1)
        ' Final total is gross products + ST + freight + IPI − discounts, plus expenses on the
        ' next line. With only the example row it is 100 − 10 + 9 + 3 + 6 = 108.
        lblTotalFinal.Text = lblTotalProdutos.Text * 1 + lblTotST.Text + lblFrete.Text + lblTotIPI.Text - lblDescontos.Text * 1
        lblTotalFinal.Text += lblDespesas.Text * 1

        lblBaseICMS.Text = cFormat.Moeda(lblBaseICMS.Text * 1, "", -1)
        lblTotICMS.Text = cFormat.Moeda(lblTotICMS.Text * 1, "", -1)
        lblBaseST.Text = cFormat.Moeda(lblBaseST.Text * 1, "", -1)
        lblTotST.Text = cFormat.Moeda(lblTotST.Text * 1, "", -1)
        lblPIS.Text = cFormat.Moeda(lblPIS.Text * 1, "", -1)
        lblCofins.Text = cFormat.Moeda(lblCofins.Text * 1, "", -1)
        lblTotIPI.Text = cFormat.Moeda(lblTotIPI.Text * 1, "", -1)
        lblDespesas.Text = cFormat.Moeda(lblDespesas.Text * 1, "", -1)
        lblFrete.Text = cFormat.Moeda(lblFrete.Text * 1, "", -1)
        lblTotalFinal.Text = cFormat.Moeda(lblTotalFinal.Text * 1, "", -1)

    End Sub
    ''' <summary>
    ''' Pairs grdTributacao and grdProdutos rows by the same index, so row i of each grid must
    ''' describe the same item.
    ''' </summary>
    Private Sub Calcula_DifICMS()

        For i As Integer = 0 To grdTributacao.Rows.Count - 1
            ' When the option is off, every difference is cleared to zero before the early exit
            ' below.
            If chkDifEstatual.Checked = False Then
                grdTributacao.Rows(i).Cells("coltDifICMS_Int").Value = "-"
                grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = "0,00"
            Else
                ' When the option is on, the value already present is copied across first. The
                ' same-state exit below leaves it unchanged.
                grdTributacao.Rows(i).Cells("coltDifICMS_Int").Value = cFormat.Moeda(grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue, "", -1)
            End If

        Next

        ' No difference is computed for a supplier in the company's own state or when the option
        ' is off. Only the tax grid is refreshed.
        If lblUF.Text = mVariaveisG.vgEmpresaDados.UF Or chkDifEstatual.Checked = False Then
            Atualiza_GrdTributacao()
            Exit Sub
        End If

        For i As Integer = 0 To grdProdutos.Rows.Count - 1
            ' Rows with an empty description are skipped and keep their previous difference.
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue = "" Then Continue For
            If IsNumeric(grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString) And IsNumeric(grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString) Then
                Dim CST As String = cFormat.Rigth(grdProdutos.Rows(i).Cells("colbCSTCadProd").FormattedValue.ToString, 2)

                ' Products registered with a CST ending in "60" get no new difference and keep
                ' their earlier value.
                If CST = "60" Then Continue For


                ' Applies only to a three-character ICMS CST ending in "00".
                If Len(grdProdutos.Rows(i).Cells("colbCST_ICMS").FormattedValue.ToString) = 3 And cFormat.Rigth(grdProdutos.Rows(i).Cells("colbCST_ICMS").FormattedValue.ToString, 2) = "00" Then
                    Dim vvPerc As Double = 0
                    Dim vvAliqInter As Double

                    If IsNumeric(grdProdutos.Rows(i).Cells("colbPercICMSNormal").FormattedValue) Then vvPerc = grdProdutos.Rows(i).Cells("colbPercICMSNormal").FormattedValue.ToString * 1
                    ' Only items taxed at 4% get a difference, computed at a fixed 13% rate. Any
                    ' other rate leaves the cell as it was.
                    If vvPerc <> 4 Then Continue For
                    vvAliqInter = 13

                    If Not IsNumeric(grdProdutos.Rows(i).Cells("colbBaseICMSNormal").FormattedValue) Then
                        ' When no ICMS base is given, the row subtotal becomes the base and is
                        ' written back to the cell.
                        grdProdutos.Rows(i).Cells("colbBaseICMSNormal").Value = grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString
                    End If

                    ' Example: base 1000 × 13 / 100 = 130.00, formatted to two decimals.
                    grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = Format((grdProdutos.Rows(i).Cells("colbBaseICMSNormal").FormattedValue * 1 * vvAliqInter) / 100, "0.00")
                    ' Turns the difference into a per-unit value using colbQtdTotal. With a total
                    ' quantity of 10, 130.00 becomes 13 per unit, which Calcula_Total adds to the
                    ' cost without dividing again.
                    grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue / grdProdutos.Rows(i).Cells("colbQtdTotal").FormattedValue

                End If

                If 0 And Len(grdProdutos.Rows(i).Cells("colbCST_ICMS").FormattedValue.ToString) = 3 And cFormat.Rigth(grdProdutos.Rows(i).Cells("colbCST_ICMS").FormattedValue.ToString, 2) = "10" Then
                    Dim vvPerc As Double = 0
                    Dim vvAliqInter As Double

                    If IsNumeric(grdProdutos.Rows(i).Cells("colbvPerc_Temp").FormattedValue) Then vvPerc = grdProdutos.Rows(i).Cells("colbvPerc_Temp").FormattedValue.ToString * 1
                    vvAliqInter = 17 - vvPerc
                    If Not IsNumeric(grdProdutos.Rows(i).Cells("colbvBC_Temp").FormattedValue) Then
                        grdProdutos.Rows(i).Cells("colbvBC_Temp").Value = grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString
                    End If

                    grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = Format((grdProdutos.Rows(i).Cells("colbvBC_Temp").FormattedValue * 1 * vvAliqInter) / 100, "0.00")
                    grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue / grdProdutos.Rows(i).Cells("colbQtdTotal").FormattedValue
                End If

                If 0 And Len(grdProdutos.Rows(i).Cells("colbCST_ICMS").FormattedValue.ToString) = 3 And cFormat.Rigth(grdProdutos.Rows(i).Cells("colbCST_ICMS").FormattedValue.ToString, 2) = "20" Then
                    Dim vvPerc As Double = 0
                    Dim vvAliqInter As Double
                    Dim vvICMSNormal As Double

                    If IsNumeric(grdProdutos.Rows(i).Cells("colbPercICMSNormal").FormattedValue) Then vvPerc = grdProdutos.Rows(i).Cells("colbPercICMSNormal").FormattedValue.ToString * 1
                    vvAliqInter = 0.18
                    vvICMSNormal = grdProdutos.Rows(i).Cells("colbValorICMSNormal").FormattedValue * 1

                    grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = Format(((grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue * 1 * vvAliqInter) - vvICMSNormal), "0.00")
                    grdProdutos.Rows(i).Cells("colbDiferencaICMS").Value = grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue / grdProdutos.Rows(i).Cells("colbQtdTotal").FormattedValue

                End If


            End If


        Next
        ' Copies the recomputed differences back into the tax grid, row by row in the same index
        ' order.
        For i As Integer = 0 To grdTributacao.Rows.Count - 1
            grdTributacao.Rows(i).Cells("coltDifICMS_Int").Value = cFormat.Moeda(grdProdutos.Rows(i).Cells("colbDiferencaICMS").FormattedValue, "", -1)
        Next
        Atualiza_GrdTributacao()

    End Sub

#End Region


End Class
