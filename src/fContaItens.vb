''' <summary>
''' A borderless window that is dragged by its title bar and that tallies XML files in a folder tree
''' chosen by the user. The load handler picks the web or local database object, and each activation
''' reopens the connection before the one-time setup runs. The process button zeroes the counters
''' and calls the recursive scan, which updates the form-level counters and the company label as it
''' walks the tree. The totals are shown once the scan returns.
''' </summary>
Public Class fContaItens

    Dim vLoad As Boolean = False

    Dim vlADOCom As cBancoDados

    Dim varQtdXml As Integer = 0
    Dim varQtdTotProdutos As Integer = 0
    Dim varQtdProdutosCB As Integer = 0

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' The Static values keep the grab point between events: it is recorded while no button is
        ' held, and during a drag the window moves by the offset from it.
        Static posX, posY As Single

        If e.Button = Windows.Forms.MouseButtons.None Then
            posX = e.X : posY = e.Y
        Else
            Me.Left = Me.Left + (e.X - posX)
            Me.Top = Me.Top + (e.Y - posY)
        End If
    End Sub

    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static posX, posY As Single

        If e.Button = Windows.Forms.MouseButtons.None Then
            posX = e.X : posY = e.Y
        Else
            Me.Left = Me.Left + (e.X - posX)
            Me.Top = Me.Top + (e.Y - posY)
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This places the window a third of the way down the main form's free body area. For
        ' example, Top 100, title height 40, body height 600 and form height 300 give 100 + 40 +
        ' 100 = 240.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires on every activation, so the connection is checked each time. If it
        ' fails, the alert is shown and the form closes.
        If Not vlADOCom.OpenBD("") Then
            ShowAlert("Problema na conexão com o servidor.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
        End If

        ' vLoad makes the setup run only on the first activation.
        If Not vLoad Then Active_Load()
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' Enter inside txtCPF is left for that control to handle.
            If Me.ActiveControl.Name = "txtCPF" Then
                Exit Sub
            End If

            Dim c As Control = sender

            c.SelectNextControl(ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = ChrW(27) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub

            ' Up arrow moves focus back as Shift+Tab does, except in the two controls above.
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
        End If

    End Sub

    Private Sub Active_Load()
        Call Limpa_Tela()

        vLoad = True
    End Sub

    Private Sub Limpa_Tela()

        ' On the first call from Active_Load, vLoad is still False, so the controls are cleared
        ' only on later calls.
        If vLoad Then
            Call cForms.Clear(Me)
        End If

    End Sub

    Private Sub LeiaTodosXML(varPath As String)
        Dim dirs() As String
        Try
            ' A folder that cannot be read is skipped along with its whole subtree, including its
            ' own XML files.
            dirs = System.IO.Directory.GetDirectories(varPath)
        Catch ex As UnauthorizedAccessException
            Exit Sub
        End Try

        Dim DirName As String = ""
        Dim dInfo As IO.DirectoryInfo

        Dim fileNames As IO.FileInfo()
        Dim fileName As IO.FileInfo

        For Each d As String In dirs
            ' This takes the text after the last backslash, which is the folder's own name.
            DirName = Mid(d, InStrRev(d, "\") + 1, 999)

            If cFormat.Somente_Numero(DirName, "").Length = 14 Then
                lblEmpresas.Text = lblEmpresas.Text * 1 + 1
            End If

            ' Folders whose names have six digits are entered only if the name contains the
            ' literal 202011.
            If cFormat.Somente_Numero(DirName, "").Length = 6 Then
                If InStr(DirName, "202011") = 0 Then
                    GoTo Proximo
                End If
            End If

            ' Subfolders are scanned depth-first, before this folder's own files.
            LeiaTodosXML(d)
Proximo:
        Next

        dInfo = New IO.DirectoryInfo(varPath)

        fileNames = dInfo.GetFiles("*.xml")

        Dim wNFe As NFe_VeltaTia

        For Each fileName In fileNames
            wNFe = New NFe_VeltaTia
            ' Only files that LeiaXML accepts add to the counters, and each accepted file adds one
            ' per product.
            If wNFe.LeiaXML(fileName.FullName) Then
                varQtdXml += 1

                For wProduto = 0 To wNFe.NFeProdutos.Count - 1
                    varQtdTotProdutos += 1
                Next
            End If

            lblStatus.Text = fileName.Name
            ' DoEvents lets the status label repaint and the window respond during a long scan.
            Application.DoEvents()
        Next
    End Sub

    Private Sub btnProcessa_Click(sender As Object, e As EventArgs) Handles btnProcessa.Click
        Dim oFolder As New FolderBrowserDialog

        oFolder.Description = "Selecione a pasta que contém os xml."

        If oFolder.ShowDialog() = DialogResult.OK Then
            ' The counters are form fields, so they are zeroed here before each run.
            varQtdXml = 0
            varQtdTotProdutos = 0
            varQtdProdutosCB = 0
            lblEmpresas.Text = "0"
            Call LeiaTodosXML(oFolder.SelectedPath)

            LblQtdXml.Text = varQtdXml
            LblQtdTotProd.Text = varQtdTotProdutos
            LblQtdProdCB.Text = varQtdProdutosCB

            ShowAlert("Sucesso", mPNAlert.PNAlertType.Success, "")
        End If
    End Sub

End Class
