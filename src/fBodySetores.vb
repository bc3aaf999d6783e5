''' <summary>
''' Each sector button loads a menu into the main form's left menu panel and that sector's body into
''' its body panel, then shows the fixed side menu in place of the toggle button.
''' </summary>
Public Class fBodySetores

    Private Sub btnFinanceiro_Click(sender As Object, e As EventArgs) Handles btnFinanceiro.Click
        mForms.cForms.openChildForm(ml_Financeiro, fPrincipal.pnlMenuL)
        mForms.cForms.openChildForm(fBodyFinanceiro, fPrincipal.pnlBody)
        ' Once the financial sector opens, the fixed side menu replaces the toggle.
        fPrincipal.pnlMenuLFixo.Visible = True
        fPrincipal.btnMenuH.Visible = False
    End Sub

    Private Sub btnAdministrativo_Click(sender As Object, e As EventArgs) Handles btnAdministrativo.Click
        ' The administrative sector reuses the start menu rather than a menu of its own, unlike
        ' the financial button.
        mForms.cForms.openChildForm(ml_Inicio, fPrincipal.pnlMenuL)
        mForms.cForms.openChildForm(fBodyAdministrativo, fPrincipal.pnlBody)
        fPrincipal.pnlMenuLFixo.Visible = True
        fPrincipal.btnMenuH.Visible = False
    End Sub

End Class
