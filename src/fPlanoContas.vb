''' <summary>
''' A borderless form for maintaining chart-of-accounts codes in the caixa_planocontas table. It
''' picks the web or local connection at Load, then runs a one-time setup, guarded by vLoad, on its
''' first activation. Typing or picking a code fills the description, the type combo and the fixed
''' flag from the database. Save writes these back onto the row FindRow returns and then calls
''' UpdateRow. Delete removes the code and every code that begins with it. lblFixo carries the Fixa
''' flag from the lookup to the save.
''' </summary>
Public Class fPlanoContas
    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
    Public vTabela As String = "caixa_planocontas"

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' The Static values hold the grab point between events. With no button pressed the point
        ' is recorded, and while dragging the form moves by the offset. For example, grabbed at
        ' X=10 and now at X=25, the form moves 15px right.
        Static eX, eY As Single
        If e.Button = MouseButtons.None Then eX = e.X : eY = e.Y Else Me.Left += (e.X - eX) : Me.Top += (e.Y - eY)
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        ' Separate Static values, so a drag on the panel never uses the grab point recorded on the
        ' label.
        Static eX2, eY2 As Single
        If e.Button = MouseButtons.None Then eX2 = e.X : eY2 = e.Y Else Me.Left += (e.X - eX2) : Me.Top += (e.Y - eY2)
    End Sub
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not (pnlMenuL.Visible)
    End Sub
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form sits a third of the way down the main form's free body height. For example, a
        ' 600px body and a 300px form give 100px below the title bar.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' If the form would pass the main form's right edge, it is pulled back to sit 4px inside
        ' it.
        If (Me.Left + Me.Width) > fPrincipal.Left + fPrincipal.Width Then Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4

        ' Every later query and update goes through vlADOCom, so this choice is made once per
        ' opening.
        If varServidorWebBool Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires on every focus return, so the connection is rechecked each time the form
        ' is reactivated.
        If Not vlADOCom.OpenBD("") Then MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso") : Me.Close()
        If Not vLoad Then Active_Load()
    End Sub
    Private Sub fMe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Enter moves focus like Tab, and Handled stops the key's default handling.
        If e.KeyChar = Chr(13) Then
            Dim ctrl As Control = CType(sender, Control) : ctrl.SelectNextControl(Me.ActiveControl, True, True, True, True) : e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Up arrow acts as Shift+Tab, except in the observation text and the contacts grid, where
        ' it keeps its normal role.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}") : e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub
    Private Sub Active_Load()
        Permissoes_Get()
        Permissoes_Acesso(True) : btnACadastro.PN_Checked = True
        Carrega_cboTipoC()
        If vgUsuario.Codigo = "000" Then btnExcluir.Enabled = True
        Limpa_Tela()
        vLoad = True
    End Sub

    Private Sub Limpa_Tela()
        cForms.Clear(Me)
        cboTipoC.SelectedIndex = 0
        lblFixo.Text = ""
    End Sub

    Private Sub Permissoes_Get()
    End Sub
    Private Sub Carrega_cboTipoC()
        cboTipoC.Items.Clear()
        ' Each value has two characters. The first is stored as TipoES and the second as
        ' TipoContaFC; lookups rebuild the value by appending "1".
        cCombobox.AddItem(cboTipoC, "(Ambos)", "A1")
        cCombobox.AddItem(cboTipoC, "Receita", "E1")
        cCombobox.AddItem(cboTipoC, "Despesa", "S1")
        cboTipoC.SelectedIndex = 0
    End Sub

    Private Sub Permissoes_Acesso(varSet As Boolean)
        If Not varSet Then Exit Sub
    End Sub

    Public Sub Procura_GrupoPai()
        lblGrupoPai.Text = ""
        If txtGrupoPai.Text = "" Then Exit Sub
        ' The code is normalized with cFormat.SubGrupo and written back before the search, so the
        ' box shows the form that is searched.
        txtGrupoPai.Text = cFormat.SubGrupo(txtGrupoPai.Text)
        Dim vlBusca As DataRow
        vlBusca = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtGrupoPai.Text) & "'")
        If Not vlADOCom.vIDNew And Not IsNothing(vlBusca) Then
            lblGrupoPai.Text = vlADOCom.vRow.Item("Descricao").ToString
        End If
    End Sub

    Public Sub Procura_GrupoFilho()
        Dim vlBusca As DataRow

        txtDescricao.Text = ""
        lblFixo.Text = ""
        ' The state is reset first, so an unknown or empty code leaves the form savable with no
        ' description and no fixed flag.
        btnGravar.Enabled = True

        If txtCodigo.Text = "" Then Exit Sub
        txtCodigo.Text = cFormat.SubGrupo(txtCodigo.Text)
        vlBusca = vlADOCom.FindRow(vTabela, "Codigo = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtCodigo.Text) & "'")
        If Not vlADOCom.vIDNew And Not IsNothing(vlBusca) Then
            txtDescricao.Text = vlADOCom.vRow.Item("Descricao").ToString
            ' The stored TipoES plus "1" matches a combo value. For example, "S" becomes "S1",
            ' which selects Despesa.
            cCombobox.SetIndex(cboTipoC, vlADOCom.vRow.Item("TipoES").ToString & "1", -1)

            ' Fixed accounts (Fixa = "1") cannot be saved again. Only user "000" keeps the delete
            ' button.
            If vlADOCom.vRow.Item("Fixa").ToString = "1" Then
                btnGravar.Enabled = False
                btnExcluir.Enabled = False
                If vgUsuario.Codigo = "000" Then btnExcluir.Enabled = True
            Else
                btnExcluir.Enabled = True
            End If
            lblFixo.Text = vlADOCom.vRow.Item("Fixa").ToString
        End If
    End Sub

    Private Sub txtGrupoPai_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoPai.TextChangeComplete
        Procura_GrupoPai()
    End Sub
    Private Sub txtCodigo_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigo.TextChangeComplete
        Procura_GrupoFilho()
    End Sub

    Private Sub btnFindGF_Click(sender As Object, e As EventArgs) Handles btnFindGF.Click
        ' The picker's chosen code is read before Dispose. Main and then this form are selected to
        ' restore activation, and the lookup runs explicitly.
        cForms.OpenModal(fPlanoContasCons)
        txtCodigo.Text = fPlanoContasCons.lblCodigo.Text
        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtCodigo.SetFocus()
        Procura_GrupoFilho()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Limpa_Tela()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        Dim vlBusca As DataRow

        If txtCodigo.Text = "" Then
            MsgBox("Digite um Código para o grupo")
            Exit Sub
        End If
        vlBusca = vlADOCom.FindRow(vTabela, "Codigo = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtCodigo.Text) & "'")
        vlBusca.Item("Codigo") = txtCodigo.Text
        vlBusca.Item("Descricao") = txtDescricao.Text
        ' The combo value is split. For example, "E1" stores TipoES "E" and TipoContaFC "1".
        vlBusca.Item("TipoES") = cFormat.Left(cCombobox.GetValue(cboTipoC), 1)
        vlBusca.Item("TipoContaFC") = cFormat.Rigth(cCombobox.GetValue(cboTipoC), 1)

        ' A new account, which has no lookup flag, is saved as not fixed.
        If lblFixo.Text = "" Then lblFixo.Text = "0"
        vlBusca.Item("Fixa") = lblFixo.Text

        vlADOCom.UpdateRow(Nothing)

        mPNAlert.ShowAlert("Contas gravada", mPNAlert.PNAlertType.Success, "")

        Limpa_Tela()
    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        Dim vlResp As MsgBoxResult
        If txtCodigo.Text = "" Then Exit Sub
        ' DefaultButton2 makes No the default answer.
        vlResp = MsgBox("Confirma excluir esta contas e subcontas : " & vbCrLf & txtDescricao.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")
        If vlResp = MsgBoxResult.No Then Exit Sub
        ' The log is always written through the local connection, before the delete runs.
        cUsuario.Grava_Log_Acessos(vgUsuario, vgEmpresaDados.CNPJ, Me.Text, "PlanoContas.Excluir", txtCodigo.Text, "Exc. de Plano de Contas - " & txtDescricao.Text, vgADOComLoc, "")
        ' The trailing % deletes every code that starts with these characters. For example, "12"
        ' removes "12" and "1201".
        vlADOCom.Comando_SQL("Delete from caixa_planocontas where Codigo like '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtCodigo.Text) & "%'", False)
        mPNAlert.ShowAlert("Contas excluídas", mPNAlert.PNAlertType.Error, "")
        Limpa_Tela()
    End Sub

End Class
