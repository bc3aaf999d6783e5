' Builds the tax grid and the sale-price grid of this purchase-entry form from the rows of the
' products grid, and handles the first step of its tab sequence. Atualiza_GrdTributacao must run
' before Atualiza_GrdPrecoVenda. The second reads grdTributacao at the same row index as
' grdProdutos, so it relies on the first having removed blank product rows. The tax grid builds a
' per-unit cost from unit value, ICMS ST, IPI, freight, expenses, discount and ICMS difference.
' The price grid then blends that cost with existing stock into a weighted average. The start
' button checks the supplier and entry type before moving to the products tab.
Partial Public Class fComprasAdd
    Inherits Form

#Region "Grid Impostos"

    ''' <summary>
    ''' Rebuilds grdTributacao from scratch with one row per described product, then fills blank
    ''' cells with "-" and hands off to Pinta_GrdTributacao.
    ''' </summary>
    Private Sub Atualiza_GrdTributacao()
' Jump target for restarting: a blank product row is deleted and the whole rebuild begins again,
' so the clear runs each time and the two grids' row indexes stay aligned.
Inicio:
        grdTributacao.Rows.Clear()
        For c = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(c).Cells("colbDescricao").FormattedValue = "" Then
                ' A blank row that is not the last is removed and the loop restarts. A blank last
                ' row ends the loop, so grdProdutos can keep a trailing empty row.
                If c <> (grdProdutos.Rows.Count - 1) Then
                    grdProdutos.Rows.Remove(grdProdutos.Rows(c))
                    GoTo Inicio
                End If
                Exit For
            End If

            Dim r As Integer
            r = grdTributacao.Rows.Add

            grdTributacao.Rows(r).Cells("coltCodigo").Value = grdProdutos.Rows(c).Cells("colbCodigoProduto").FormattedValue
            grdTributacao.Rows(r).Cells("coltDescricao").Value = grdProdutos.Rows(c).Cells("colbDescricao").FormattedValue

            grdTributacao.Rows(r).Cells("coltValorUnitario").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorUnitario").FormattedValue)
            grdTributacao.Rows(r).Cells("coltCFOP").Value = grdProdutos.Rows(c).Cells("colbCFOP").FormattedValue
            grdTributacao.Rows(r).Cells("coltNCMProd").Value = grdProdutos.Rows(c).Cells("colbNCMProd").FormattedValue
            grdTributacao.Rows(r).Cells("coltNCM_XML").Value = grdProdutos.Rows(c).Cells("colbNCM_XML").FormattedValue
            grdTributacao.Rows(r).Cells("coltCST_ICMSCad").Value = grdProdutos.Rows(c).Cells("colbCSTCadProd").FormattedValue

            ' Expense, freight and discount are divided by the total quantity to give per-unit
            ' values. A blank or non-numeric cell throws, and the exception is swallowed, leaving
            ' the tax cell empty (shown later as "-").
            Try
                grdTributacao.Rows(r).Cells("coltDespesa").Value = cFormat.Moeda(cFormat.Moeda(grdProdutos.Rows(c).Cells("colbDespesa").FormattedValue / grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue, 0))
            Catch ex As Exception
            End Try
            Try
                grdTributacao.Rows(r).Cells("coltFrete").Value = cFormat.Moeda(cFormat.Moeda(grdProdutos.Rows(c).Cells("colbFrete").FormattedValue / grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue, 0))
            Catch ex As Exception
            End Try
            Try
                grdTributacao.Rows(r).Cells("coltDescontos").Value = cFormat.Moeda(cFormat.Moeda(grdProdutos.Rows(c).Cells("colbDesconto").FormattedValue / grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue, 0))
            Catch ex As Exception
            End Try

            grdTributacao.Rows(r).Cells("coltPercIPI").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbPercIPI").FormattedValue)
            grdTributacao.Rows(r).Cells("coltValorIPI").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorIPI").FormattedValue)
            grdTributacao.Rows(r).Cells("coltCST_ICMSXml").Value = grdProdutos.Rows(c).Cells("colbCST_ICMS").FormattedValue
            grdTributacao.Rows(r).Cells("coltCST_ICMSCad").Value = grdProdutos.Rows(c).Cells("colbCSTCadProd").FormattedValue
            Dim vCST As String = grdProdutos.Rows(c).Cells("colbCST_ICMS").FormattedValue
            ' Drops the first character of the XML CST. For example, "060" becomes "60".
            vCST = Mid(vCST, 2, 9)
            ' Comma-terminated list so that InStr only matches a whole code. "C60," matches, while
            ' a CST of "6" builds "C6," and does not. A match paints the XML CST green.
            Dim vCSTIsento As String = "C10,C60,C500,C201,C202,"
            If InStr(vCSTIsento, "C" & vCST & ",") Then
                grdTributacao.Rows(r).Cells("coltCST_ICMSXml").Style.ForeColor = Color.DarkGreen
            End If


            Try
                grdTributacao.Rows(r).Cells("coltBaseICMSNormal").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbBaseICMSNormal").FormattedValue)
                grdTributacao.Rows(r).Cells("coltPercICMSNormal").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbPercICMSNormal").FormattedValue)
                grdTributacao.Rows(r).Cells("coltValorICMSNormal").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorICMSNormal").FormattedValue)

            Catch ex As Exception

            End Try

            Try
                grdTributacao.Rows(r).Cells("coltBaseICMSST").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbBaseICMSST").FormattedValue)
                grdTributacao.Rows(r).Cells("coltPercICMSST").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbPercICMSST").FormattedValue)
                ' The ICMS ST total is stored per unit by dividing by the total quantity. Failures
                ' in this block leave the ST cells empty.
                grdTributacao.Rows(r).Cells("coltValorICMSST").Value = cFormat.Moeda(cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorICMSST").FormattedValue, 0) / grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue)

            Catch ex As Exception

            End Try
            Try
                ' A positive ST base also paints the XML CST green. The "* 1" forces numeric
                ' comparison, and a non-numeric value throws and is ignored.
                If grdTributacao.Rows(r).Cells("coltBaseICMSST").FormattedValue * 1 > 0 Then
                    grdTributacao.Rows(r).Cells("coltCST_ICMSXml").Style.ForeColor = Color.DarkGreen
                End If
            Catch ex As Exception
            End Try

            grdTributacao.Rows(r).Cells("coltDifICMS_Int").Value = cFormat.Moeda(grdProdutos.Rows(r).Cells("colbDiferencaICMS").FormattedValue)
            ' The ICMS difference starts grey and regular, and is turned black and bold only when
            ' it is a positive number.
            grdTributacao.Rows(r).Cells("coltDifICMS_Int").Style.ForeColor = Color.Silver
            grdTributacao.Rows(r).Cells("coltDifICMS_Int").Style.Font = New Font("Segoe UI", 10, FontStyle.Regular)
            If IsNumeric(grdTributacao.Rows(r).Cells("coltDifICMS_Int").FormattedValue) Then
                If grdTributacao.Rows(r).Cells("coltDifICMS_Int").FormattedValue * 1 > 0 Then
                    grdTributacao.Rows(r).Cells("coltDifICMS_Int").Style.ForeColor = Color.Black
                    grdTributacao.Rows(r).Cells("coltDifICMS_Int").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
                End If
            End If

            grdTributacao.Rows(r).Cells("coltMVAST").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbMVAST").FormattedValue)
            grdTributacao.Rows(r).Cells("coltCST_PIS").Value = grdProdutos.Rows(c).Cells("colbCST_PIS").FormattedValue
            grdTributacao.Rows(r).Cells("coltValorPIS").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorPIS").FormattedValue)
            grdTributacao.Rows(r).Cells("coltValorCofins").Value = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorCofins").FormattedValue)

            Dim vCustoST As Double = 0
            Dim vCSTST As String = ""
            ' vCSTST keeps the last characters of a CST longer than two characters, e.g. "010"
            ' gives "10". It is reused below for the ICMS description lookup.
            If grdTributacao.Rows(r).Cells("coltCST_ICMSXml").FormattedValue.ToString.Length > 2 Then

                vCSTST = grdTributacao.Rows(r).Cells("coltCST_ICMSXml").FormattedValue.ToString.Substring(1)
            End If
            ' Only these ST-bearing CSTs add per-unit ST to the cost. IPI is then added per unit
            ' whenever it is not blank.
            If vCSTST = "10" Or vCSTST = "30" Or vCSTST = "70" Or vCSTST = "90" Then
                vCustoST = cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorICMSST").FormattedValue, 0) / grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue
            End If
            If grdProdutos.Rows(c).Cells("colbValorIPI").FormattedValue <> "" Then
                vCustoST += cFormat.Moeda(grdProdutos.Rows(c).Cells("colbValorIPI").FormattedValue, 0) / grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue
            End If
            ' Per-unit cost = unit value + ST + IPI + freight + expense − discount + ICMS
            ' difference. For example, unit value 10.00, ST 20.00 and IPI 5.00 over quantity 10,
            ' plus freight 0.30 per unit, give 10.00 + 2.00 + 0.50 + 0.30 = 12.80. Freight,
            ' expense and discount are already per unit here.
            grdTributacao.Rows(r).Cells("coltCustoUnitario").Value = cFormat.Moeda(cFormat.Moeda(grdTributacao.Rows(r).Cells("coltValorUnitario").FormattedValue, 0) + vCustoST)
            If (grdTributacao.Rows(r).Cells("coltFrete").FormattedValue <> "") Then
                grdTributacao.Rows(r).Cells("coltCustoUnitario").Value = cFormat.Moeda(grdTributacao.Rows(r).Cells("coltCustoUnitario").FormattedValue * 1 + cFormat.Moeda(grdTributacao.Rows(r).Cells("coltFrete").FormattedValue * 1, 0))
            End If
            If grdTributacao.Rows(r).Cells("coltDespesa").FormattedValue <> "" Then
                grdTributacao.Rows(r).Cells("coltCustoUnitario").Value = cFormat.Moeda(grdTributacao.Rows(r).Cells("coltCustoUnitario").FormattedValue * 1 + cFormat.Moeda(grdTributacao.Rows(r).Cells("coltDespesa").FormattedValue * 1, 0))
            End If

            If grdProdutos.Rows(r).Cells("colbDesconto").FormattedValue <> "" Then
                grdTributacao.Rows(r).Cells("coltCustoUnitario").Value = cFormat.Moeda(grdTributacao.Rows(r).Cells("coltCustoUnitario").FormattedValue * 1 - grdTributacao.Rows(r).Cells("coltDescontos").FormattedValue, 0)
            End If
            If IsNumeric(grdTributacao.Rows(r).Cells("coltDifICMS_Int").FormattedValue) Then
                grdTributacao.Rows(r).Cells("coltCustoUnitario").Value = cFormat.Moeda(grdTributacao.Rows(r).Cells("coltCustoUnitario").FormattedValue * 1 + cFormat.Moeda(grdTributacao.Rows(r).Cells("coltDifICMS_Int").FormattedValue * 1, 0))
            End If
            ' Fills the description columns through lookups keyed on CFOP, the two-character ICMS
            ' CST and the PIS CST.
            grdTributacao.Rows(r).Cells("coltDescCFOP").Value = Procura_DescCFOP(grdTributacao.Rows(r).Cells("coltCFOP").FormattedValue)
            grdTributacao.Rows(r).Cells("coltDescICMS").Value = Procura_CSTICMS(vCSTST)
            grdTributacao.Rows(r).Cells("coltDescPIS_Cofins").Value = Procura_CSTPISCofins(grdTributacao.Rows(r).Cells("coltCST_PIS").FormattedValue)

            ' When both the XML and register CSTs have three characters, their last two digits are
            ' compared. XML "00" against register "60", or XML "60"/"10" against register "00",
            ' marks the register CST in bold red.
            If Len(grdProdutos.Rows(c).Cells("colbCST_ICMS").FormattedValue.ToString) = 3 Then
                If Len(grdProdutos.Rows(c).Cells("colbCSTCadProd").FormattedValue.ToString) = 3 Then
                    Dim vCSTNota As String = cFormat.Rigth((grdProdutos.Rows(c).Cells("colbCST_ICMS").FormattedValue.ToString), 2)
                    Dim vCSTCadastro As String = cFormat.Rigth((grdProdutos.Rows(c).Cells("colbCSTCadProd").FormattedValue.ToString), 2)

                    If vCSTNota = "00" And vCSTCadastro = "60" Then
                        grdTributacao.Rows(r).Cells("coltCST_ICMSCad").Style.ForeColor = Color.Firebrick
                        grdTributacao.Rows(r).Cells("coltCST_ICMSCad").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
                    End If
                    If (vCSTNota = "60" Or vCSTNota = "10") And vCSTCadastro = "00" Then
                        grdTributacao.Rows(r).Cells("coltCST_ICMSCad").Style.ForeColor = Color.Firebrick
                        grdTributacao.Rows(r).Cells("coltCST_ICMSCad").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
                    End If
                End If
            End If
        Next
        ' Every cell still empty after the rebuild gets a grey "-". Later readers of grdTributacao
        ' may therefore see "-" instead of an empty string.
        For c = 0 To grdTributacao.Rows.Count - 1
            For i = 0 To grdTributacao.Rows(c).Cells.Count - 1
                If grdTributacao.Rows(c).Cells(i).FormattedValue = "" Then
                    grdTributacao.Rows(c).Cells(i).Value = "-"
                    grdTributacao.Rows(c).Cells(i).Style.ForeColor = Color.DarkGray
                End If
            Next
        Next
        Pinta_GrdTributacao()
    End Sub

    ''' <summary>
    ''' Rebuilds grdPrecoVenda, taking cost and description from grdTributacao at the same row index
    ''' c, so Atualiza_GrdTributacao must have run on the current products first.
    ''' </summary>
    Private Sub Atualiza_GrdPrecoVenda()
        grdPrecoVenda.Rows.Clear()
        For c = 0 To grdProdutos.RowCount - 1
            ' Skipping blank descriptions matches the trailing empty row that
            ' Atualiza_GrdTributacao left in place.
            If grdProdutos.Rows(c).Cells("colbDescricao").FormattedValue = "" Then Continue For
            Dim r As Integer = grdPrecoVenda.Rows.Add
            grdPrecoVenda.Rows(r).Cells("colfCodigo").Value = grdProdutos.Rows(c).Cells("colbCodigoProduto").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfDescricao").Value = grdTributacao.Rows(c).Cells("coltDescricao").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfQuantidade").Value = grdProdutos.Rows(c).Cells("colbQtdTotal").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfUnidade").Value = grdProdutos.Rows(c).Cells("colbUnidade").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfValorUnitario").Value = grdTributacao.Rows(c).Cells("coltValorUnitario").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfDesconto").Value = grdProdutos.Rows(c).Cells("colbDesconto").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfSubtotal").Value = grdProdutos.Rows(c).Cells("colbSubtotal").FormattedValue
            ' XML cost and total cost both start as the tax grid's per-unit cost, and the price to
            ' save starts as the current sale price.
            grdPrecoVenda.Rows(r).Cells("colfCustoXML").Value = grdTributacao.Rows(c).Cells("coltCustoUnitario").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfCustoTotal").Value = grdTributacao.Rows(c).Cells("coltCustoUnitario").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfMargem").Value = grdProdutos.Rows(c).Cells("colbMargem").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfValorAtual").Value = grdProdutos.Rows(c).Cells("colbVenda").FormattedValue
            grdPrecoVenda.Rows(r).Cells("colfPrecoGravar").Value = grdProdutos.Rows(c).Cells("colbVenda").FormattedValue

            ' Stock that is non-numeric or negative is written back to the products grid as "0",
            ' and a non-numeric average cost also becomes "0". The weighted average below then
            ' never takes a negative stock weight.
            If IsNumeric(grdProdutos.Rows(c).Cells("colbEstoque").FormattedValue) = False OrElse grdProdutos.Rows(c).Cells("colbEstoque").FormattedValue * 1 < 0 Then
                grdProdutos.Rows(c).Cells("colbEstoque").Value = "0"
            End If
            If IsNumeric(grdProdutos.Rows(c).Cells("colbCustoMedio").FormattedValue) = False Then
                grdProdutos.Rows(c).Cells("colbCustoMedio").Value = "0"
            End If
            grdPrecoVenda.Rows(r).Cells("colfEstoque").Value = grdProdutos.Rows(c).Cells("colbEstoque").FormattedValue
            ' Weighted average cost = (stock × old average + quantity × new cost) / (stock +
            ' quantity). For example, 4 in stock at 10.00 and 6 bought at 15.00 give (40 + 90) /
            ' 10 = 13.00.
            Dim vCustoMedio As Double = grdProdutos.Rows(c).Cells("colbEstoque").FormattedValue * grdProdutos.Rows(c).Cells("colbCustoMedio").Value
            vCustoMedio += grdPrecoVenda.Rows(r).Cells("colfQuantidade").FormattedValue * grdPrecoVenda.Rows(r).Cells("colfCustoTotal").FormattedValue
            vCustoMedio /= (grdProdutos.Rows(c).Cells("colbEstoque").FormattedValue * 1 + grdPrecoVenda.Rows(r).Cells("colfQuantidade").FormattedValue)
            grdPrecoVenda.Rows(r).Cells("colfCustoMedio").Value = cFormat.Moeda(vCustoMedio)
        Next
        ' Runs after every price row exists, so CalculaDespesasExtra sees the complete grid.
        CalculaDespesasExtra()
    End Sub

