''' <summary>
''' Menu panel whose buttons each pass one form to mForms.cForms.openChildForm; the handlers keep no
''' state of their own and can fire in any order, so how a form is shown is decided by that shared
''' call.
''' </summary>
Public Class ml_Caixa

    ''' <summary>
    ''' The Handles clause, not the method name, ties this to btnLClientes, so renaming the button
    ''' means updating Handles.
    ''' </summary>
    Private Sub btnClientes_Click(sender As Object, e As EventArgs) Handles btnLClientes.Click
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub btnLReceber_Click(sender As Object, e As EventArgs) Handles btnLReceber.Click
        mForms.cForms.openChildForm(fContasReceber)
    End Sub

    Private Sub btnLConsOperacoes_Click(sender As Object, e As EventArgs) Handles btnLConsOperacoes.Click
        mForms.cForms.openChildForm(fConsultaOperacoes)
    End Sub

    Private Sub btnLPagar_Click(sender As Object, e As EventArgs) Handles btnLPagar.Click
        mForms.cForms.openChildForm(fContasPagar)
    End Sub

    ''' <summary>
    ''' Bound to btnLConsCaixa through Handles, even though the method name differs.
    ''' </summary>
    Private Sub btnLCCaixa_Click(sender As Object, e As EventArgs) Handles btnLConsCaixa.Click
        mForms.cForms.openChildForm(fDemonstrativoCaixa)
    End Sub

    Private Sub btnLConsPgtos_Click(sender As Object, e As EventArgs) Handles btnLConsPgtos.Click
        mForms.cForms.openChildForm(fCaixaPagamentos)
    End Sub

    ''' <summary>
    ''' The "Receber" under Consultas, as in the finance menu.
    ''' </summary>
    Private Sub IconButton5_Click(sender As Object, e As EventArgs) Handles IconButton5.Click
        mForms.cForms.openChildForm(fConsultaReceber)
    End Sub

    Private Sub btnLNFe_Click(sender As Object, e As EventArgs) Handles btnLNFe.Click
        ' A new menu entry follows this same pattern: its own Sub with a Handles clause and one
        ' openChildForm call.
        mForms.cForms.openChildForm(fEmissaoNFe)
    End Sub
End Class
