''' <summary>
''' Two button click handlers, each passing one fixed form to openChildForm to show it as a child.
''' </summary>
Public Class ml_Recargas
    ''' <summary>
    ''' The Handles clause binds this to btnLClientes, whatever the method is named.
    ''' </summary>
    Private Sub btnClientes_Click(sender As Object, e As EventArgs) Handles btnLClientes.Click
        mForms.cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub btnLRecargas_Click(sender As Object, e As EventArgs) Handles btnLRecargas.Click
        mForms.cForms.openChildForm(fRecargas)
    End Sub
End Class
