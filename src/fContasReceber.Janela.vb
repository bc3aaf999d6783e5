' Accounts-receivable window that adds installments on one tab and edits or settles existing
' accounts on another, with a side menu that can be shown or hidden. The first activation picks
' the web or local connection, reads the user's rights, loads the billing types and clears the
' screen; later activations only pump pending messages. Customer lookup by code or CPF fills the
' customer labels and then loads that customer's accounts. Vendor, chart-of-accounts and
' cost-center lookups each normalize the typed code, skip when it equals TextAnterior, and fill a
' description label. Each lookup calls vlADOCom.FindRow and returns early when vlADOCom.vIDNew is
' set afterward.
Imports MySql.Data.MySqlClient

Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the title label drag the window: while no button is down, the static pair keeps the
    ''' cursor position inside the label as an anchor; with a button held, the form moves by the
    ''' offset from it. For example, anchor (10,5) and cursor (15,8) move the form 5 right and 3
    ''' down.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static aX As Single, aY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            aX = e.X
            aY = e.Y
        Else
            Me.Left += e.X - aX
            Me.Top += e.Y - aY
        End If
    End Sub
    ''' <summary>
    ''' Same dragging for the title panel, whose static anchor is kept apart from the label's.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static aX As Single, aY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            aX = e.X
            aY = e.Y
        Else
            Me.Left += e.X - aX
            Me.Top += e.Y - aY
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

    '/////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The connection is chosen and opened again on every activation; if it fails to open, a
        ' message is shown and the window closes before any setup.
        If varServidorWebBool Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
        If Not vlADOCom.OpenBD("") Then MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso") : Me.Close() : Exit Sub
        ' vLoad limits positioning and setup to the first activation.
        If Not vLoad Then
            vLoad = True
            ' Places the window below the main title bar, a third of the way into the spare body
            ' height: a 600 body, a 300 form and a 40 title put it 140 below fPrincipal.Top.
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
            cForms.DrawBoderAddPnl(pnlBody, Color.Silver)
            ' Rights must be read before Limpa_Tela, which enables btnGravar from
            ' cPermissoes.Incluir.
            Permissoes_Get()
            Permissoes_Acesso(True)
            btnAIncluir.PN_Checked = True
            ' Config flags go through CBool; with the defaults the print button stays hidden and
            ' the chart-code column shows.
            btnImprimir.Visible = CBool(Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False))
            grdContasEd.Columns("colEdCodPC").Visible = CBool(Config_VeltaTia2("CtasRec.CodPC", "1", False, False))
            ' The combo has to be filled before Limpa_Tela sets its SelectedIndex to 0.
            Carrega_cboFormaCobranca()
            Limpa_Tela()
            txtCodigoCliente.SetFocus()
            Application.DoEvents()
            ' The access check runs after setup, so the screen is already loaded when a user
            ' without access gets the alert and the close.
            If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Acessar", vgUsuario, vlADOCom) Then mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "") : Me.Close()
            ' The accrual column is shown only when the fine and interest percentages add up to
            ' more than zero.
            If varMultaPerc + varJurosPerc > 0 Then grdContasEd.Columns("colEdAcrescimo").Visible = True
        Else
            Application.DoEvents()
        End If
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves to the next tab stop, wrapping around, except in txtObservacao, where it is
        ' left to the control.
        If (e.KeyChar = ChrW(Keys.Enter)) Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            Dim NewControl As Control = CType(sender, Control)
            NewControl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        ' Escape clears the screen through the same path as the Clear button.
        If e.KeyChar = ChrW(Keys.Escape) Then
            btnLimpar.PerformClick()
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow sends Shift+Tab to step back one control, except in txtObservacao.
        If e.KeyCode = Windows.Forms.Keys.Up And Me.ActiveControl.Name <> "txtObservacao" Then My.Computer.Keyboard.SendKeys("+{TAB}") : e.Handled = True
        If e.KeyCode = Windows.Forms.Keys.F1 Then
        End If
    End Sub
    '-------------------------------------------------------------------------------------------
    Sub Carrega_cboFormaCobranca()
        Dim vSQL As String, vDtb As DataTable
        ' Only active billing types whose tipoRP contains R, ordered by description.
        vSQL = "Select * from TipoCobranca where ativo = '1' and tipoRP like '%R%' " &
            "Order by Descricao"
        vDtb = vlADOCom.FillTable(vSQL)
        ' The placeholder goes in first with value "-", so index 0 always means undefined.
        cCombobox.AddItem(cboFormaCobranca, "(Indefinida)", "-")
        cCombobox.Fill(cboFormaCobranca, vDtb, "Codigo", "Descricao")
    End Sub
    Private Sub Permissoes_Get()
        ' Each right is checked on its own, keyed by company CNPJ, window title, right name and
        ' current user.
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Incluir", vgUsuario, vlADOCom)
        cPermissoes.AlterarDocumento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Documento.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarVencimento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Vencimento.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarValor = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Valor.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarTipoCobranca = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.TipoCob.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarPlanoContas = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.PlanoContas.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarCentroCusto = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.CentroCusto.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarObservacao = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Observacao.Alterar", vgUsuario, vlADOCom)
        cPermissoes.Excluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Excluir", vgUsuario, vlADOCom)
        cPermissoes.Liquidar = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Liquidar", vgUsuario, vlADOCom)
        cPermissoes.DesfazerPagamento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Pagamento.Desfazer", vgUsuario, vlADOCom)
    End Sub
    Private Sub Permissoes_Acesso(varSet As Boolean)
        If Not varSet Then Exit Sub
    End Sub
#Region "Form"
    Private Sub Limpa_Tela()
        ' Clears the fields, resets both combos to their first item and enables saving by
        ' permission; the default cash register is loaded only when lblCaixa is empty after
        ' clearing.
        cForms.Clear(Me)
        cboPrazo.SelectedIndex = 0
        cboFormaCobranca.SelectedIndex = 0
        btnGravar.Enabled = cPermissoes.Incluir
        If lblCaixa.Text = "" Then
            txtCaixa.Text = CStr(Config_VeltaTia2("CaixaPDV.CxPadrao", "001", True, False))
            Procura_Caixa()
        End If
    End Sub
#End Region
    Private Sub btnAIncluir_Click(sender As Object, e As EventArgs) Handles btnAIncluir.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnAEditar_Click(sender As Object, e As EventArgs) Handles btnAEditar.Click
        MostraContas(sender)
    End Sub
    Sub MostraContas(ByRef sender As Object)
        ' Shows the edit tab and re-enables the filters; with btnLiquidar disabled the accounts
        ' are reloaded from the database, otherwise the grid is only repainted.
        tabAbas.SelectedTab = TabPage2
        tabEdicao.SelectedTab = TabPage4
        MenuCheck(sender)
        chkCAbertas.Enabled = True
        chkCPagas.Enabled = True
        If Not btnLiquidar.Enabled Then
            Procura_Contas()
        Else
            Pinta_grdContasEd()
        End If
    End Sub
    Private Sub MenuCheck(ByRef sender As Object)
        btnAIncluir.PN_Checked = False
        btnAEditar.PN_Checked = False
        btnALiquidar.PN_Checked = False
        If Not IsNothing(sender) Then
            ' Late-bound, so sender must expose PN_Checked; passing Nothing leaves every menu
            ' button unchecked.
            sender.PN_Checked = True
        End If
    End Sub
    Private Sub btnALiquidar_Click(sender As Object, e As EventArgs) Handles btnALiquidar.Click
        tabAbas.SelectedTab = TabPage2
        tabEdicao.SelectedTab = TabPage3
        ' The settle view forces the open-accounts filter and locks both checkboxes.
        chkCAbertas.Checked = True
        chkCPagas.Checked = False
        chkCAbertas.Enabled = False
        chkCPagas.Enabled = False
        If Not btnLiquidar.Enabled Then
            Procura_Contas()
        Else
            Pinta_grdContasEd()
        End If
        If lblCaixa.Text = "" Then
            txtCaixa.Text = CStr(Config_VeltaTia2("CaixaPDV.CxPadrao", "001", True, False))
            Procura_Caixa()
        End If
        txtCaixa.SetFocus()
    End Sub
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        cForms.OpenModal(My.Forms.fConsultaClientes)
        ' The code is copied only when the search form returns one; the lookup then runs either
        ' way.
        If My.Forms.fConsultaClientes.lblCodigo.Text <> "" Then txtCodigoCliente.Text = My.Forms.fConsultaClientes.lblCodigo.Text
        My.Forms.fPrincipal.Select()
        Me.Select()
        Procura_ClienteId()
    End Sub
    Sub Procura_ClienteId()
        ' An unchanged, non-empty code stops here; an empty code always goes on to clear the
        ' screen.
        txtCodigoCliente.Text = cFormat.Digito6(txtCodigoCliente.Text)
        If txtCodigoCliente.Text = txtCodigoCliente.TextAnterior And txtCodigoCliente.Text <> "" Then Exit Sub
        Dim vVar As String
        ' Kept because Limpa_Tela clears the code box.
        vVar = txtCodigoCliente.Text
        Limpa_Tela()
        txtCodigoCliente.Text = vVar
        Dim vRow As DataRow
        vRow = vlADOCom.FindRow("clientes", "Codigo = '" & MySqlHelper.EscapeString(txtCodigoCliente.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        ' Customer fields are filled before Procura_Contas, which loads that customer's accounts.
        lblID.Text = vRow("Id")
        txtCodigoCliente.Text = vRow("Codigo")
        txtCPF.Text = vRow("CPF").ToString
        lblCliente.Text = vRow("Nome").ToString
        lblTelefone.Text = vRow("Telefone").ToString
        Procura_Contas()
        Application.DoEvents()
        cFormat.Format_CPFCNPJ(txtCPF, True)
    End Sub
    Sub Procura_ClienteCPF()
        ' Runs only for a valid CPF/CNPJ and while no customer is loaded; the text is formatted
        ' before the query, so the search uses the formatted form.
        If Not cFormat.Confere_CPF_CNPJ(txtCPF.Text) Then Exit Sub
        If lblID.Text <> "" Then Exit Sub
        Dim vRow As DataRow
        cFormat.Format_CPFCNPJ(txtCPF, True)
        vRow = vlADOCom.FindRow("clientes", "CPF = '" & MySqlHelper.EscapeString(txtCPF.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        ' After setting the code, the full load is handed to Procura_ClienteId.
        If lblID.Text = vRow("Id").ToString Then Exit Sub
        lblID.Text = vRow("Id")
        txtCodigoCliente.Text = vRow("Codigo")
        Procura_ClienteId()
    End Sub
    Sub Procura_Vendedor()
        txtVendedor.Text = cFormat.Digito3(txtVendedor.Text)
        If txtVendedor.Text = txtVendedor.TextAnterior Then Exit Sub
        ' Cleared first so a code not found leaves the label empty.
        lblVendedor.Text = ""
        Dim vRow As DataRow
        ' Only active users flagged as vendors match.
        vRow = vlADOCom.FindRow("usuarios", "Codigo = '" & MySqlHelper.EscapeString(txtVendedor.Text) & "' and Ativo = '1' and Vendedor = '1' ")
        If vlADOCom.vIDNew Then Exit Sub
        lblVendedor.Text = vRow("Nome").ToString
    End Sub
    Sub Procura_PlanoContas()
        ' Normalized by SubGrupo before the unchanged check and the query.
        txtPlanoContas.Text = cFormat.SubGrupo(txtPlanoContas.Text)
        If txtPlanoContas.Text = txtPlanoContas.TextAnterior Then Exit Sub
        lblPlanoContas.Text = ""
        Dim vRow As DataRow
        vRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & MySqlHelper.EscapeString(txtPlanoContas.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        lblPlanoContas.Text = vRow("Descricao").ToString
    End Sub
    Private Sub Procura_CentroCusto()
        ' Same pattern as the chart-of-accounts lookup, against the centrocusto table.
        txtCentroCusto.Text = cFormat.SubGrupo(txtCentroCusto.Text)
        If txtCentroCusto.Text = txtCentroCusto.TextAnterior Then Exit Sub
        lblCentroCusto.Text = ""
        Dim vRow As DataRow
        vRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & MySqlHelper.EscapeString(txtCentroCusto.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        lblCentroCusto.Text = vRow("Descricao").ToString
    End Sub
    Private Sub btnLimpar_Click(sender As Object, e As EventArgs) Handles btnLimpar.Click
        Limpa_Tela()
        txtCodigoCliente.SetFocus()
    End Sub
    Private Sub btnGerar_Click(sender As Object, e As EventArgs) Handles btnGerar.Click
        CalculaParcelas()
    End Sub
    Private Sub CalculaValorParcelado()
        Dim x As Integer
        ' The label serves as accumulator; multiplying by 1 turns its text into a number before
        ' each add. Rows of 100 and 50.5 give 150.5, which Moeda then formats; cells that are not
        ' numeric are skipped.
        lblTotalParcelado.Text = "0"
        For x = 0 To grdContasInc.Rows.Count - 1
            If IsNumeric(grdContasInc.Rows(x).Cells("cValor").FormattedValue) Then
                lblTotalParcelado.Text = lblTotalParcelado.Text * 1 + grdContasInc.Rows(x).Cells("cValor").FormattedValue
            End If
        Next
        lblTotalParcelado.Text = cFormat.Moeda(lblTotalParcelado.Text, "", -1)
    End Sub
    Private Sub grdContasInc_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdContasInc.CellBeginEdit
        ' Stores the cell's formatted value before editing starts, so the old value can still be
        ' read once the edit ends.
        Dim vCol As Integer = CDbl(e.ColumnIndex.ToString * 1)
        Dim vName As String = sender.Columns(vCol).Name
        Dim vRowI As Integer = sender.CurrentRow.Index
        With Me
            .varValorAnteriorCell = sender.Rows(vRowI).Cells(e.ColumnIndex).FormattedValue
        End With
    End Sub
End Class
