' Runs a payables window that picks and opens the web or local data connection each time it is
' activated, and on first activation only places itself beside the main form, loads per-action
' permissions, fills the combo boxes and clears the fields. vlADOCom holds the chosen connection,
' and every lookup and query here uses it. Looking up a customer by code or CPF clears the screen,
' fills the customer fields from one row and then calls Procura_Contas. Three side-menu buttons
' switch tabs and share MenuCheck so that one button stays checked. Enter, Escape and Up arrow are
' handled at form level for field navigation and clearing.
Option Explicit On
Imports System.Math
Imports FontAwesome.Sharp

Partial Public Class fContasPagar
    Inherits System.Windows.Forms.Form

    Private Sub lblTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' Static keeps the grab point between events. While no button is down it records the
        ' pointer position, and while a button is held the form moves by the offset from that
        ' point. Example: grabbed at X=50 and moved to X=58, so Left grows by 8. Because the label
        ' moves with the form, the grab point stays valid.
        Static xA As Single
        Static yA As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            xA = e.X
            yA = e.Y
        Else
            Me.Left = Me.Left + (e.X - xA)
            Me.Top = Me.Top + (e.Y - yA)
        End If

    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        ' Same drag logic for the panel, with its own statics, so grabbing the label and grabbing
        ' the panel never share a stale grab point.
        Static xA2 As Single
        Static yA2 As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            xA2 = e.X
            yA2 = e.Y
        Else
            Me.Left = Me.Left + (e.X - xA2)
            Me.Top = Me.Top + (e.Y - yA2)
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

        ' The connection is chosen and opened on every activation, not only the first, so later
        ' activations pick up the current value of varServidorWebBool.
        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

        ' Conecta com o banco de dados
        If vlADOCom.OpenBD("") = False Then
            ' On a failed open the form closes before vLoad is set, so none of the one-time setup
            ' runs.
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' vLoad limits the setup block to the first activation. Later activations only pump
        ' pending messages.
        If vLoad = False Then
            vLoad = True
            'Inicializando posição e tamanho do Form
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

            Call cForms.DrawBoderAddPnl(Me.pnlBody, Color.Silver)
            ' Lets the border drawing show before the permission queries run.
            System.Windows.Forms.Application.DoEvents()

            ' Popula permissionamento para ser usado neste Form
            Call Permissoes_Get()

            btnAIncluir.PN_Checked = True
            ' The plan-code column's visibility comes from the CtasPag.CodPC setting, with "1"
            ' passed as the default argument.
            grdContasEd.Columns("colEdCodPC").Visible = Config_VeltaTia2("CtasPag.CodPC", "1", False, False)

            ' Carrega formas de pagamento
            Call Carrega_cboFormaCobranca()
            Call Carrega_cboPagamento()

            ' Inicializa campos
            Call Limpa_Tela()
            txtCodigoCliente.SetFocus()

            ' Verifica se Usuário tem acesso
            If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "CtasPag.Acessar", vgUsuario, vlADOCom) = False Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
            End If
        Else
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves focus to the next tab-order control, wrapping around. txtObservacao is
        ' exempt so it can receive line breaks. Ctl is the form itself because the handler is
        ' attached to Me.
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Pula para o próximo compo
            If Me.ActiveControl.Name = "txtObservacao" Then
                ' Prevenção para não pular de linha no campo observações..
            Else
                Dim Ctl As Control
                Ctl = DirectCast(sender, Control)
                Ctl.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.Handled = True
            End If
        End If

        ' Escape has the same effect as clicking the clear button.
        If e.KeyChar = Chr(Keys.Escape) Then btnLimpar.PerformClick()
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Atalho TAB + SHIFT - Para voltar campo
        If e.KeyCode = Keys.Up And Me.ActiveControl.Name <> "txtObservacao" Then
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then

        End If

    End Sub
    Private Sub Permissoes_Get()
        ' Each action is checked separately, passing the company CNPJ, the form title text, a key
        ' string for the action, the user and the current connection. The results stay in
        ' cPermissoes for the other handlers.
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Incluir", vgUsuario, vlADOCom)
        cPermissoes.AlterarDocumento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Documento.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarVencimento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Vencimento.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarValor = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Valor.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarFormaPagamento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.FormaPgt.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarPlanoContas = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.PlanoContas.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarCentroCusto = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.CentroCusto.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarObservacao = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Observacao.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarDataPagamento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.DataPgt.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarCaixaLiquidar = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.CaixaLiquidar.Alterar", vgUsuario, vlADOCom)

        cPermissoes.Excluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Excluir", vgUsuario, vlADOCom)
        cPermissoes.Liquidar = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Liquidar", vgUsuario, vlADOCom)
        cPermissoes.AcessarHistorico = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Historico.Acessar", vgUsuario, vlADOCom)
        cPermissoes.DesfazerPagamento = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Pagamento.Desfazer", vgUsuario, vlADOCom)
    End Sub
    Private Sub Permissoes_Acesso(ByVal varSet As Boolean)

        ' Verifica permissão de exibir informação
        If varSet = False Then
            ' Only the False branch acts: btnGravar is enabled exactly when the Incluir permission
            ' was granted.
            If cPermissoes.Incluir = False Then btnGravar.Enabled = False Else btnGravar.Enabled = True

        Else
            ' Configura liberação do que poder ser Alterado também
        End If
    End Sub
    Public Sub Carrega_cboFormaCobranca()
        ' Preenche combobox com as contas bancárias do caixa
        Dim varSQL As String
        ' Loads only active collection types whose tipoRP contains P and whose TipoCP contains C,
        ' sorted by description.
        varSQL = "Select * from TipoCobranca where ativo = '1' and tipoRP like '%P%' and TipoCP like '%C%' Order by Descricao"

        Dim vlDataTable As DataTable = vlADOCom.FillTable(varSQL)

        ' Grava informação nas combobox
        cboFormaCobranca.Items.Clear()
        ' The "(Indefinida)" entry with value "-" goes first, so index 0 always means no
        ' collection type chosen.
        cCombobox.AddItem(cboFormaCobranca, "(Indefinida)", "-")
        cCombobox.Fill(cboFormaCobranca, vlDataTable, "Codigo", "Descricao")
        cboFormaCobranca.SelectedIndex = 0
    End Sub
    Public Sub Carrega_cboPagamento()
        cboPagamento.Items.Clear()

        ' Three fixed payment options. Limpa_Tela reselects "Dinheiro" by its text.
        Call cCombobox.AddItem(cboPagamento, "Dinheiro", "Din")
        Call cCombobox.AddItem(cboPagamento, "PIX", "Pix")
        Call cCombobox.AddItem(cboPagamento, "Dep. Bancário", "Dep")

        cboPagamento.SelectedIndex = 0
    End Sub
    Private Sub Limpa_Tela()
        ' After the generic clear, the combo boxes go back to their first or default entry.
        ' cboFormaCobranca is guarded because it can be empty if Limpa_Tela ever runs before it is
        ' loaded.
        Call cForms.Clear(Me)

        cboPrazo.SelectedIndex = 0
        If cboFormaCobranca.Items.Count > 0 Then cboFormaCobranca.SelectedIndex = 0
        Call cCombobox.SetIndex(cboPagamento, "Dinheiro", -1)

        Permissoes_Acesso(False)


    End Sub
    ' --------------------------------------------------------------------------------------------------------------------------------------
    Private Sub MenuCheck(ByRef sender As Object)
        ' All three menu buttons are unchecked and then the sender is checked through late
        ' binding, so the sender must expose PN_Checked. Passing Nothing leaves all of them
        ' unchecked.
        btnAIncluir.PN_Checked = False
        btnAEditar.PN_Checked = False
        btnALiquidar.PN_Checked = False

        If IsNothing(sender) = False Then sender.PN_Checked = True
    End Sub
    Private Sub btnAIncluir_Click(sender As Object, e As EventArgs) Handles btnAIncluir.Click
        tabAbas.SelectedTab = TabPage1

        MenuCheck(sender)
    End Sub
    Private Sub btnAEditar_Click(sender As Object, e As EventArgs) Handles btnAEditar.Click
        Call MostraContas(sender)
    End Sub
    Public Sub MostraContas(ByVal sender As Object)
        ' Shows the edit tab with the list page. When btnLiquidar is disabled the accounts are
        ' queried again, otherwise the existing rows are only repainted.
        tabAbas.SelectedTab = TabPage2
        tabEdicao.SelectedTab = TabPage4

        MenuCheck(sender)

        ' Re-enables the filters that the liquidation view locks, but keeps their current checked
        ' state.
        chkCAbertas.Enabled = True
        chkCPagas.Enabled = True

        If btnLiquidar.Enabled = False Then
            Call Procura_Contas()
        Else
            Call Pinta_grdContasEd()
        End If
    End Sub
    Private Sub btnALiquidar_Click(sender As Object, e As EventArgs) Handles btnALiquidar.Click
        tabAbas.SelectedTab = TabPage2
        tabEdicao.SelectedTab = TabPage3

        MenuCheck(sender)

        ' The liquidation view forces the list to open accounts only and locks both filters so
        ' this cannot be changed here.
        chkCAbertas.Checked = True
        chkCPagas.Checked = False
        chkCAbertas.Enabled = False
        chkCPagas.Enabled = False

        If btnLiquidar.Enabled = False Then
            Call Procura_Contas()
        Else
            Call Pinta_grdContasEd()
        End If

        ' The cash register and payment date are editable only with their permissions. Focus still
        ' goes to txtCaixa, even when it is disabled.
        txtCaixa.Enabled = cPermissoes.AlterarCaixaLiquidar
        btnFindCaixa.Enabled = cPermissoes.AlterarCaixaLiquidar

        txtCaixa.SetFocus()

        dtpPagamento.Enabled = cPermissoes.AlterarDataPagamento
    End Sub
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        cForms.OpenModal(fConsultaClientes)
        ' The code is copied only when the lookup returned one, so cancelling keeps the current
        ' code. Procura_ClienteId runs either way and exits early if the code did not change.
        If fConsultaClientes.lblCodigo.Text <> "" Then txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        fPrincipal.Select()
        Me.Select()

        Call Procura_ClienteId()
    End Sub
    Public Sub Procura_ClienteId()

        ' The code is normalized with Digito6 before it is compared with TextAnterior. An
        ' unchanged code skips the clear and the reload.
        txtCodigoCliente.Text = cFormat.Digito6(txtCodigoCliente.Text)
        If txtCodigoCliente.Text = txtCodigoCliente.TextAnterior Then Exit Sub

        Dim vlCod As String = txtCodigoCliente.Text

        ' Limpa_Tela also clears the code field, so the code is saved first and restored
        ' afterwards.
        Call Limpa_Tela()

        txtCodigoCliente.Text = vlCod

        Dim vlRow As DataRow = vlADOCom.FindRow("clientes", "Codigo = '" & Replace(txtCodigoCliente.Text, "'", "''") & "'")
        ' vIDNew marks that no row was found. The screen then stays cleared, holding only the
        ' typed code.
        If vlADOCom.vIDNew Then Exit Sub

        lblID.Text = vlRow("Id")
        txtCodigoCliente.Text = vlRow("Codigo")
        txtCPF.Text = vlRow("CPF").ToString
        lblCliente.Text = vlRow("Nome").ToString

        ' Accounts load only after lblID and the customer fields are filled.
        Call Procura_Contas()

        System.Windows.Forms.Application.DoEvents()

        Call cFormat.Format_CPFCNPJ(txtCPF, True)
    End Sub
    Public Sub Procura_ClienteCPF()
        ' Runs only for a valid CPF/CNPJ while no customer is loaded. It then hands the found code
        ' to Procura_ClienteId, which clears and reloads everything.
        If cFormat.Confere_CPF_CNPJ(txtCPF.Text) = False Then Exit Sub
        If lblID.Text <> "" Then Exit Sub

        Call cFormat.Format_CPFCNPJ(txtCPF, True)

        Dim vlRow As DataRow = vlADOCom.FindRow("clientes", "CPF = '" & Replace(txtCPF.Text, "'", "''") & "'")
        If vlADOCom.vIDNew Then Exit Sub

        If lblID.Text = vlRow("Id").ToString Then Exit Sub

        lblID.Text = vlRow("Id")
        txtCodigoCliente.Text = vlRow("Codigo")

        Call Procura_ClienteId()
    End Sub
    Public Sub Procura_PlanoContas()

        ' As with the customer code, an unchanged normalized code skips the query and keeps the
        ' current description.
        txtPlanoContas.Text = cFormat.SubGrupo(txtPlanoContas.Text)
        If txtPlanoContas.Text = txtPlanoContas.TextAnterior Then Exit Sub

        lblPlanoContas.Text = ""

        Dim vlRow As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & Replace(txtPlanoContas.Text, "'", "''") & "'")
        If vlADOCom.vIDNew Then Exit Sub

        lblPlanoContas.Text = vlRow("Descricao").ToString

    End Sub
    Private Sub Procura_CentroCusto()
        ' There is no TextAnterior check here, so every call queries again and blanks the label
        ' before the lookup.
        txtCentroCusto.Text = cFormat.SubGrupo(txtCentroCusto.Text)

        lblCentroCusto.Text = ""

        Dim vlRow As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & Replace(txtCentroCusto.Text, "'", "''") & "'")
        If vlADOCom.vIDNew Then Exit Sub

        lblCentroCusto.Text = vlRow("Descricao").ToString

    End Sub
    Private Sub Procura_CaixaInc()
        txtCaixaInc.Text = cFormat.SubGrupo(txtCaixaInc.Text)

        lblCaixaInc.Text = ""

        ' Matches registers belonging to the current store or marked '*' for all stores. Quotes in
        ' the typed code are doubled before it goes into the filter.
        Dim vlRow As DataRow = vlADOCom.FindRow("caixas", "(CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') and CodigoCaixa = '" & Replace(txtCaixaInc.Text, "'", "''") & "'")
        If vlADOCom.vIDNew Then Exit Sub

        lblCaixaInc.Text = vlRow("Descricao").ToString
    End Sub
    Public Sub Procura_Caixa()
        txtCaixa.Text = cFormat.SubGrupo(txtCaixa.Text)

        lblCaixa.Text = ""

        ' Same lookup as Procura_CaixaInc, but for the liquidation cash field.
        Dim vlRow As DataRow = vlADOCom.FindRow("caixas", "(CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') and CodigoCaixa = '" & Replace(txtCaixa.Text, "'", "''") & "'")
        If vlADOCom.vIDNew Then Exit Sub

        lblCaixa.Text = vlRow("Descricao").ToString
    End Sub
    Private Sub btnLimpar_Click(sender As Object, e As EventArgs) Handles btnLimpar.Click
        Call Limpa_Tela()
        txtCodigoCliente.SetFocus()
    End Sub
    Private Sub btnGerar_Click(sender As Object, e As EventArgs) Handles btnGerar.Click
        Call CalculaParcelas()
    End Sub
    Private Sub CalculaValorParcelado()
        lblTotalParcelado.Text = "0"

        ' Sums the value column across all rows and skips cells whose displayed text is not
        ' numeric. Multiplying the label text by 1 coerces it to a number through late binding.
        ' Example: 100 and 50.5 give 150.5, which Moeda then formats.
        For i As Integer = 0 To grdContasInc.Rows.Count - 1
            If IsNumeric(grdContasInc.Rows(i).Cells("cValor").FormattedValue) Then
                lblTotalParcelado.Text = lblTotalParcelado.Text * 1 + grdContasInc.Rows(i).Cells("cValor").FormattedValue
            End If
        Next

        lblTotalParcelado.Text = cFormat.Moeda(lblTotalParcelado.Text, "", -1)

    End Sub
    Private Sub grdContasInc_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdContasInc.CellBeginEdit

        Dim varCols As Integer = e.ColumnIndex.ToString * 1
        Dim varName As String = sender.Columns(varCols).Name
        Dim varLinha As Integer = sender.CurrentRow.Index

        ' Saves the cell's displayed value before editing in varValorAnteriorCell, reading the row
        ' from the grid's CurrentRow.
        varValorAnteriorCell = sender.Rows(varLinha).Cells(e.ColumnIndex).FormattedValue

    End Sub
End Class
