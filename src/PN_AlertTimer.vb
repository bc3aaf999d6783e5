''' <summary>
''' Shows an alert form that closes itself: the count in lblTempo drops by one on each Timer1 tick,
''' and the form closes once the count reaches zero or below. Active_Load runs only on the first
''' activation, guarded by vLoad. It hides a title left empty or set to "Titulo", and it sets the
''' count to 3 when lblTempo is not numeric, so the tick's parse has a number. The title label and
''' panel let the user drag the form, and Enter and Up move focus forward and back.
''' </summary>
Public Class PN_AlertTimer
    ''' <summary>
    ''' Active_Load sets this so it runs once, not each time the form is activated again.
    ''' </summary>
    Dim vLoad As Boolean = False
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulof.MouseMove
        Static ay As Single
        Static ax As Single
        With Me
            ' With no button held, the grab point is remembered; while dragging, the form moves by
            ' the offset from it, e.g. grabbed at X=10 and now at X=25 shifts Left by 15.
            If e.Button = Windows.Forms.MouseButtons.None Then
                ax = e.X
                ay = e.Y
            Else
                .Left += (e.X - ax)
                .Top += (e.Y - ay)
            End If
        End With


    End Sub
    ''' <summary>
    ''' Same drag logic as the label handler, but with its own static grab point.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static ay As Single
        Static ax As Single
        With Me
            If e.Button = Windows.Forms.MouseButtons.None Then
                ax = e.X
                ay = e.Y
            Else
                .Left += (e.X - ax)
                .Top += (e.Y - ay)
            End If
        End With
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If vLoad = False Then Active_Load()
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        'Enter = next
        If e.KeyChar = ChrW(Keys.Enter) Then
            Dim controlActive As Control = DirectCast(sender, Control)
            ' Moves focus forward from the active control and wraps after the last one; Handled
            ' keeps the Enter key from reaching the control.
            controlActive.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If


        'esc
        If e.KeyChar = ChrW(Keys.Escape) Then
        End If

    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Up Then
            ' In these two controls, Up keeps its own meaning inside the control instead of acting
            ' as Shift+Tab.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then

        End If
    End Sub


    Private Sub Active_Load()
        If lblTitulo.Text = "" Or lblTitulo.Text = "Titulo" Then lblTitulo.Visible = False
        If IsNumeric(lblTempo.Text) = False Then lblTempo.Text = "3"
        vLoad = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The label holds the remaining count: "3" becomes "2", "1", then "0", and the form closes
        ' on that tick.
        lblTempo.Text = CDbl(lblTempo.Text) * 1 - 1
        If CDbl(lblTempo.Text) <= 0 Then Me.Close()
    End Sub
End Class
