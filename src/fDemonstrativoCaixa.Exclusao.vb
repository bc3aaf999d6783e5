' Holds the lookup, picker, exclusion and report handlers of the cash statement form. When a code
' field finishes changing, a Procura_ routine normalises it, queries one row through vlADOCom and
' treats vIDNew being True after FindRow as no match. The picker buttons configure a shared modal
' search form, copy its chosen code back and dispose it. btnExcluir soft-deletes statement rows by
' prefixing their CodigoCaixa with "Exc-", updates the linked account for CR-/CP- references,
' posts reversing cash payments and then reloads the grid.
Partial Public Class fDemonstrativoCaixa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes text fit inside a single-quoted SQL literal: Nothing becomes an empty string, each
    ''' backslash is doubled and each quote is doubled, so O'Brien becomes O''Brien and a\b becomes
    ''' a\\b. Every query in this file routes user or grid values through it.
    ''' </summary>
    Private Function SQLTexto(vTexto As String) As String
        Return If(vTexto, "").Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs only for a CPF/CNPJ that passes Confere_CPF_CNPJ and only while no client is loaded,
    ''' because a non-empty lblID means a client is already chosen.
    ''' </summary>
    Sub Procura_ClienteCPF()

        If (Confere_CPF_CNPJ(txtCPF.Text) = False) Then
            Exit Sub
        End If

        If lblID.Text <> "" Then
            Exit Sub
        End If

        ' The query below uses the text as left by Format_CPFCNPJ, so the match depends on the CPF
        ' being stored in that same format.
        Call Format_CPFCNPJ(txtCPF, True)

        Dim vReg As DataRow
        vReg = vlADOCom.FindRow("clientes", "CPF = '" & SQLTexto(txtCPF.Text) & "'")

        If vlADOCom.vIDNew = True Then
            Exit Sub
        End If

        If lblID.Text = vReg("Id").ToString Then
            Exit Sub
        End If

        ' Only the Id and Codigo are copied here; Procura_ClienteId fills the remaining client
        ' fields from them.
        lblID.Text = vReg("Id")
        txtCodigoCliente.Text = vReg("Codigo")

        Call Procura_ClienteId()

    End Sub

    Private Sub btnFindPCAdd_Click(sender As Object, e As EventArgs) Handles btnFindPCAdd.Click
        ' A non-empty lblCodigo on the picker after it closes means a row was chosen; cancelling
        ' leaves the current code untouched.
        mForms.cForms.OpenModal(fPlanoContasCons)

        If fPlanoContasCons.lblCodigo.Text <> "" Then
            txtPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
            lblPlanoContasAdd.Text = fPlanoContasCons.lblDescricao.Text
        End If

        fPlanoContasCons.Dispose()

        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFindCCAdd_Click(sender As Object, e As EventArgs) Handles btnFindCCAdd.Click
        ' pGeral is disposed after each use, so its columns, title, table, search field and filter
        ' are set up again on every click before OpenModal.
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        mForms.cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            txtCentroCusto.Text = pGeral.lblCodigo.Text
            lblCentroCustoAdd.Text = pGeral.lblDescricao.Text
        End If

        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFindCxAdd_Click(sender As Object, e As EventArgs) Handles btnFindCxAdd.Click
        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        ' The filter begins with " and" because it is appended to the picker's own condition; it
        ' admits caixas of the current store plus those whose CodigoLoja is '*', matching the rule
        ' used in Procura_CaixaAdd.
        pGeral.vWhere = " and (CodigoLoja = '" & SQLTexto(vgEmpresaCodigo) & "' or CodigoLoja = '*') "
        mForms.cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            txtCaixaAdd.Text = pGeral.lblCodigo.Text
            lblCaixaAdd.Text = pGeral.lblDescricao.Text
        End If

        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub cboTipoES_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTipoES.SelectedIndexChanged
        ' Index 0 is shown as Receita in green and any other index as Despesa in red; the label
        ' copies the value box colour so both stay in step.
        If cboTipoES.SelectedIndex = 0 Then
            txtValorAdd.ForeColor = Color.DarkGreen
            lblTipoES.Text = "Receita"
        Else
            txtValorAdd.ForeColor = Color.Firebrick
            lblTipoES.Text = "Despesa"
        End If
        lblTipoES.ForeColor = txtValorAdd.ForeColor
    End Sub

    Private Sub txtCaixaAdd_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixaAdd.TextChangeComplete
        Call Procura_CaixaAdd()
    End Sub

    Private Sub Procura_CaixaAdd()
        '----Caixa
        txtCaixaAdd.Text = SubGrupo(txtCaixaAdd.Text)
        ' The description is cleared before the lookup, so an unknown code leaves the label blank
        ' instead of showing the previous caixa.
        lblCaixaAdd.Text = ""

        Dim vReg As DataRow
        vReg = vlADOCom.FindRow("caixas", "(CodigoLoja = '" & SQLTexto(vgEmpresaCodigo) & "' or CodigoLoja = '*') and CodigoCaixa = '" & SQLTexto(txtCaixaAdd.Text) & "'")

        If vlADOCom.vIDNew = True Then
            Exit Sub
        End If

        lblCaixaAdd.Text = vReg("Descricao").ToString

    End Sub

    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_ClienteId()
    End Sub

    Private Sub txtCPF_Load(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Procura_ClienteCPF()
    End Sub

    Private Sub txtPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtPlanoContas.TextChangeComplete
        Procura_PlanoContasAdd()
    End Sub

    Sub Procura_PlanoContasAdd()
        txtPlanoContas.Text = SubGrupo(txtPlanoContas.Text)
        ' Unlike the other lookups, this one stops when the normalised code equals TextAnterior,
        ' so an unchanged code keeps its current description without a query.
        If (txtPlanoContas.Text = txtPlanoContas.TextAnterior) Then Exit Sub
        lblPlanoContasAdd.Text = ""

        Dim vReg As DataRow
        vReg = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & SQLTexto(txtPlanoContas.Text) & "'")

        If vlADOCom.vIDNew = True Then
            Exit Sub
        End If

        lblPlanoContasAdd.Text = vReg("Descricao").ToString

    End Sub

    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCustoAdd()
    End Sub

    Private Sub Procura_CentroCustoAdd()

        txtCentroCusto.Text = SubGrupo(txtCentroCusto.Text)
        lblCentroCustoAdd.Text = ""

        Dim vReg As DataRow
        vReg = vlADOCom.FindRow("centrocusto", "Codigo = '" & SQLTexto(txtCentroCusto.Text) & "'")


        If vlADOCom.vIDNew = True Then
            Exit Sub
        End If

        lblCentroCustoAdd.Text = vReg("Descricao").ToString

    End Sub


    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
    End Sub


    Private Sub btnAbaPC_Click(sender As Object, e As EventArgs) Handles btnAbaPC.Click
        ' An empty grdPC means the totals have not been loaded yet, so the first click runs the
        ' query; later clicks only switch tabs.
        If (grdPC.Rows.Count = 0) Then
            Call Pesquisa_TotPlanoContas()
        Else
            tabAbas.SelectedTab = TabPage1
            tabDem.SelectedTab = TabPage7
        End If

    End Sub

    Private Sub chkOcultaSemValor_CheckedChanged(sender As Object, e As EventArgs) Handles chkOcultaSemValor.CheckedChanged
        Pinta_grdPC()
    End Sub

    Private Sub txtCaixa_KeyPressEnter(sender As Object, e As EventArgs) Handles txtCaixa.KeyPressEnter
        ' Dispatches on the sender's name so each caixa field fills its own description and
        ' balance labels; only the origin and destination fields pass a store label, txtCaixa
        ' passes Nothing.
        Select Case sender.Name
            Case txtCaixa.Name
                Procura_Caixa(txtCaixa, lblCaixa, LblSaldoCx, False, Nothing)
            Case txtCaixaOrig.Name
                Procura_Caixa(txtCaixaOrig, lblCaixaOrig, lblSaldoCaixOrig, False, lblLojaOrigem)
            Case txtCaixaDest.Name
                Procura_Caixa(txtCaixaDest, lblCaixaDest, lblSaldoCaixDest, False, lblLojaDestino)
        End Select
    End Sub

    Private Sub txtCaixa_LostFocus2(sender As Object, e As EventArgs) Handles txtCaixa.LostFocus2
        Select Case sender.Name
            Case txtCaixa.Name
                Procura_Caixa(txtCaixa, lblCaixa, LblSaldoCx, False, Nothing)
            Case txtCaixaOrig.Name
                Procura_Caixa(txtCaixaOrig, lblCaixaOrig, lblSaldoCaixOrig, False, lblLojaOrigem)
            Case txtCaixaDest.Name
                Procura_Caixa(txtCaixaDest, lblCaixaDest, lblSaldoCaixDest, False, lblLojaDestino)
        End Select
    End Sub

    Private Sub btnACentroCusto_Click(sender As Object, e As EventArgs) Handles btnACentroCusto.Click
        ' Opens the generic simple register form pointed at the centrocusto table as a child form,
        ' not modally.
        Dim vForm = New fCadastroSimples()

        vForm.vTabela = "centrocusto"
        vForm.lblTitulo.Text = "Centro de Custo"

        mForms.cForms.openChildForm(vForm)
    End Sub

    Private Sub btnDetalhar_Click(sender As Object, e As EventArgs) Handles btnDetalhar.Click
        If IsNothing(grdPC.CurrentRow) Then Exit Sub

        ' Copies the selected plan-of-accounts row into the detail filter fields, then
        ' Pesquisa_DemCaixa reloads the statement for that account.
        txtCodigoPC.Text = grdPC.CurrentRow.Cells.Item("colPCCodigo").FormattedValue
        lblPlanoContas.Text = grdPC.CurrentRow.Cells.Item("colPCDescricao").FormattedValue

        Call Pesquisa_DemCaixa()
    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        If IsNothing(grdCaixa.CurrentRow) Then Exit Sub

        Dim vId As String = grdCaixa.CurrentRow.Cells.Item("colIdEd").FormattedValue

        Dim vCheck As Boolean = False
        Dim vIdReferencia As String = ""


        Dim vReg As DataRow
        vReg = vlADOCom.FindRow("caixa_demonstrativo", "Id = '" & SQLTexto(vId) & "'")

        ' Exclusion is allowed only when the row is found and its Id_Referencia starts with TF-,
        ' CR- or CP-, or equals CD-Add; any other reference, or a failed lookup, ends in the
        ' Negado alert.
        If Not (IsNothing(vReg)) And Not vlADOCom.vIDNew Then

            vIdReferencia = vReg("Id_Referencia").ToString

            If cFormat.Left(vIdReferencia, 3) = "TF-" Then
                vCheck = True
            End If

            If cFormat.Left(vIdReferencia, 3) = "CR-" Or cFormat.Left(vIdReferencia, 3) = "CP-" Then
                vCheck = True
            End If

            If vIdReferencia = "CD-Add" Then
                vCheck = True
            End If

        End If

        If vCheck = False Then
            mPNAlert.ShowAlert("Negado", mPNAlert.PNAlertType.Error, "Este lançamento não permite exclusão.")
            Exit Sub
        End If

        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        Dim vMessageDialog As MsgBoxResult = MsgBox("Confirma excluir este lançamento : " & grdCaixa.CurrentRow.Cells.Item("colValor").FormattedValue & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")
        If vMessageDialog = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim vSQL As String

        'excluindo do demonstrativo
        If vIdReferencia = "CD-Add" Then
            ' Rows are never removed: prefixing the caixa code turns CX01 into Exc-CX01, so the
            ' row no longer matches its caixa.
            vSQL = "Update caixa_demonstrativo Set CodigoCaixa = Concat('Exc-', CodigoCaixa) Where Id = '" & SQLTexto(vId) & "'"
            vlADOCom.Comando_SQL(vSQL, False)
        End If

        'Transferências
        If cFormat.Left(vIdReferencia, 3) = "TF-" Then
            ' For transfers, every row that shares the same Id_Referencia is marked, not only the
            ' selected one.
            vSQL = "Update caixa_demonstrativo Set CodigoCaixa = Concat('Exc-', CodigoCaixa) Where Id_Referencia = '" & SQLTexto(vIdReferencia) & "'"
            vlADOCom.Comando_SQL(vSQL, False)
        End If

        'Contas a receber / pagar
        If cFormat.Left(vIdReferencia, 3) = "CR-" Or cFormat.Left(vIdReferencia, 3) = "CP-" Then
            vSQL = "Update caixa_demonstrativo Set CodigoCaixa = Concat('Exc-', CodigoCaixa) Where Id = '" & SQLTexto(vId) & "'"
            vlADOCom.Comando_SQL(vSQL, False)

            Dim vConta As New cContasRP.Conta
            ' Mid from position 4 drops the three-character prefix, so CP-123 gives account Id
            ' 123, which Grava_Conta saves with Situacao "80".
            vConta.Id = Mid(vIdReferencia, 4, 999)
            vConta.Situacao = "80"
            Call cContasRP.Grava_Conta(vConta, vlADOCom)
        End If

        Dim vCanc As DataTable
        ' Runs for every allowed reference type: each 'Din' payment with this reference gets a
        ' reversing payment posted through LancaPagamento.
        vCanc = vlADOCom.FillTable("pagamentos", "Id_Referencia = '" & SQLTexto(vIdReferencia) & "' and CodigoPagamento = 'Din' ")
        For i As Integer = 0 To vCanc.Rows.Count - 1
            Dim vPagto As New cCaixa.Pagamento
            vPagto.OrigemPagamento = "Exclusão demonstrativo de caixa"
            vPagto.DataMovimento = vCanc.Rows(i)("DataMovimento").ToString
            vPagto.Complemento = vCanc.Rows(i)("Complemento").ToString
            ' Direction is swapped. An E payment of 50 is reposted as S with Valor 50, and an S
            ' payment of 50 is reposted as E with Valor -50.
            If vCanc.Rows(i)("TipoES").ToString = "E" Then vPagto.TipoES = "S" : vPagto.Valor = vCanc.Rows(i)("Valor").ToString
            If vCanc.Rows(i)("TipoES").ToString = "S" Then vPagto.TipoES = "E" : vPagto.Valor = vCanc.Rows(i)("Valor").ToString * -1
            vPagto.CodigoCaixa = vCanc.Rows(i)("Caixa").ToString
            vPagto.CodigoPagamento = vCanc.Rows(i)("CodigoPagamento").ToString
            vPagto.DescricaoPagamento = vCanc.Rows(i)("DescricaoPagamento").ToString
            cCaixa.LancaPagamento(vPagto, vlADOCom)
        Next

        ' The grid is reloaded after the updates, and btnRecalcular is shown, as it also is when
        ' chkExclusoes is toggled.
        Call Pesquisa_DemCaixa()

        btnRecalcular.Visible = True

        mPNAlert.ShowAlert("Lançamento excluído", mPNAlert.PNAlertType.Success, "")
    End Sub

    Private Sub txtCodigoPC_LostFocus2(sender As Object, e As EventArgs) Handles txtCodigoPC.LostFocus2
        Procura_PlanoContas()
    End Sub

    Private Sub chkExclusoes_CheckedChanged(sender As Object, e As EventArgs) Handles chkExclusoes.CheckedChanged
        btnRecalcular.Visible = True
    End Sub

    Private Sub grdCaixa_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdCaixa.CellContentDoubleClick
        If IsNothing(sender.CurrentRow) Then Exit Sub

        Dim vLinha As Integer = sender.CurrentRow.Index

        Dim vIdReferencia As String = sender.Rows(vLinha).Cells("colIdReferencia").FormattedValue

        ' Contains matches CP- anywhere in the reference, unlike the prefix test in btnExcluir.
        ' The payables form is opened first so its fields exist before the participant is loaded
        ' and only paid accounts are listed.
        If vIdReferencia.Contains("CP-") Then
            Call mForms.cForms.openChildForm(fContasPagar)
            fContasPagar.txtCodigoCliente.Text = sender.Rows(vLinha).Cells("colParticipanteId").FormattedValue
            Call fContasPagar.Procura_ClienteId()
            fContasPagar.chkCAbertas.Checked = False
            fContasPagar.chkCPagas.Checked = True
            Call fContasPagar.MostraContas(Nothing)
        End If

    End Sub

    Private Sub btnImprimirPC_Click(sender As Object, e As EventArgs) Handles btnImprimirPC.Click
        Dim vPDF As New cPDF

        ' The report takes this form's fields as JSON plus every grdPC row as a table, merges them
        ' into the HTML template under Relatorios\Caixa, then opens the generated PDF.
        vPDF.JSonObj = mForms.cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(mForms.cForms.GridviewToDataTable(grdPC, -1))
        vPDF.Imprime_HTML(App_Path() & "\Relatorios\Caixa\PDF3-ResumoContas.html")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)

    End Sub

End Class
