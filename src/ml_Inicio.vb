''' <summary>
''' Home menu whose button handlers each pass one of the application's forms to
''' mForms.cForms.openChildForm. All but the Veltatia handler use the one-argument call; that one
''' also passes fPrincipal.pnlBody and then calls the form's BuscaContaAPI. The class keeps no state
''' of its own.
''' </summary>
Public Class ml_Inicio
    Private Sub btnProdutos_Click(sender As Object, e As EventArgs) Handles btnProdutos.Click
        mForms.cForms.openChildForm(fProdutosCad)
    End Sub

    Private Sub btnClientes_Click(sender As Object, e As EventArgs) Handles btnClientes.Click
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub btnVeltatia_Click(sender As Object, e As EventArgs) Handles btnVeltatia.Click
        mForms.cForms.openChildForm(fBodyVeltatia, fPrincipal.pnlBody)
        ' Handles queued window messages, such as painting of the form just passed on, before
        ' BuscaContaAPI runs on this same UI thread.
        Application.DoEvents()
        fBodyVeltatia.BuscaContaAPI()
    End Sub

    Private Sub btnUser_Click(sender As Object, e As EventArgs) Handles btnUser.Click
        mForms.cForms.openChildForm(fUsuarios)
    End Sub

    Private Sub btnMConfig_Click(sender As Object, e As EventArgs) Handles btnMConfig.Click
        mForms.cForms.openChildForm(fConfig)
    End Sub

    Private Sub btnLMetas_Click(sender As Object, e As EventArgs) Handles btnLMetas.Click
        mForms.cForms.openChildForm(fVendaMeta)
    End Sub

    Private Sub btnATarefas_Click(sender As Object, e As EventArgs) Handles btnATarefas.Click
        mForms.cForms.openChildForm(fAtividades)
    End Sub

    ''' <summary>
    ''' "Vendas" under Consultas: the operations (sales) query, as ml_Vendas opens it.
    ''' </summary>
    Private Sub IconButton2_Click(sender As Object, e As EventArgs) Handles IconButton2.Click
        mForms.cForms.openChildForm(fConsultaOperacoes)
    End Sub
End Class
