''' <summary>
''' Three button click handlers each pass a default My.Forms instance (fOSAdd, fClientesCad or
''' fOSConsulta) to mForms.cForms.openChildForm, so repeated clicks reuse that instance unless it
''' has been disposed.
''' </summary>
Public Class ml_OS


    Private Sub btnLOSAdd_Click(sender As Object, e As EventArgs) Handles btnLOSAdd.Click
        mForms.cForms.openChildForm(My.Forms.fOSAdd)
    End Sub

    Private Sub btnClientes_Click_1(sender As Object, e As EventArgs) Handles btnClientes.Click
        mForms.cForms.openChildForm(My.Forms.fClientesCad)
    End Sub

    Private Sub btnLOSConsulta_Click(sender As Object, e As EventArgs) Handles btnLOSConsulta.Click
        mForms.cForms.openChildForm(My.Forms.fOSConsulta)
    End Sub
End Class
