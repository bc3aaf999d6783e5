Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Net.Http
Imports Newtonsoft.Json.Linq

Partial Public Class fClientesCad
    Inherits System.Windows.Forms.Form
    Private gr, gs, gt, gu As Integer

    ''' <summary>
    ''' Drags the window by its title label. While no button is down, the cursor's position inside
    ''' the label is stored. Once a button is held, the form shifts by how far the cursor has moved
    ''' from that stored point, which keeps the grab point under the cursor. Example: stored X is 40
    ''' and the cursor is reported at 46, so Left grows by 6.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            'identifica se o mouse nao foi clicado (button status = none)
            gr = e.X 'coordenada X do mouse
            gs = e.Y 'coordenada Y do mouse
        Else
            'seleciona a os ativos do Form04 (Menu, titulo, botao fechar)
            Me.Left = Me.Left + (e.X - gr)
            ' The stored values are left untouched while dragging. Moving the form also moves the
            ' label, so the next event reports the cursor near the stored point again. Refreshing
            ' the stored point here would reduce the offset to zero and the window would stop
            ' following.
            Me.Top = Me.Top + (e.Y - gs)
        End If
    End Sub

    ''' <summary>
    ''' Same drag for the title panel. e.X and e.Y are relative to the control raising the event, so
    ''' this handler keeps and uses its own stored pair instead of the label's.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            'identifica se o mouse nao foi clicado (button status = none)
            gt = e.X 'coordenada X do mouse
            gu = e.Y 'coordenada Y do mouse
        Else
            'seleciona a os ativos do Form04 (Menu, titulo, botao fechar)
            Me.Left = Me.Left + (e.X - gt)
            Me.Top = Me.Top + (e.Y - gu)
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        'acao p/ esconder/mostrar menu lateral
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    ''' <summary>
    ''' Close goes through the form's closing events, so a FormClosing handler can still cancel it.
    ''' </summary>
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

End Class
