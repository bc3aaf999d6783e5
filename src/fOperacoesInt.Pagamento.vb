Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the operation before Grava_Registro writes it: at least one product, every line
    ''' found, each line's discount within DescontoMaximo unless the user may give more
    ''' (DescontoSuperior) or a supervisor released it (chkDesconto). A Pedido then takes its
    ''' payments in fPagamentos, which Grava_PagamentosMFP writes after the save.
    ''' </summary>
    Private Function Confere_Dados() As Boolean
        Dim varTemProduto As Boolean = False
        For linha = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue = "" Then Continue For
            ' A code with no description did not match a product.
            If grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue = "" Then
                ShowAlert("Código de produto inválido", mPNAlert.PNAlertType.Warning, "") : Return False
            End If
            ' A reversal takes back what was already stored, so its discount is not checked again.
            If LblOperacao.Text <> "Estorno" And Not cPermissoes.DescontoSuperior And Not chkDesconto.Checked Then
                If CDbl(cFormat.Moeda(grdProdutos.Rows(linha).Cells("colbDesconto").FormattedValue, "0", -1)) > varDescontoMaximo Then
                    ' The release box appears so a supervisor can log on and allow the discount.
                    chkDesconto.Visible = True
                    ShowAlert("Desconto acima do permitido", mPNAlert.PNAlertType.Warning, "Máximo : " & cFormat.Moeda(varDescontoMaximo, "", -1) & "%")
                    Return False
                End If
            End If
            varTemProduto = True
        Next
        If Not varTemProduto Then
            ShowAlert("Falta produto", mPNAlert.PNAlertType.Warning, "") : Return False
        End If

        If LblOperacao.Text <> "Pedido" Then
            ' Only a Pedido takes payments. Closing the payment form empties it, so payments left
            ' from an earlier Pedido are not written for this operation.
            fPagamentos.Close()
            Return True
        End If

        Return Efetua_Pgto()
    End Function

    Private Function Efetua_Pgto() As Boolean
        ' Closing the default instance first makes the payment form open fresh, without values
        ' left from the previous sale.
        fPagamentos.Close()
        fPagamentos.lblTipoES.Text = "E"

        fPagamentos.lblValorBruto.Text = lblTotalLiquido.Text
        fPagamentos.txtDescontoRS.Text = "0"
        fPagamentos.lblValorLiquido.Text = lblTotalLiquido.Text
        fPagamentos.lblValorReceber.Text = lblTotalLiquido.Text

        fPagamentos.txtCodigoCliente.Text = txtCodigoCliente.Text
        fPagamentos.txtCPF.Text = txtCPF.Text
        fPagamentos.lblCliente.Text = lblCliente.Text
        fPagamentos.lblVendedor.Text = txtVendedor.Text
        fPagamentos.lblOrigPagamento.Text = "Venda"

        cForms.OpenModal(fPagamentos)
        fPrincipal.Select()
        Me.Select()
        ' Confirmation is read from the label text. Any value other than "False" counts as paid.
        If fPagamentos.LblConfirmado.Text = "False" Then
            fPagamentos.Close() : Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Under Mono a grid's new row keeps no value until the edit that fills it has ended (the row is
    ''' added after CellEndEdit), so a code typed into it and closed with Enter reads empty in
    ''' CellEndEdit. The typed text is kept here for it.
    ''' </summary>
    Dim varValorNovaLinha As String = ""
    Private Sub grdProdutos_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles grdProdutos.CellValidating
        varValorNovaLinha = ""
        If grdProdutos.Rows(e.RowIndex).IsNewRow Then varValorNovaLinha = CStr(e.FormattedValue)
    End Sub

End Class
