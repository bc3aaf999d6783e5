' Recolors two option checkboxes whenever they toggle, dark green when checked and dim gray when
' cleared, so the text color shows each setting's state.
Partial Public Class fConfig
    Inherits System.Windows.Forms.Form

    Private Sub chkEstoqueComprometido_CheckedChanged(sender As Object, e As EventArgs) Handles chkEstoqueComprometido.CheckedChanged

        ' Sender is typed Object, so Checked and ForeColor are resolved by late binding at run
        ' time.
        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If

    End Sub

    Private Sub chkVendaBtnSalvar_CheckedChanged(sender As Object, e As EventArgs) Handles chkVendaBtnSalvar.CheckedChanged

        If sender.Checked = True Then
            sender.ForeColor = Color.DarkGreen
        Else
            sender.ForeColor = Color.DimGray
        End If

    End Sub

End Class
