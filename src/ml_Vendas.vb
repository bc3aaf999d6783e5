''' <summary>
''' Each button's Click handler passes one fixed form to mForms.cForms.openChildForm, so the class
''' keeps no state of its own and its handlers are independent of each other and of click order. How
''' a form is shown, placed or reused is decided by openChildForm, not here.
''' </summary>
Public Class ml_Vendas
    ''' <summary>
    ''' To add a menu entry, add a button and a handler of this same shape. Only the form argument
    ''' changes.
    ''' </summary>
    Private Sub btnClientes_Click(sender As Object, e As EventArgs) Handles btnClientes.Click
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub btnLReceber_Click(sender As Object, e As EventArgs) Handles btnLReceber.Click
        mForms.cForms.openChildForm(fContasReceber)
    End Sub

    Private Sub btnLOpInterna_Click(sender As Object, e As EventArgs) Handles btnLOpInterna.Click
        mForms.cForms.openChildForm(fOperacoesInt)
    End Sub


    Private Sub btnLConsReceber_Click(sender As Object, e As EventArgs) Handles btnLConsReceber.Click
        mForms.cForms.openChildForm(fConsultaReceber)
    End Sub

    Private Sub btnLConsPagar_Click(sender As Object, e As EventArgs) Handles btnLConsPagar.Click
        mForms.cForms.openChildForm(fConsultaPagar)
    End Sub

    Private Sub btnLConsOperacoes_Click(sender As Object, e As EventArgs) Handles btnLConsOperacoes.Click
        mForms.cForms.openChildForm(fConsultaOperacoes)
    End Sub

    Private Sub btnProdutos_Click(sender As Object, e As EventArgs) Handles btnProdutos.Click
        mForms.cForms.openChildForm(fProdutosCad)
    End Sub

    Private Sub btnLNFe_Click(sender As Object, e As EventArgs) Handles btnLNFe.Click
        mForms.cForms.openChildForm(fEmissaoNFe)
    End Sub

    Private Sub btnLPagar_Click(sender As Object, e As EventArgs) Handles btnLPagar.Click
        mForms.cForms.openChildForm(fContasPagar)
    End Sub

    ''' <summary>
    ''' The consultation forms are opened exactly like the registration forms, and nothing here
    ''' sets, filters or refreshes their contents before they are shown.
    ''' </summary>
    Private Sub btnLAConsEmissao_Click(sender As Object, e As EventArgs) Handles btnLAConsEmissao.Click
        mForms.cForms.openChildForm(fConsultaEmissao)
    End Sub
End Class
