''' <summary>
''' A slide-in notification form that stacks up from the bottom-right corner of the primary screen's
''' working area. showAlert claims a free slot named alert1 to alert10 by looking the name up in
''' Application.OpenForms, places the form in that slot, styles it by type, shows it and starts
''' Timer1. The shared action field then drives Timer1_Tick: start fades in and slides left, wait
''' holds, and close fades out and closes the form, which frees its slot name. Clicking picClose
''' jumps straight to close.
''' </summary>
Public Class PN_Alert
    Public Enum enmType
        Success
        Warning
        [Error]
        Info
    End Enum

    Enum enmAction
        wait
        start
        close
    End Enum

    ''' <summary>
    ''' Current phase of Timer1_Tick; x is the left edge the fade-in slides toward, y the slot's top
    ''' edge.
    ''' </summary>
    Dim action As enmAction
    Dim x, y As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Select Case action
            Case enmAction.wait
                ' This tick only arms the pause: the next tick comes 5000 ms later and starts
                ' closing.
                Timer1.Interval = 5000
                action = enmAction.close
            Case enmAction.start

                Timer1.Interval = 1
                Me.Opacity += 0.1
                ' x is set to working width - Width - 5 and the start edge is 15 px right of the
                ' work area's edge, so the form moves one pixel per tick for 20 ticks.
                If x < Me.Location.X Then
                    Me.Left = Me.Left - 1
                Else
                    If Me.Opacity = 1 Then
                        action = enmAction.wait
                    End If
                End If

            Case enmAction.close
                Timer1.Interval = 1
                ' About ten ticks take opacity to zero, while the form drifts 3 px left per tick.
                Me.Opacity -= 0.1
                Me.Left = Me.Left - 3
                If Me.Opacity = 0 Then
                    Me.Close()
                End If
        End Select
    End Sub

    Private Sub pictureBox2_Click(sender As Object, e As EventArgs) Handles picClose.Click
        Timer1.Interval = 1
        action = enmAction.close
    End Sub


    Public Sub showAlert(msg As String, type As enmType, Optional varComplemento As String = "")
        Dim i As Integer
        Dim frmColection As PN_Alert
        Me.Opacity = 0
        Me.StartPosition = FormStartPosition.Manual

        If varComplemento <> "" Then
            Me.Height = 120
        End If

        ' The loop runs from 10 down to 1, so the last free slot the form is given is the lowest
        ' free number.
        For i = 10 To 1 Step -1
            Dim alertName As String = "alert" + i.ToString
            frmColection = CType(Application.OpenForms(alertName), PN_Alert)

            If IsNothing(frmColection) Then
                Me.Name = alertName
                x = Screen.PrimaryScreen.WorkingArea.Width - Me.Width + 15
                ' For example, with Height 120 and i = 2, the top edge is 250 px above the bottom
                ' of the work area.
                y = Screen.PrimaryScreen.WorkingArea.Height - Me.Height * i - 5 * i

                Me.Location = New Point(x, y)

            End If

            x = Screen.PrimaryScreen.WorkingArea.Width - Me.Width - 5

            Select Case type

                Case enmType.Success
                    picTipo.Image = picSuccess.Image
                    Me.BackColor = Color.SeaGreen
                Case enmType.Error
                    picTipo.Image = picError.Image
                    Me.BackColor = Color.DarkRed
                Case enmType.Info
                    picTipo.Image = picInfo.Image
                    Me.BackColor = Color.RoyalBlue
                Case enmType.Warning
                    picTipo.Image = picWarning.Image
                    Me.BackColor = Color.DarkOrange
            End Select
            lblMsg.Text = msg
            lblComplemento.Text = varComplemento

            If IsNothing(frmColection) Then
                Me.Show()
                Me.TopMost = True
                Me.Select()
                Me.action = enmAction.start
                Me.Timer1.Interval = 1
                Me.Timer1.Start()
            End If

        Next

    End Sub
End Class
