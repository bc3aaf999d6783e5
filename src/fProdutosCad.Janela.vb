' Makes the product registration form draggable and toggles its side menu and drives its keyboard
' navigation. On activation it opens a data connection. On the first activation only, it also does
' one-time setup: it positions itself inside fPrincipal, hides tab headers, loads permissions,
' combo lists and config-driven fields, clears the screen and checks access. Enter and Up move
' focus forward and back, Esc triggers undo, and F1 opens the lookup matching the focused field.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports HtmlAgilityPack
Imports System.Math

Partial Public Class fProdutosCad
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' ci/cj hold the grab point for the title label and ck/cl for the title panel, since each
    ''' control reports e.X/e.Y relative to itself.
    ''' </summary>
    Private ci, cj, ck, cl As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button held it records where the cursor is. While dragging it shifts the form by
        ' the offset from that point: grabbed at X=40 and now at X=55 moves the form 15 pixels
        ' right.
        If e.Button = Windows.Forms.MouseButtons.None Then
            ci = e.X
            cj = e.Y
        Else
            Me.Left = Me.Left + (e.X - ci)
            Me.Top = Me.Top + (e.Y - cj)
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            ck = e.X
            cl = e.Y
        Else
            Me.Left = Me.Left + (e.X - ck)
            Me.Top = Me.Top + (e.Y - cl)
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

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The connection is chosen and opened on every activation, so a failed open closes the
        ' form even after setup.
        If mVariaveisG.varServidorWebBool = True Then vlADOCom = mVariaveisG.vgADOComWeb Else vlADOCom = mVariaveisG.vgADOComLoc
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If
        ' Activated fires each time the form regains focus, so vLoad limits this block to the
        ' first time.
        If vLoad = False Then
            vLoad = True
            ' Places the form below the main title, a third of the way into the free body space: a
            ' 600-high body and a 300-high form give 100.
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
            ' 1x1 item sizes collapse the tab headers, so pages change only through the form's own
            ' buttons.
            tabTopo.ItemSize = New Size(1, 1)
            tabAbas.ItemSize = New Size(1, 1)
            Application.DoEvents()
            Permissoes_Get()
            btnACadastro.PN_Checked = True
            If varServidorWebBool = True Then btnAEstoque.Visible = False
            If Config_VeltaTia2("Filizola-PathD", "", False, False) <> "" Then btnBalanca.Visible = True
            LblRecorrencia.Visible = CBool(Config_VeltaTia2("Produtos.Recorrencia", "0", False, False))
            txtRecorrencia.Visible = LblRecorrencia.Visible


            Carrega_cboTributacoes()
            Carrega_cboTipoItem()
            Limpa_Tela()


            If Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "ProdCad.Acessar", vgUsuario, vlADOCom) = False Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
                Exit Sub
            End If


            ' In compatibility mode fProdutosS21 opens instead and this form closes.
            If CBool(Config_VeltaTia2("Raldevel.Compativel", "0", False, False)) = True Then
                cForms.openChildForm(fProdutosS21)
                Me.Close()
            End If

        Else
            Application.DoEvents()
        End If
        ' With no product loaded, typing starts at the barcode field.
        If lblID.Text = "" And txtDescricao.Text = "" Then txtCodigoBarras.SetFocus()
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Leaving the key unhandled lets Enter reach txtObservacao itself.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub

            Dim ctrl As Control = CType(sender, Control)
            ctrl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then btnDesfazer.PerformClick()
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            ' Up is turned into Shift+Tab to step back through the tab order.
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        ' F1 picks the lookup button by the focused control's name; code and description share
        ' btnFind.
        If e.KeyCode = Keys.F1 Then 'F1
            If Me.ActiveControl.Name = "txtCodigoInterno" Then btnFind.PerformClick()
            If Me.ActiveControl.Name = "txtDescricao" Then btnFind.PerformClick()
            If Me.ActiveControl.Name = "txtGrupoInterno" Then btnFindGI.PerformClick()
            If Me.ActiveControl.Name = "txtFabricante" Then btnFindM.PerformClick()
            If Me.ActiveControl.Name = "txtNCM" Then btnFindNCM.PerformClick()
        End If
    End Sub

End Class
