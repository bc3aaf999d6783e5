' Settles receivable accounts from the form's edit grid, and handles that grid's lookups and
' per-cell edit rules. btnLiquidar_Click checks the cash register, the payment date and the
' selection. When the configuration enables it, the payment first goes through the fPagamentos
' dialog. Each selected open row (situation "00") is then written as paid ("90"), and either a
' cash movement is posted per row or the dialog's payment forms are recorded once at the end; the
' list is then reloaded through Procura_Contas. The lookup methods fill a code cell and a
' description cell on the current row, either from a modal search form or from a direct query that
' tries the exact code first and then a partial description match. grdContasEd_CellBeginEdit
' blocks edits by permission and for paid rows, and stores the cell's previous value in
' varValorAnteriorCell.
Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    Private Sub btnLiquidar_Click(sender As Object, e As EventArgs) Handles btnLiquidar.Click
        ' Both the pending-authorization check for "B3" and the settle permission must pass before
        ' anything is validated or written.
        If Not mSistema.cAuth_VerificaPendencias("B3") Then Exit Sub
        If Not cPermissoes.Liquidar Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If

        Dim varResp As MsgBoxResult
        Dim varMFP As Boolean

        ' An empty lblCaixa means no cash register was resolved from txtCaixa, and every later
        ' write uses txtCaixa.Text as the destination register.
        If lblCaixa.Text = "" Then
            MsgBox("Selecione o caixa destino do pagamento.", vbInformation, "Aviso")
            txtCaixa.SetFocus()
            Exit Sub
        End If

        If dtpPagamento.Value > Date.Now Then
            MsgBox("Data para pagamento inválida.", vbInformation, "Aviso")
            Exit Sub
        End If

        ' The 30-day confirmation runs before the 90-day limit. A date 45 days back asks for
        ' confirmation and then passes, while a date 100 days back asks for confirmation and is
        ' then rejected anyway.
        If dtpPagamento.Value < Date.Now.AddDays(-30) Then
            varResp = MsgBox("Data de pagamento com mais de 30 dias atrás." & vbNewLine & "Confirma pagamento ?",
                             vbQuestion + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmação")
            If varResp = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        If dtpPagamento.Value < Date.Now.AddDays(-90) Then
            MsgBox("Limite retroativo excedido (90 dias).", vbInformation, "Aviso")
            Exit Sub
        End If

        ' The total uses only the original value column of the selected open rows. Discounts and
        ' increases are left out, so the confirmation shows the amount before adjustments.
        Dim varSel As Integer = 0, varValorLiquidar As Double = 0

        ' This filter matches the one in the writing loop below, so the count shown to the user
        ' equals the number of accounts written. Checked rows in any situation other than "00" are
        ' ignored.
        For i = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(i).Cells("csel").FormattedValue = True And grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then
                varSel += 1
                ' Multiplying by 1 turns the formatted cell text into a number through late
                ' binding.
                varValorLiquidar += grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1
            End If
        Next

        'Confirma Pagamento
        If varSel > 0 Then
            varResp = MsgBox("Confirma o pagamento de " & varSel & " conta(s)," & vbNewLine &
                             "no valor original de R$ " & cFormat.Moeda(varValorLiquidar, "", -1) & " ?",
                             vbQuestion + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmação de pagamento")
            If varResp = MsgBoxResult.No Then
                Exit Sub
            End If
        Else
            ' With no selected open row, the method ends without any message.
            Exit Sub
        End If

        ' The setting defaults to "1", so the payment dialog route is taken unless the setting
        ' turns it off.
        varMFP = CBool(Config_VeltaTia2("CtasRec.PagamentoMFP", "1", False, False))

        'Pagamento MFP
        If varMFP Then
            ' The dialog is closed and then filled with the batch totals, date and customer data
            ' before it is shown modally.
            fPagamentos.Close()
            fPagamentos.vCaixa = txtCaixa.Text  'caixa de origem / destino (ContasRec)
            fPagamentos.lblTipoES.Text = "E"
            fPagamentos.lblValorBruto.Text = varValorLiquidar
            ' The discount passed to the dialog is the original total minus the adjusted total.
            ' For example, 300.00 original with lblTotLiquidar at 280.00 gives 20.00, and the
            ' result is negative when increases outweigh discounts.
            fPagamentos.txtDescontoRS.Text = cFormat.Moeda(varValorLiquidar - lblTotLiquidar.Text, "", -1)

            fPagamentos.lblDataPgto.Text = cFormat.Data(dtpPagamento.Value)
            fPagamentos.lblValorLiquido.Text = lblTotLiquidar.Text
            fPagamentos.lblValorReceber.Text = lblTotLiquidar.Text

            'Parceiro
            fPagamentos.txtCodigoCliente.Text = txtCodigoCliente.Text
            fPagamentos.txtCPF.Text = txtCPF.Text
            fPagamentos.lblCliente.Text = lblCliente.Text
            fPagamentos.lblVendedor.Text = txtVendedor.Text

            fPagamentos.lblOrigPagamento.Text = "Cta.Receber"
            cForms.OpenModal(fPagamentos)

            ' Nothing has been written yet at this point, so an unconfirmed dialog leaves every
            ' account open.
            If fPagamentos.LblConfirmado.Text = "False" Then
                fPagamentos.Close()
                Exit Sub
            End If

        End If

        ' The receipt flag falls back to the "CtasRec.BotaoImpCarne" setting, which itself
        ' defaults to "0".
        Dim varImpRecibo As Boolean = CBool(Config_VeltaTia2("CtasRec.ImpRecibo", CStr(Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False)), False, False))
        Dim varIDMFP As String = ""

        For i = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(i).Cells("csel").FormattedValue = True And grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then

                Dim conConta As New cContasRP.Conta
                conConta.Id = grdContasEd.Rows(i).Cells("colIdEd").FormattedValue
                conConta.DataPagamento = dtpPagamento.Value
                conConta.Situacao = "90"
                conConta.CodigoCaixa = txtCaixa.Text 'Caixa de destino (ContasRec)
                ' Discount and increase are copied only when numeric, so blank cells leave those
                ' Conta fields unset.
                If IsNumeric(grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue) Then
                    conConta.Desconto = CStr(grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue)
                End If
                If IsNumeric(grdContasEd.Rows(i).Cells("colEdAcrescimo").FormattedValue) Then
                    conConta.Acrescimo = CStr(grdContasEd.Rows(i).Cells("colEdAcrescimo").FormattedValue)
                End If

                ' The account is written before its cash movement or receipt, so each row is
                ' marked paid even if a later step for that row fails.
                cContasRP.Grava_Conta(conConta, vlADOCom)

                ' Only the first settled account's Id is kept, and the payment forms recorded
                ' after the loop reference that single "CR-" Id for the whole batch.
                If varIDMFP = "" Then varIDMFP = conConta.Id

                'Se der pagamento MFP às formas de pagamento serão gravadas após a atualização dos documentos pendentes.

                If varMFP = "0" Then
                    'Lança movimento
                    Dim conMov As New cCaixa.Movimento
                    ' The "CR-" prefix plus the account Id ties the cash movement back to the
                    ' receivable.
                    conMov.Id_Referencia = "CR-" & conConta.Id
                    ' The movement takes the chosen payment date combined with the current time of
                    ' day.
                    conMov.DataMovimento = Format(dtpPagamento.Value, "yyyy-MM-dd ") & " " & Format(Date.Now, "HH:mm:ss")
                    conMov.CodigoCaixa = txtCaixa.Text
                    conMov.CodigoParticipante = txtCodigoCliente.Text
                    conMov.NomeParticipante = lblCliente.Text
                    conMov.CPlanoContas = grdContasEd.Rows(i).Cells("colEdCodPC").FormattedValue
                    conMov.CCentroCusto = grdContasEd.Rows(i).Cells("colEdCodCC").FormattedValue
                    conMov.NumeroDocumento = grdContasEd.Rows(i).Cells("colEdDocumento").FormattedValue
                    conMov.Complemento = grdContasEd.Rows(i).Cells("colEdObservacao").FormattedValue
                    conMov.TipoES = "E"
                    ' The cash entry is the original value minus any numeric discount plus any
                    ' numeric increase. For example, 150.00 with a 10.00 discount posts 140.00.
                    conMov.Valor = grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1
                    If IsNumeric(grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue) Then
                        conMov.Valor -= grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue * 1
                    End If
                    If IsNumeric(grdContasEd.Rows(i).Cells("colEdAcrescimo").FormattedValue) Then
                        conMov.Valor += grdContasEd.Rows(i).Cells("colEdAcrescimo").FormattedValue * 1
                    End If

                    ' One cash movement is posted for each settled account.
                    cCaixa.LancaCaixaDemontrativo(conMov, vlADOCom)
                End If

                'Imprimir Recibo
                If varImpRecibo Then Imprime_Recibo(grdContasEd.Rows(i))

            End If
        Next

        ' Payment forms are recorded once, after all selected accounts have been written.
        If varMFP = "1" Then
            fPagamentos.Grava_PagamentosMFP("CR-" & varIDMFP)
        End If

        ' Reloading refreshes the grid so that settled rows show their new situation.
        Procura_Contas()

    End Sub

    ''' <summary>
    ''' Builds a JSON object from the form's fields plus this row's due date, value and adjustments,
    ''' fills the 48-column HTML receipt template, opens it and prints it to the printer from
    ''' "ImpressoraPadrao-48". It then waits three seconds and reports the print result in an alert.
    ''' </summary>
    Private Sub Imprime_Recibo(varRdw As DataGridViewRow)
        'Imprimir Recibo
        Dim varImp As String = Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)

        Dim conPDF As New cPDF
        conPDF.JSonObj = cForms.Form2JSon(Me)

        conPDF.JSonObj.AddJSon("Vencimento", varRdw.Cells("colEdVencimento").FormattedValue)
        conPDF.JSonObj.AddJSon("ValorRecibo", varRdw.Cells("colEdValor").FormattedValue)

        ' The authentication text is the last 10 characters of colBK, in upper case.
        conPDF.JSonObj.AddJSon("Autenticacao", cFormat.Rigth(varRdw.Cells("colBK").FormattedValue, 10).ToUpper)

        ' varValorTotal is the increase minus the discount. For example, a 100.00 row with a 10.00
        ' discount and a 2.00 increase prints ValorDJ -8.00 and ValorFinal 92.00; non-numeric
        ' cells count as zero.
        Dim varValorTotal As Double = 0
        If IsNumeric(varRdw.Cells("colEdDesconto").FormattedValue) Then varValorTotal = varRdw.Cells("colEdDesconto").FormattedValue * -1
        If IsNumeric(varRdw.Cells("colEdAcrescimo").FormattedValue) Then varValorTotal += varRdw.Cells("colEdAcrescimo").FormattedValue * 1
        conPDF.JSonObj.AddJSon("ValorDJ", cFormat.Moeda(varValorTotal, "", -1))
        conPDF.JSonObj.AddJSon("ValorFinal", cFormat.Moeda(varRdw.Cells("colEdValor").FormattedValue + varValorTotal, "", -1))

        conPDF.HTMLMascara = App_Path() & "\Relatorios\ContasReceber\PDF3-ReciboInd48.html"

        conPDF.Imprime_HTML("")
        conPDF.PDFOpen(conPDF.HTMLMascara, True)
        mPNAlert.ShowAlert("Impressão", mPNAlert.PNAlertType.Info, conPDF.PDFPrint(conPDF.HTMLMascara, False, varImp))
        cFuncoes.TempoMilisec(3000, True)

    End Sub

    ''' <summary>
    ''' Changing either status filter runs the search again.
    ''' </summary>
    Private Sub chkCAbertas_CheckedChanged(sender As Object, e As EventArgs) Handles chkCAbertas.CheckedChanged
        Procura_Contas()
    End Sub

    Private Sub chkCPagas_CheckedChanged(sender As Object, e As EventArgs) Handles chkCPagas.CheckedChanged
        Procura_Contas()
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click

        If grdContasEd.Rows.Count > 0 Then
            ' The first row decides the toggle. If it is checked, every row is unchecked, and
            ' otherwise every row is checked; paid rows get checked too, but settlement skips
            ' them.
            Dim varSel As Boolean = Not grdContasEd.Rows(0).Cells("cSel").FormattedValue
            For i = 0 To grdContasEd.Rows.Count - 1
                grdContasEd.Rows(i).Cells("cSel").Value = varSel
            Next
        End If

    End Sub

    ''' <summary>
    ''' Sets up the shared search form for active sellers in "usuarios", searching by name, runs the
    ''' search and shows the form modally.
    ''' </summary>
    Private Sub btnFind_Vendedor()

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"
        pGeral.vTabela = "usuarios"
        pGeral.vCampoLike = "Nome"

        pGeral.vWhere = "and Ativo = '1' and Vendedor = '1' "

        pGeral.Processa_Pesquisa()

        cForms.OpenModal(pGeral)

        ' An empty lblCodigo means nothing was picked and the row is left unchanged. Otherwise
        ' code and name are written to the current row, which is flagged in colSalvar and
        ' repainted.
        If pGeral.lblCodigo.Text <> "" Then

            Dim varRow = grdContasEd.CurrentRow.Index
            grdContasEd.Rows(varRow).Cells("colEdCodVendedor").Value = pGeral.lblCodigo.Text
            grdContasEd.Rows(varRow).Cells("colEdVendedor").Value = pGeral.lblDescricao.Text
            grdContasEd.Rows(varRow).Cells("colSalvar").Value = True
            Pinta_grdContasEd()

        End If

        ' The search form is disposed after each use. Selecting fPrincipal and then this form
        ' brings focus back here.
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub btnFind_PlanoContas()

        cForms.OpenModal(fPlanoContasCons)

        ' A non-empty code from the plan-of-accounts form fills the current row's code and
        ' description and flags the row in colSalvar.
        If fPlanoContasCons.lblCodigo.Text <> "" Then
            Dim varRow = grdContasEd.CurrentRow.Index

            grdContasEd.Rows(varRow).Cells("colEdCodPC").Value = fPlanoContasCons.lblCodigo.Text
            grdContasEd.Rows(varRow).Cells("colEdPlanoContas").Value = fPlanoContasCons.lblDescricao.Text
            grdContasEd.Rows(varRow).Cells("colSalvar").Value = True
            Pinta_grdContasEd()
        End If

        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub

    ''' <summary>
    ''' Same pattern as the seller search, against the "centrocusto" table with no extra filter.
    ''' </summary>
    Private Sub btnFind_CentroCusto()

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"

        pGeral.Processa_Pesquisa()

        cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            Dim varRow = grdContasEd.CurrentRow.Index

            grdContasEd.Rows(varRow).Cells("colEdCodCC").Value = pGeral.lblCodigo.Text
            grdContasEd.Rows(varRow).Cells("colEdCentroCusto").Value = pGeral.lblDescricao.Text
            grdContasEd.Rows(varRow).Cells("colSalvar").Value = True
            Pinta_grdContasEd()
        End If

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub

    ''' <summary>
    ''' The text typed in the seller cell goes through cFormat.Digito3 into the code cell, and the
    ''' name cell is cleared first. If both lookups fail, the row keeps that code with an empty
    ''' name.
    ''' </summary>
    Public Sub Procura_VendedorGrdEd()

        Dim varRow = grdContasEd.CurrentRow.Index
        Dim varCNPJ = cFormat.Digito3(grdContasEd.Rows(varRow).Cells("colEdVendedor").FormattedValue)
        grdContasEd.Rows(varRow).Cells("colEdCodVendedor").Value = varCNPJ
        grdContasEd.Rows(varRow).Cells("colEdVendedor").Value = ""

        ' An empty or blank value clears the seller without a lookup.
        If Trim(varCNPJ) = "" Then
            Exit Sub
        End If

        ' Backslashes and single quotes are escaped before the value is placed inside the quoted
        ' filter text.
        Dim varFiltro As String = varCNPJ.Replace("\", "\\").Replace("'", "''")

        ' The code treats vIDNew False as a match. An exact code among active sellers is tried
        ' first, and only if that fails a partial name match is tried, which replaces both code
        ' and name.
        Dim vRow = vlADOCom.FindRow("Usuarios", "Codigo = '" & varFiltro & "' And Ativo = '1' And Vendedor = '1'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(varRow).Cells("colEdVendedor").Value = vRow("Nome").ToString
        Else
            vRow = vlADOCom.FindRow("Usuarios", "Nome like '%" & varFiltro & "%' And Ativo = '1' And Vendedor = '1'")
            If Not vlADOCom.vIDNew Then
                grdContasEd.Rows(varRow).Cells("colEdVendedor").Value = vRow("Nome").ToString
                grdContasEd.Rows(varRow).Cells("colEdCodVendedor").Value = vRow("Codigo").ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same lookup as for sellers, using cFormat.SubGrupo on the plan-of-accounts cell and
    ''' searching "caixa_planocontas" by code, then by partial description.
    ''' </summary>
    Public Sub Procura_PlanoContasGrdEd()

        Dim varRow = grdContasEd.CurrentRow.Index
        Dim varCodigoPC = cFormat.SubGrupo(grdContasEd.Rows(varRow).Cells("colEdPlanoContas").FormattedValue).ToString
        grdContasEd.Rows(varRow).Cells("colEdCodPC").Value = varCodigoPC
        grdContasEd.Rows(varRow).Cells("colEdPlanoContas").Value = ""

        If Trim(varCodigoPC) = "" Then
            Exit Sub
        End If

        Dim varFiltro As String = varCodigoPC.Replace("\", "\\").Replace("'", "''")

        Dim vRow As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & varFiltro & "'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(varRow).Cells("colEdPlanoContas").Value = varCodigoPC
            grdContasEd.Rows(varRow).Cells("colEdPlanoContas").Value = vRow("Descricao").ToString
        Else
            vRow = vlADOCom.FindRow("caixa_planocontas", "Descricao like '%" & varFiltro & "%'")
            If Not vlADOCom.vIDNew Then
                grdContasEd.Rows(varRow).Cells("colEdPlanoContas").Value = vRow("Descricao").ToString
                grdContasEd.Rows(varRow).Cells("colEdCodPC").Value = vRow("Codigo").ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same lookup against "centrocusto". The text typed in the description cell becomes the code,
    ''' then it is resolved by exact code or by partial description.
    ''' </summary>
    Public Sub Procura_CentroCustoGrdEd()

        Dim varRow = grdContasEd.CurrentRow.Index
        Dim varCodigoPC = cFormat.SubGrupo(grdContasEd.Rows(varRow).Cells("colEdCentroCusto").FormattedValue).ToString
        grdContasEd.Rows(varRow).Cells("colEdCodCC").Value = varCodigoPC
        grdContasEd.Rows(varRow).Cells("colEdCentroCusto").Value = ""

        If Trim(varCodigoPC) = "" Then
            Exit Sub
        End If

        Dim varFiltro As String = varCodigoPC.Replace("\", "\\").Replace("'", "''")

        Dim vRow As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & varFiltro & "'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(varRow).Cells("colEdCentroCusto").Value = vRow("Descricao").ToString
        Else
            vRow = vlADOCom.FindRow("centrocusto", "Descricao like '%" & varFiltro & "%'")
            If Not vlADOCom.vIDNew Then
                grdContasEd.Rows(varRow).Cells("colEdCentroCusto").Value = vRow("Descricao").ToString
                grdContasEd.Rows(varRow).Cells("colEdCodCC").Value = vRow("Codigo").ToString
            End If
        End If

    End Sub

    Private Sub grdContasEd_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdContasEd.CellBeginEdit

        ' The column index is converted through its string form so the column can be read from the
        ' sender grid.
        Dim varColIndex As Integer = e.ColumnIndex.ToString * 1

        Dim varColumn = sender.Columns(varColIndex)
        Dim varColName As String = varColumn.Name
        Dim varRow As Integer = sender.CurrentRow.Index

        ' Each guarded column cancels the edit and shows an alert when the user lacks the matching
        ' permission.
        If varColName = "colEdDocumento" Then
            If Not cPermissoes.AlterarDocumento Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        If varColName = "colEdVencimento" Then
            If Not cPermissoes.AlterarVencimento Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        If varColName = "colEdValor" Then
            If Not cPermissoes.AlterarValor Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        If varColName = "colFCobranca" Then
            If Not cPermissoes.AlterarTipoCobranca Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        If varColName = "colEdPlanoContas" Then
            If Not cPermissoes.AlterarPlanoContas Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        If varColName = "colEdCentroCusto" Then
            If Not cPermissoes.AlterarCentroCusto Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        If varColName = "colEdObservacao" Then
            If Not cPermissoes.AlterarObservacao Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If

        ' Paid rows ("90") always lock payment date, value, discount and increase, whatever the
        ' user's permissions.
        If grdContasEd.Rows(varRow).Cells("colSituacao").FormattedValue = "90" Then
            If varColName = "colEdPagamento" Then e.Cancel = True
            If varColName = "colEdValor" Then e.Cancel = True
            If varColName = "colEdDesconto" Then e.Cancel = True
            If varColName = "colEdAcrescimo" Then e.Cancel = True
        End If

        ' The pre-edit value is stored even when the edit was cancelled above.
        varValorAnteriorCell = sender.Rows(varRow).Cells(e.ColumnIndex).FormattedValue

    End Sub

End Class