#End Region

    ''' <summary>
    ''' Validates the supplier and entry type, configures the next step's controls, then switches to
    ''' the products tab.
    ''' </summary>
    Private Sub btnProximoInicio_Click(sender As Object, e As EventArgs) Handles btnProximoInicio.Click

        ' An empty supplier label or entry type stops here with a warning, and focus moves to the
        ' field to fill.
        If lblFornecedor.Text = "" Then
            mPNAlert.ShowAlert("Selecione o fornecedor.", mPNAlert.PNAlertType.Warning, "")
            txtCodigoFornec.SetFocus()
            Exit Sub
        End If
        If mForms.cCombobox.GetTexto(cboEntrada) = "" Then
            mPNAlert.ShowAlert("Selecione o tipo de entrada.", mPNAlert.PNAlertType.Warning, "")
            cboEntrada.Select()
            Exit Sub
        End If

        ' The interstate difference option can only be chosen when the supplier's state differs
        ' from the company's.
        If lblUF.Text = vgEmpresaDados.UF Then
            chkDifEstatual.Enabled = False
        Else
            chkDifEstatual.Enabled = True
        End If

        ' Both forward buttons stay disabled while the tab change settles through the waits and
        ' DoEvents, so repeated clicks cannot start the step twice.
        btnProximoInicio.Enabled = False
        btnProximoB.Enabled = False
        ' Adding a product is allowed only when the grid has no rows or its first description is
        ' painted Firebrick.
        If grdProdutos.Rows.Count = 0 OrElse grdProdutos.Rows(0).Cells("colbDescricao").Style.ForeColor = Color.Firebrick Then
            btnProdutoAdd.Enabled = True
        Else
            btnProdutoAdd.Enabled = False
        End If

        tabAbas.SelectedTab = TabPage2
        btnAProdutos.PN_Checked = True
        btnPBasico.PN_Checked = True
        cFuncoes.TempoMilisec(750)
        Application.DoEvents()
        cFuncoes.TempoMilisec(250, True)
        btnProximoInicio.Enabled = True
        btnProximoB.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns to the first tab without clearing anything already entered.
    ''' </summary>
    Private Sub btnVoltarB_Click(sender As Object, e As EventArgs) Handles btnVoltarB.Click
        tabAbas.SelectedTab = TabPage1

    End Sub

End Class
