''' <summary>
''' Stock menu whose button click handlers each pass one child form to mForms.cForms.openChildForm,
''' so every screen here opens through that one routine. The handlers share no state among
''' themselves. The purchase entry and purchase query handlers first write a store code into the
''' target form's vLoja field, so the value is already set when that form is opened.
''' </summary>
Public Class ml_Estoque

    Private Sub btnClientes_Click(sender As Object, e As EventArgs)
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    ''' <summary>
    ''' The store code is set before the form is opened, so
    ''' purchase entry starts preset to that store.
    ''' </summary>
    Private Sub btnLCompras_Click(sender As Object, e As EventArgs) Handles btnLCompras.Click
        fComprasAdd.vLoja = "000002"
        mForms.cForms.openChildForm(fComprasAdd)
    End Sub

    Private Sub btnProdutos_Click(sender As Object, e As EventArgs) Handles btnProdutos.Click
        mForms.cForms.openChildForm(fProdutosCad)
    End Sub

    Private Sub btnLAConsCompras_Click(sender As Object, e As EventArgs) Handles btnLAConsCompras.Click
        ' As with purchase entry, vLoja is assigned before openChildForm, so the purchase query
        ' opens with the same store code already set.
        fConsultaCompras.vLoja = "000002"
        mForms.cForms.openChildForm(fConsultaCompras)
    End Sub

    Private Sub btnLAConsEstoque_Click(sender As Object, e As EventArgs) Handles btnLAConsEstoque.Click
        mForms.cForms.openChildForm(fEstoque)
    End Sub

    Private Sub btnLPedidos_Click(sender As Object, e As EventArgs) Handles btnLPedidos.Click
        mForms.cForms.openChildForm(fPedidosForn)
    End Sub

    Private Sub btnLAConsPedidos_Click(sender As Object, e As EventArgs) Handles btnLAConsPedidos.Click
        mForms.cForms.openChildForm(fConsultaPedidos)
    End Sub

    Private Sub btnLAFaltas_Click(sender As Object, e As EventArgs) Handles btnLAFaltas.Click
        mForms.cForms.openChildForm(fProdutosFaltas)
    End Sub

    Private Sub btnLFornecedores_Click(sender As Object, e As EventArgs) Handles btnLFornecedores.Click
        ' Suppliers open the same fClientesCad form that the clients button opens.
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub btnLAConsEmissao_Click(sender As Object, e As EventArgs) Handles btnLAConsEmissao.Click
        mForms.cForms.openChildForm(fConsultaEmissao)
    End Sub

    Private Sub btnLNFe_Click(sender As Object, e As EventArgs) Handles btnLNFe.Click
        mForms.cForms.openChildForm(fEmissaoNFe)
    End Sub
End Class
