' Handles the editing grid and input events of the receivables form, then prints documents and
' reverses or cancels selected accounts. Double-click or F1 on the seller, chart-of-accounts or
' cost-center column opens the matching lookup, the last two gated by the shared cPermissoes
' flags. Finishing a field's text runs its lookup, and Enter moves focus along a fixed field
' chain. btnDesfazer first reverts checked paid rows (situação "90") and reverses their cash
' entries, then may pass control to ExcluirContas, which marks checked open rows ("00") as "80";
' both paths end by reloading the grid through Procura_Contas.
Imports Newtonsoft.Json
Imports SolviVo.cFormat

Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared flags, so one value holds for every instance of the form; all start False, so each
    ''' guarded action is refused until its flag is set to True.
    ''' </summary>
    Private Class cPermissoes
        Public Shared Incluir As Boolean = False
        Public Shared AlterarDocumento As Boolean = False
        Public Shared AlterarVencimento As Boolean = False
        Public Shared AlterarValor As Boolean = False
        Public Shared AlterarTipoCobranca As Boolean = False
        Public Shared AlterarPlanoContas As Boolean = False
        Public Shared AlterarCentroCusto As Boolean = False
        Public Shared AlterarObservacao As Boolean = False
        Public Shared Excluir As Boolean = False
        Public Shared Liquidar As Boolean = False
        Public Shared AlterarCaixaLiquidar As Boolean = False
        Public Shared Desconto As Boolean = False
        Public Shared DesfazerPagamento As Boolean = False
    End Class

    Private Sub grdContasEd_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellDoubleClick
        ' A negative column index comes from a double-click on the row header, which has no column
        ' to route.
        If e.ColumnIndex < 0 Then Exit Sub
        Dim vlColIndex As Integer = e.ColumnIndex.ToString * 1
        Dim vlColuna = sender.Columns(vlColIndex)
        Dim vlName As String = vlColuna.Name
        ' The seller lookup has no permission check, unlike the chart-of-accounts and cost-center
        ' lookups below.
        If vlName = "colEdVendedor" Then btnFind_Vendedor()
        If vlName = "colEdPlanoContas" Then
            If Not cPermissoes.AlterarPlanoContas Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Else
                btnFind_PlanoContas()
            End If
        End If
        If vlName = "colEdCentroCusto" Then
            If Not cPermissoes.AlterarCentroCusto Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Else
                btnFind_CentroCusto()
            End If
        End If
    End Sub

    Private Sub grdContasEd_KeyUp(sender As Object, e As KeyEventArgs) Handles grdContasEd.KeyUp
        Dim vlColIndex As Integer = sender.CurrentCell.ColumnIndex
        Dim vlColuna = sender.Columns(vlColIndex)
        Dim vlName As String = vlColuna.Name
        ' F1 mirrors the double-click routing, using the current cell's column instead of the
        ' event's column.
        If e.KeyCode = Keys.F1 Then
            If vlName = "colEdVendedor" Then btnFind_Vendedor()
            If vlName = "colEdPlanoContas" Then
                If Not cPermissoes.AlterarPlanoContas Then
                    mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Else
                    btnFind_PlanoContas()
                End If
            End If
            If vlName = "colEdCentroCusto" Then
                If Not cPermissoes.AlterarCentroCusto Then
                    mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Else
                    btnFind_CentroCusto()
                End If
            End If
        End If
    End Sub

    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Procura_ClienteCPF()
    End Sub

    Private Sub txtCodigoCliente_KeyPressEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.KeyPressEnter
        ' Enter on the client code advances to the document field only while the first tab page is
        ' active; on other pages focus stays put.
        If tabAbas.SelectedTab.Name = "TabPage1" Then
            txtDocumentoOrigem.SetFocus()
        End If
    End Sub

    Private Sub txtDocumentoOrigem_KeyPressEnter(sender As Object, e As EventArgs) Handles txtDocumentoOrigem.KeyPressEnter
        txtValorTotal.SetFocus()
    End Sub

    Private Sub txtVendedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtVendedor.TextChangeComplete
        Procura_Vendedor()
    End Sub

    Private Sub txtPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtPlanoContas.TextChangeComplete
        Procura_PlanoContas()
    End Sub

    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCusto()
    End Sub

    Private Sub txtVendedor_KeyPressEnter(sender As Object, e As EventArgs) Handles txtVendedor.KeyPressEnter
        txtPlanoContas.SetFocus()
    End Sub

    Private Sub txtPlanoContas_KeyPressEnter(sender As Object, e As EventArgs) Handles txtPlanoContas.KeyPressEnter
        txtCentroCusto.SetFocus()
    End Sub

    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete
        Procura_Caixa()
    End Sub

    Private Sub txtDia_TextChangeComplete(sender As Object, e As EventArgs) Handles txtDia.TextChangeComplete
        ' Skips recalculating installments when the day text equals its previous value, so leaving
        ' the field unchanged does not rebuild the parcel list.
        If txtDia.TextAnterior = txtDia.Text Then Exit Sub
        CalculaParcelas()
    End Sub

    Private Sub btnAddCliente_Click(sender As Object, e As EventArgs) Handles btnAddCliente.Click
        cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub chkCAbertas_EnabledChanged(sender As Object, e As EventArgs) Handles chkCAbertas.EnabledChanged
        ' Keeps the checkbox visible only while it is enabled.
        sender.Visible = sender.Enabled
    End Sub

    Private Sub chkCPagas_EnabledChanged(sender As Object, e As EventArgs) Handles chkCPagas.EnabledChanged
        sender.Visible = sender.Enabled
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' The receipt setting falls back to the carnê-button setting, which itself defaults to
        ' "0", so receipts follow the carnê option unless their own key is configured.
        Dim vlImpRecibo As Boolean = Config_VeltaTia2("CtasRec.ImpRecibo", CStr(Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False)), False, False)
        ' Paid view with receipts on prints one receipt per checked row; otherwise the open view
        ' prints the carnê and then the debt confession.
        If chkCPagas.Checked And vlImpRecibo Then
            For Ln As Integer = 0 To grdContasEd.Rows.Count - 1
                ' "csel" is the row's selection checkbox; only ticked rows are printed.
                If grdContasEd.Rows(Ln).Cells("csel").FormattedValue = True Then
                    If vlImpRecibo Then
                        Imprime_Recibo(grdContasEd.Rows(Ln))
                    End If
                End If
            Next
        ElseIf chkCAbertas.Checked Then
            ' Printer name comes from configuration with an empty default.
            Dim vlImpressoraPadrao As String = Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)
            Dim vlPDF1 As New cPDF
            vlPDF1._TipoPapel = cPDF.TipoPapel.Bobina
            vlPDF1.JSonObj = cForms.Form2JSon(Me)
            vlPDF1.DatatableObj.Add(cForms.GridviewToDataTable(grdContasEd, 1))
            vlPDF1.HTMLMascara = App_Path() & "\Relatorios\ContasReceber\PDF3-Carne48.html"
            ' The HTML template is filled from the form's JSON and grid table, opened, then sent
            ' to the configured printer; the text returned by PDFPrint is shown in the alert.
            vlPDF1.Imprime_HTML("")
            vlPDF1.PDFOpen(vlPDF1.HTMLMascara, True)
            mPNAlert.ShowAlert("Impressão", mPNAlert.PNAlertType.Info, vlPDF1.PDFPrint(vlPDF1.HTMLMascara, False, vlImpressoraPadrao))
            Imprime_ConfissaoDivida()
        End If
    End Sub

    ''' <summary>
    ''' Prefers the A4 confession template and falls back to the 48-column one; if neither file
    ''' exists, an error alert shows the last path tried and nothing is printed.
    ''' </summary>
    Private Sub Imprime_ConfissaoDivida()
        Dim vlImpressoraPadrao As String = Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)
        Dim vlHTMLMascara As String = App_Path() & "\Relatorios\ContasReceber\PDF3P-ConfissaoA4.html"
        If Not cFile.Exists(vlHTMLMascara) Then
            vlHTMLMascara = App_Path() & "\Relatorios\ContasReceber\PDF3-Confissao48.html"
        End If
        If Not cFile.Exists(vlHTMLMascara) Then
            mPNAlert.ShowAlert("Relatório indisponível.", mPNAlert.PNAlertType.Error, vlHTMLMascara)
        Else
            Dim vlPDF1 As New cPDF
            vlPDF1.JSonObj = cForms.Form2JSon(Me)
            vlPDF1.DatatableObj.Add(cForms.GridviewToDataTable(grdContasEd, 1))
            vlPDF1.HTMLMascara = vlHTMLMascara
            vlPDF1.Imprime_HTML("")
            vlPDF1.PDFOpen(vlPDF1.HTMLMascara, True)
            ' Only the 48-column template is sent straight to the printer; the A4 version is just
            ' opened.
            If vlHTMLMascara.Contains("48.html") Then
                mPNAlert.ShowAlert("Impressão", mPNAlert.PNAlertType.Info, vlPDF1.PDFPrint(vlPDF1.HTMLMascara, False, vlImpressoraPadrao))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes payment on checked paid rows after one confirmation, and remembers whether any
    ''' checked row was not paid so those can be cancelled afterwards.
    ''' </summary>
    Private Sub btnDesfazer_Click_1(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Dim vlContas As Integer = 0
        Dim vlMoeda As Double = 0
        Dim vlExcluir As Boolean = False
        ' First pass only counts and totals. Example: checked paid rows of 100 and 50.5 give "2
        ' conta(s)" and a total of 150.5 passed to Moeda for display.
        For Ln As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(Ln).Cells("csel").FormattedValue = True Then
                If grdContasEd.Rows(Ln).Cells("colSituacao").FormattedValue = "90" Then
                    vlContas += 1
                    vlMoeda += (grdContasEd.Rows(Ln).Cells("colEdValor").FormattedValue * 1)
                Else
                    vlExcluir = True
                End If
            End If
        Next
        If vlContas > 0 Then
            ' DefaultButton2 makes No the default answer, so pressing Enter cancels.
            Dim vlResposta As MsgBoxResult = MsgBox("Confirma a desfazer o pagamento de " & vlContas & " conta(s)," & vbCrLf & "no valor total de R$ " & Moeda(CStr(vlMoeda), "", -1) & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmação de exclusão")
            If vlResposta = vbNo Then
                Exit Sub
            End If
        Else
            ' With no checked paid row the method returns here, so ExcluirContas is not reached
            ' from this path.
            Exit Sub
        End If

        ' This loop acts on every checked paid row, reading the rows as they are shown in the grid.
        For Ln As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(Ln).Cells("csel").FormattedValue = True And grdContasEd.Rows(Ln).Cells("colSituacao").FormattedValue = "90" Then
                Dim vlConta As New cContasRP.Conta
                vlConta.Id = grdContasEd.Rows(Ln).Cells("colIdEd").FormattedValue
                ' Resetting to situação "00" with a far-past payment date marks the account as
                ' open again; "01/01/1500" parses the same whether day or month comes first.
                vlConta.DataPagamento = CDate("01/01/1500")
                vlConta.Situacao = "00"
                cContasRP.Grava_Conta(vlConta, vlADOCom)
                Dim vlMov As New cCaixa.Movimento
                ' "CR-" plus the account id is the reference linking the account to its cash
                ' movements and payments.
                vlMov.Id_Referencia = "CR-" & vlConta.Id
                cCaixa.ExcluiCaixaDemontrativo(vlMov, vlADOCom)
                Dim vlPagamento As New cCaixa.Pagamento
                vlPagamento.DataMovimento = Format(dtpPagamento.Value, "yyyy-MM-dd ") & " " & Format(Date.Now, "HH:mm:ss")
                ' The reversal gets a reference ending in "x", so it does not match the lookup for
                ' "CR-<id>".
                vlPagamento.Id_Referencia = "CR-" & vlConta.Id & "x"
                vlPagamento.OrigemPagamento = "Exclusão de Conta Recebida"
                vlPagamento.Complemento = lblCliente.Text
                ' "S" posts the reversal as an outflow, offsetting the original receipt.
                vlPagamento.TipoES = "S"
                ' One reversal is posted for each payment row recorded under the account's
                ' reference, copying its cash register, payment code, description and value.
                Dim vlTbPag As DataTable = vlADOCom.FillTable("pagamentos", "Id_Referencia = '" & vlMov.Id_Referencia & "'")
                For Ln1 As Integer = 0 To vlTbPag.Rows.Count - 1
                    vlPagamento.CodigoCaixa = vlTbPag.Rows(Ln1).Item("Caixa").ToString
                    vlPagamento.CodigoPagamento = vlTbPag.Rows(Ln1).Item("CodigoPagamento").ToString
                    vlPagamento.DescricaoPagamento = vlTbPag.Rows(Ln1).Item("DescricaoPagamento").ToString
                    vlPagamento.Valor = vlTbPag.Rows(Ln1).Item("Valor").ToString
                    cCaixa.LancaPagamento(vlPagamento, vlADOCom)
                    ' Appending "x" to the original payment's reference (e.g. CR-42 becomes
                    ' CR-42x) and tagging its complement removes it from later "CR-<id>" lookups,
                    ' so running the undo again finds no payments to reverse.
                    vlADOCom.Comando_SQL("Update pagamentos set Id_Referencia = concat(Id_Referencia, 'x'), Complemento = concat('*(Exc)* ', Complemento) where Id = '" & vlTbPag.Rows(Ln1).Item("Id").ToString & "' ", False)
                Next
            End If
        Next
        ' The grid is not reloaded before ExcluirContas, so rows just reverted still read "90"
        ' there and are not cancelled with the open ones; ExcluirContas reloads the grid itself.
        If vlExcluir Then
            ExcluirContas()
        Else
            Procura_Contas()
        End If
    End Sub

    ''' <summary>
    ''' Cancels checked open rows after a confirmation like the undo flow; paid rows are skipped
    ''' because only situação "00" qualifies.
    ''' </summary>
    Private Sub ExcluirContas()
        Dim vlContas As Integer = 0
        Dim vlMoeda As Double = 0
        For Ln As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(Ln).Cells("csel").FormattedValue = True And grdContasEd.Rows(Ln).Cells("colSituacao").FormattedValue = "00" Then
                vlContas += 1
                vlMoeda += (grdContasEd.Rows(Ln).Cells("colEdValor").FormattedValue * 1)
            End If
        Next
        If vlContas > 0 Then
            Dim vlResposta As MsgBoxResult = MsgBox("Confirma a exclusão de " & vlContas & " conta(s)," & vbCrLf & "no valor total de R$ " & Moeda(CStr(vlMoeda), "", -1) & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmação de exclusão")
            If vlResposta = vbNo Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        For Ln As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(Ln).Cells("csel").FormattedValue = True And grdContasEd.Rows(Ln).Cells("colSituacao").FormattedValue = "00" Then
                Dim vlConta As New cContasRP.Conta
                vlConta.Id = grdContasEd.Rows(Ln).Cells("colIdEd").FormattedValue
                ' "80" marks the account as cancelled; unlike the undo flow, no payment reversal
                ' is posted, only the demonstrative cash entry is removed.
                vlConta.Situacao = "80"
                cContasRP.Grava_Conta(vlConta, vlADOCom)
                Dim vlMov As New cCaixa.Movimento
                vlMov.Id_Referencia = "CR-" & vlConta.Id
                cCaixa.ExcluiCaixaDemontrativo(vlMov, vlADOCom)
            End If
        Next
        Procura_Contas()
    End Sub

    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        tabAbas.SelectedTab = TabPage5
    End Sub

    Private Sub btnVoltar_Click(sender As Object, e As EventArgs) Handles btnVoltar.Click
        ' Returning selects the list tab and its inner page, then reloads so edits made on the
        ' edit tab appear.
        tabAbas.SelectedTab = TabPage2
        tabEdicao.SelectedTab = TabPage4
        Procura_Contas()
    End Sub

    Private Sub grdContasEd_SelectionChanged(sender As Object, e As EventArgs) Handles grdContasEd.SelectionChanged
        ' CurrentRow is Nothing when the grid is empty or being refilled.
        If sender.CurrentRow Is Nothing Then Exit Sub
        Dim vlColName As String = "colReferencia"
        Dim vlRowIndex As Integer = sender.CurrentRow.Index
        Dim vlReferencia As String = sender.Rows(vlRowIndex).Cells(vlColName).FormattedValue
        ' Only rows whose reference contains "OPC-" enable the button that opens the linked
        ' operation.
        If vlReferencia.Contains("OPC-") Then
            btnAVender.Enabled = True
        Else
            btnAVender.Enabled = False
        End If
    End Sub

    Private Sub btnAVender_Click(sender As Object, e As EventArgs) Handles btnAVender.Click
        Dim vlColName As String = "colReferencia"
        ' Uses the current row, which SelectionChanged has already checked when it enabled this
        ' button.
        Dim vlRowIndex As Integer = grdContasEd.CurrentRow.Index
        cForms.openChildForm(fOperacoesInt)
        ' The label is filled from the reference through Somente_Numero before Procura_Operacao
        ' runs, so the search uses this row's operation.
        fOperacoesInt.lblIdOp.Text = cFormat.Somente_Numero(grdContasEd.Rows(vlRowIndex).Cells(vlColName).FormattedValue, "")
        fOperacoesInt.Procura_Operacao()
    End Sub

End Class
