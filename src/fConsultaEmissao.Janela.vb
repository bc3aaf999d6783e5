' Handles the window behaviour of a consultation form: dragging it by its title label or panel,
' showing and hiding the side menu panel, closing, and moving focus with Enter. On load it is
' placed inside fPrincipal and given a web or local connection, which each activation opens before
' calling Active_Load.
Partial Public Class fConsultaEmissao
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Grab points recorded while no button is held: ez/fa for the label, fb/fc for the panel.
    ''' </summary>
    Private ez, fa, fb, fc As Integer

#Region "Movimentação do form"
    ''' <summary>
    ''' Moving with a button pressed shifts the form by the cursor's distance from the grab point;
    ''' grabbed at X=50 and now at X=58, the form moves 8 pixels right.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            ez = e.X
            fa = e.Y
        Else
            Me.Left += e.X - ez
            Me.Top += e.Y - fa
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            fb = e.X
            fc = e.Y
        Else
            Me.Left += e.X - fb
            Me.Top += e.Y - fc
        End If
    End Sub
#End Region

#Region "Botões"
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
#End Region

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sits one third down the spare body height: a body of 600 and a form of 300 give 100
        ' pixels below the title bar.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        If Me.Left + Me.Width > fPrincipal.Left + fPrincipal.Width Then Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs on every activation, and a failed connection closes the form before Active_Load.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then Active_Load()
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves focus to the next tab stop, wrapping around, and is marked handled.
        If e.KeyChar = Chr(13) Then '--- Enter
            Dim ctrl As Control = CType(sender, Control)
            ctrl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = Chr(27) Then '--- Esc
        End If
    End Sub
End Class
