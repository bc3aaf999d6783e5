''' <summary>
''' Each of the seven Click handlers only passes one fixed form to mForms.cForms.openChildForm, so
''' the argument alone decides which form a button opens.
''' </summary>
Public Class ml_Financeiro

    ''' <summary>
    ''' The handlers share no state and can fire in any order; how a form is shown is left entirely
    ''' to openChildForm.
    ''' </summary>
    Private Sub btnClientes_Click(sender As Object, e As EventArgs) Handles btnClientes.Click
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub btnLReceber_Click(sender As Object, e As EventArgs) Handles btnLReceber.Click
        mForms.cForms.openChildForm(fContasReceber)
    End Sub

    Private Sub btnLConsReceber_Click(sender As Object, e As EventArgs) Handles btnLConsReceber.Click
        mForms.cForms.openChildForm(fConsultaReceber)
    End Sub

    Private Sub btnLPagar_Click(sender As Object, e As EventArgs) Handles btnLPagar.Click
        mForms.cForms.openChildForm(fContasPagar)
    End Sub

    Private Sub btnLCCaixa_Click(sender As Object, e As EventArgs) Handles btnLCCaixa.Click
        mForms.cForms.openChildForm(fDemonstrativoCaixa)
    End Sub

    Private Sub btnLConsPagar_Click(sender As Object, e As EventArgs) Handles btnLConsPagar.Click
        mForms.cForms.openChildForm(fConsultaPagar)
    End Sub

    ''' <summary>
    ''' A new button follows this same pattern: add a Handles clause and pass its form.
    ''' </summary>
    Private Sub btnLNFe_Click(sender As Object, e As EventArgs) Handles btnLNFe.Click
        mForms.cForms.openChildForm(fEmissaoNFe)
    End Sub
End Class
