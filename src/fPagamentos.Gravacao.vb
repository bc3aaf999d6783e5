' Records the payments collected in the grid for one reference id, and handles the client,
' chart-of-accounts and cost-centre lookups and the card and PIX entry steps. Grava_PagamentosMFP
' first sets aside any earlier recording of the same reference, then walks grdPgtos row by row:
' cash and deposit rows also post a till movement through Grava_Dinheiro, term rows write
' installments through Grava_Prazo, and every row is posted through LancaPagamento. The helpers
' share the vlADOCom connection chosen at the start, the current till in vCaixa and the form's
' date, client and TipoES labels. lblValorReceber drives confirmation: once it shows "0,00" the
' form counts as settled and may hide itself.
Imports System.Drawing.Printing
Imports MessagingToolkit.QRCode.Codec
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports SolviVo.cCaixa
Imports SolviVo.mForms
Imports System.Net.Sockets

Partial Public Class fPagamentos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grava_Dinheiro and Grava_Prazo write through the vlADOCom assigned at the start of this
    ''' method. A Nothing varIdR is queried as "" but is stored as Nothing in each Pagamento.
    ''' </summary>
    Public Sub Grava_PagamentosMFP(varIdR As String)

        ' An unreadable date label falls back to today, so every movement built below gets a date
        ' that parses.
        If Not IsDate(lblDataPgto.Text) Then lblDataPgto.Text = Date.Now.ToShortDateString

        vlADOCom = vgADOComLoc

        ' Earlier rows of this reference get an 'x' appended and a re-edited marker with their
        ' TipoES prefixed, so reference "123" becomes "123x". They stop matching the reference,
        ' and a later re-edit of "123" leaves "123x" untouched.
        vlADOCom.Comando_SQL("Update pagamentos set Id_Referencia = concat(Id_Referencia, 'x'), Complemento = concat('*(Re-editado-', TipoES, ')* ', Complemento) where Id_Referencia = '" & MySqlHelper.EscapeString(If(varIdR, "")) & "'", False)
        ' The till movements and open receivables of the earlier recording are undone as well, or
        ' the till balance and the receivables would count them twice.
        Dim vAnteriores As New DataTable
        ' Movements whose CodigoCaixa begins with 'Exc-' are left out, so they are not passed to
        ' ExcluiCaixaDemontrativo again.
        Dim vCmd As New MySqlCommand("Select Id from caixa_demonstrativo Where ID_Referencia = @ref and CodigoCaixa not like 'Exc-%'", vlADOCom.vADOComLoc)
        vCmd.Parameters.AddWithValue("@ref", If(varIdR, ""))
        Call New MySqlDataAdapter(vCmd).Fill(vAnteriores)
        For Each vAnterior As DataRow In vAnteriores.Rows
            ' Each earlier movement is identified to ExcluiCaixaDemontrativo by its Id alone.
            cCaixa.ExcluiCaixaDemontrativo(New cCaixa.Movimento With {.Id = vAnterior("Id").ToString}, vlADOCom)
        Next
        ' Only receivables still at Situacao '00' move to '80'. Rows at any other Situacao keep
        ' theirs.
        vCmd = New MySqlCommand("Update contas_rp Set Situacao = '80' Where Id_Referencia = @ref and Situacao = '00'", vlADOCom.vADOComLoc)
        vCmd.Parameters.AddWithValue("@ref", If(varIdR, ""))
        vCmd.ExecuteNonQuery()

        ' Each grid row becomes one Pagamento, built in full before its type decides what else is
        ' written.
        For r = 0 To grdPgtos.Rows.Count - 1
            Dim MoviCaixa As New cCaixa.Pagamento

            MoviCaixa.Id_Referencia = varIdR
            MoviCaixa.CodigoCaixa = vCaixa
            ' The date comes from the label and the clock time from now, so a backdated payment
            ' keeps today's time of day.
            MoviCaixa.DataMovimento = lblDataPgto.Text & " " & Date.Now.TimeOfDay.ToString
            MoviCaixa.Complemento = txtCodigoCliente.Text & " - " & lblCliente.Text
            ' Both dates pass through cFormat.Data before comparing. When they differ, today's
            ' date is appended as the retroactive origin.
            If cFormat.Data(lblDataPgto.Text) <> cFormat.Data(Date.Now) Then MoviCaixa.Complemento += " (*retroativo, data origem : " & cFormat.Data(Date.Now) & "*)"
            MoviCaixa.OrigemPagamento = lblOrigPagamento.Text
            If lblDocOrigem.Text <> "" Then MoviCaixa.DocumentoOrigem = lblDocOrigem.Text

            MoviCaixa.CodigoPagamento = grdPgtos.Rows(r).Cells("pTipo").FormattedValue
            MoviCaixa.DescricaoPagamento = grdPgtos.Rows(r).Cells("pDescricao").FormattedValue
            MoviCaixa.Valor = grdPgtos.Rows(r).Cells("pValor").FormattedValue
            MoviCaixa.TipoES = lblTipoES.Text

            ' The first three characters of pTipo pick the extra handling. Prefixes outside these
            ' five, such as the "PIX" rows added by EfetuaPagamento_PIX, only go through
            ' LancaPagamento.
            Select Case Mid(grdPgtos.Rows(r).Cells("pTipo").FormattedValue, 1, 3)
                Case "Din"
                    ' When TipoES is "P", no till movement and no receivable is written, only the
                    ' Pagamento.
                    If lblTipoES.Text <> "P" Then
                        Grava_Dinheiro(varIdR, grdPgtos.Rows(r).Cells("pValor").FormattedValue)
                    End If

                Case "Prz"
                    If lblTipoES.Text <> "P" Then
                        ' The installments come from grdContasInc, not from this row's value.
                        Grava_Prazo(varIdR)
                    End If

                Case "Crt" 'CARTAO CREDITO/DEBITO
                    ' The card kind is read from the first three characters of the description.
                    ' Any other text leaves TipoCD unset.
                    Select Case Mid(grdPgtos.Rows(r).Cells("pDescricao").FormattedValue, 1, 3)
                        Case "Déb"
                            MoviCaixa.TipoCD = "D"
                        Case "Cré"
                            MoviCaixa.TipoCD = "C"
                    End Select

                Case "Dep"
                    If lblTipoES.Text <> "P" Then
                        ' Grava_Dinheiro reads vCaixa for its till code, so the deposit till from
                        ' txtCaixa is swapped in for that one call and then restored. The
                        ' Pagamento already took the original till on its own line above.
                        Dim VarCaixaAnterior As String
                        VarCaixaAnterior = vCaixa
                        vCaixa = txtCaixa.Text
                        Grava_Dinheiro(varIdR, grdPgtos.Rows(r).Cells("pValor").FormattedValue)
                        vCaixa = VarCaixaAnterior
                    End If
                Case "TEF"
                    ' TEF rows copy the authorisation details currently shown on the TEF labels.
                    MoviCaixa.TEFAutorizador = lblTEFAutorizador.Text
                    MoviCaixa.TEFBandeira = lblTEFBandeira.Text
                    MoviCaixa.TEFCartao = lblTEFCartao.Text
                    MoviCaixa.TEFFinanciamento = lblTEFFinanciamento.Text
                    MoviCaixa.TEFNSU = lblTEFNSU.Text
            End Select

            ' Every row is posted here whatever its type. DoEvents lets the window repaint between
            ' rows.
            LancaPagamento(MoviCaixa, vlADOCom)
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Builds one till movement from the form's client, origin and date plus the current vCaixa,
    ''' and posts it. The amount stays the text passed in. The function always returns True.
    ''' </summary>
    Private Function Grava_Dinheiro(varIdR As String, varValor As String) As Boolean
        If Not IsDate(lblDataPgto.Text) Then lblDataPgto.Text = Date.Now.ToShortDateString

        Dim MoviCaixa As New cCaixa.Movimento

        MoviCaixa.Id_Referencia = varIdR
        MoviCaixa.DataMovimento = lblDataPgto.Text & " " & Date.Now.TimeOfDay.ToString
        MoviCaixa.CodigoLoja = vgEmpresaCodigo
        MoviCaixa.CodigoCaixa = vCaixa
        MoviCaixa.CodigoParticipante = txtCodigoCliente.Text
        MoviCaixa.NomeParticipante = lblCliente.Text
        MoviCaixa.Complemento = lblOrigPagamento.Text
        If cFormat.Data(lblDataPgto.Text) <> cFormat.Data(Date.Now) Then MoviCaixa.Complemento += " (*retroativo, data origem : " & cFormat.Data(Date.Now) & "*)"
        MoviCaixa.TipoES = lblTipoES.Text
        MoviCaixa.Valor = varValor

        LancaCaixaDemontrativo(MoviCaixa, vlADOCom)
        Return True
    End Function

    ''' <summary>
    ''' Returns False at the first failed check and True only when all pass. The client and
    ''' billing-form checks show an alert and move focus, while the grid checks fail silently.
    ''' </summary>
    Private Function Confere_Dados_Inc() As Boolean

        Confere_Dados_Inc = False

        If lblCliente.Text = "" Then
            mPNAlert.ShowAlert("É necessário selecionar um cliente.", mPNAlert.PNAlertType.Warning, "")
            txtCodigoCliente.SetFocus()
            Exit Function
        End If

        If cCombobox.GetValue(cboFormaCobranca) = "" Then
            mPNAlert.ShowAlert("Selecionar forma de cobrança", mPNAlert.PNAlertType.Warning, "")
            cboFormaCobranca.Select()
            Exit Function
        End If

        ' An empty installment grid counts as invalid.
        If grdContasInc.Rows.Count = 0 Then Exit Function

        ' A single row with an unreadable due date or a non-numeric value fails the whole set.
        For vIdP = 0 To grdContasInc.Rows.Count - 1
            If Not IsDate(grdContasInc.Rows(vIdP).Cells("cVencimento").FormattedValue) Then Exit Function
            If Not IsNumeric(grdContasInc.Rows(vIdP).Cells("cValor").FormattedValue) Then Exit Function
        Next

        Confere_Dados_Inc = True
    End Function

    ''' <summary>
    ''' Writes one receivable ("R") per grdContasInc row, numbered from 1 against the row count.
    ''' Three rows become installments 1/3, 2/3 and 3/3. It then prints the debit receipt and
    ''' returns True.
    ''' </summary>
    Private Function Grava_Prazo(varIdR As String) As Boolean
        For vIdP = 0 To grdContasInc.Rows.Count - 1
            Dim ContasRP As New cContasRP.Conta

            ContasRP.CodigoLoja = vgEmpresaCodigo
            ContasRP.Id_Referencia = varIdR
            ContasRP.CodigoParticipante = txtCodigoCliente.Text
            ContasRP.TipoRP = "R"
            If lblDocOrigem.Text <> "" Then ContasRP.NumeroDocumento = lblDocOrigem.Text
            ContasRP.Parcela = vIdP + 1
            ContasRP.TotalParcelas = grdContasInc.Rows.Count
            If lblVendedor.Text <> "" Then ContasRP.CResponsavel = lblVendedor.Text
            ContasRP.TipoCobranca = cCombobox.GetValue(cboFormaCobranca)
            ' The plan and cost-centre codes are stored only when their description labels are
            ' filled, which the lookup routines do only for a code that was found.
            If lblPlanoContas.Text <> "" Then ContasRP.CPlanoContas = txtPlanoContas.Text
            If lblCentroCusto.Text <> "" Then ContasRP.CCentroCusto = txtCentroCusto.Text
            ContasRP.Observacao = txtObservacao.Text
            ' The cells hold text: converted here, as a Date? or Double? field takes no text as is.
            ContasRP.Vencimento = CDate(grdContasInc.Rows(vIdP).Cells("cVencimento").FormattedValue)
            ContasRP.ValorParcela = CDbl(grdContasInc.Rows(vIdP).Cells("cValor").FormattedValue)

            cContasRP.Grava_Conta(ContasRP, vlADOCom)
        Next

        ' The receipt is printed once after all installments, even when the grid has none.
        Imprime_Comprovante_Debito()
        Return True
    End Function

    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_Cliente()
    End Sub

    ''' <summary>
    ''' Normalises the code through cFormat.Digito6, then skips the query when a non-empty code
    ''' equals TextAnterior. vIDNew being False marks a found row. On an empty or unknown code the
    ''' name stays blank, but txtCPF keeps its earlier value.
    ''' </summary>
    Private Sub Procura_Cliente()
        txtCodigoCliente.Text = cFormat.Digito6(txtCodigoCliente.Text)
        If txtCodigoCliente.Text = txtCodigoCliente.TextAnterior And txtCodigoCliente.Text <> "" Then Exit Sub
        Dim vID As DataRow
        lblCliente.Text = ""
        If txtCodigoCliente.Text = "" Then Exit Sub
        ' The code is escaped because it is spliced into the filter text.
        vID = vlADOCom.FindRow("clientes", "Codigo = '" & MySqlHelper.EscapeString(If(txtCodigoCliente.Text, "")) & "'")
        If vlADOCom.vIDNew = False Then
            lblCliente.Text = vID.Item("Nome").ToString
            txtCPF.Text = vID.Item("CPF").ToString
        End If
    End Sub

    ''' <summary>
    ''' pGeral is filled with columns, table and search field on every click and disposed after
    ''' closing, so each search starts from a fresh setup. Its lblCodigo holds the chosen code, or
    ''' "" when nothing was chosen.
    ''' </summary>
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome / Razão Social", 400, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome Fantasia", 150, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("CPF", "CPF/CNPJ", 150, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Telefone", "Telefone", 120, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("Endereco", "Endereço", 150, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Clientes"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"
        cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            txtCodigoCliente.Text = pGeral.lblCodigo.Text
        End If

        pGeral.Dispose()
        ' Selecting the main form and then this one brings focus back here after the modal closes.
        ' The lookup then runs even when nothing was picked.
        fPrincipal.Select()
        Me.Select()
        Procura_Cliente()
    End Sub

    Private Sub txtPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtPlanoContas.TextChangeComplete
        Procura_PlanoContas()
    End Sub

    ''' <summary>
    ''' Unlike the client and cost-centre lookups, this has no TextAnterior check, so it queries
    ''' again on every call.
    ''' </summary>
    Private Sub Procura_PlanoContas()
        txtPlanoContas.Text = cFormat.SubGrupo(txtPlanoContas.Text)

        lblPlanoContas.Text = ""
        Dim vID As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & MySqlHelper.EscapeString(If(txtPlanoContas.Text, "")) & "'")
        If vlADOCom.vIDNew = False Then lblPlanoContas.Text = vID.Item("Descricao").ToString
    End Sub

    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click
        cForms.OpenModal(fPlanoContasCons)

        If fPlanoContasCons.lblCodigo.Text <> "" Then
            txtPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
        End If
        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()
        Procura_PlanoContas()
    End Sub

    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCusto()
    End Sub

    Private Sub Procura_CentroCusto()
        txtCentroCusto.Text = cFormat.SubGrupo(txtCentroCusto.Text)
        ' A non-empty code unchanged from TextAnterior keeps the current description without a
        ' query.
        If txtCentroCusto.Text = txtCentroCusto.TextAnterior And txtCentroCusto.Text <> "" Then Exit Sub
        lblCentroCusto.Text = ""
        Dim vID As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & MySqlHelper.EscapeString(If(txtCentroCusto.Text, "")) & "'")
        If vlADOCom.vIDNew = False Then lblCentroCusto.Text = vID.Item("Descricao").ToString
    End Sub

    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Centros de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            txtCentroCusto.Text = pGeral.lblCodigo.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

        Procura_CentroCusto()
    End Sub

    ''' <summary>
    ''' The match is on the exact text "0,00", so the amount must be formatted with a comma decimal
    ''' for the form to confirm. Confirmation shows the cancel and auto-close buttons and focuses
    ''' auto-close.
    ''' </summary>
    Private Sub lblValorReceber_TextChanged(sender As Object, e As EventArgs) Handles lblValorReceber.TextChanged
        If lblValorReceber.Text = "0,00" Then
            LblConfirmado.Text = "True"
            btnCancel.Visible = True
            btnAutoFechar.Visible = True
            btnAutoFechar.Select()
        Else
            LblConfirmado.Text = "False"
            btnCancel.Visible = False
            btnAutoFechar.Visible = False
        End If

        If LblConfirmado.Text = "True" Then
            Try
                ' On TabPage7 the form hides itself when the TEF.ini key Auto-Fechamento reads
                ' "1", which is also the default when the key is absent. Any exception here, such
                ' as no tab being selected, is ignored.
                If tabAbas.SelectedTab.TabIndex = TabPage7.TabIndex Then
                    Dim varTefEmpresa As String = "Veltatia"

                    If ConfigGet(App_Path() & "\TEF.ini", "TEF", "Auto-Fechamento", "1") = "1" Then
                        Me.Hide()
                    End If

                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub btnACancelar_Click(sender As Object, e As EventArgs) Handles btnACancelar.Click
        Limpa_Tela(True)
    End Sub

    Private Sub txtValorTotal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtValorTotal.TextChangeComplete
        ' Caps the total at the remaining amount. With 50,00 remaining, a typed 80 becomes
        ' "50,00". Non-numeric text is left alone.
        If IsNumeric(txtValorTotal.Text) AndAlso IsNumeric(lblValorReceber.Text) AndAlso CDbl(txtValorTotal.Text) > CDbl(lblValorReceber.Text) Then
            txtValorTotal.Text = lblValorReceber.Text
        End If
    End Sub

    Private Sub btnACartaoD_Click(sender As Object, e As EventArgs) Handles btnACartaoD.Click
        ' Both card buttons share TabPage3. Only credit shows the credit panel, and each prefills
        ' the remaining amount.
        tabAbas.SelectedTab = TabPage3
        pnlCrtCredito.Visible = False
        lblTituloCartao.Text = "Cartão Débito"
        txtValorCartao.Text = lblValorReceber.Text
    End Sub

    Private Sub btnACartaoC_Click(sender As Object, e As EventArgs) Handles btnACartaoC.Click
        tabAbas.SelectedTab = TabPage3
        pnlCrtCredito.Visible = True
        lblTituloCartao.Text = "Cartão Crédito"
        txtValorCartao.Text = lblValorReceber.Text
    End Sub

    Private Sub btnConfirmaCart_Click(sender As Object, e As EventArgs) Handles btnConfirmaCart.Click
        EfetuaPagamento_Cartao()
    End Sub

    Private Sub txtValorCartao_TextChangeComplete(sender As Object, e As EventArgs) Handles txtValorCartao.TextChangeComplete
        If Not IsNumeric(txtValorCartao.Text) Then
            mPNAlert.ShowAlert("Valor inválido.", mPNAlert.PNAlertType.Error, "")
        Else
            ' Multiplying by 1 forces a numeric comparison of the two texts. With 40,00 remaining,
            ' 60 is reset to the formatted 40,00.
            If txtValorCartao.Text * 1 > lblValorReceber.Text * 1 Then
                txtValorCartao.Text = cFormat.Moeda(lblValorReceber.Text, "", -1)
            End If
        End If
    End Sub

    Private Sub txtDinRecebido_KeyPressEnter(sender As Object, e As EventArgs) Handles txtDinRecebido.KeyPressEnter
        ' Enter pays only while the confirm button is enabled, matching what a click could do.
        If btnConfirmaDin.Enabled = True Then
            EfetuaPagamento_Dinheiro()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Limpa_Tela(True)
    End Sub

    Private Sub btnAutoFechar_Click(sender As Object, e As EventArgs) Handles btnAutoFechar.Click
        Me.Hide()
    End Sub

    Private Sub btnConfirmaPIX_Click(sender As Object, e As EventArgs) Handles btnConfirmaPIX.Click
        EfetuaPagamento_PIX()
    End Sub

    ''' <summary>
    ''' PIX allows no change. An amount above the remaining one is cut down and the user is warned.
    ''' With 100,00 remaining and 120 typed, 100,00 is taken, the remaining becomes "0,00", and
    ''' lblValorReceber_TextChanged confirms the form.
    ''' </summary>
    Private Sub EfetuaPagamento_PIX()

        If Not IsNumeric(txtPIXRecebido.Text) Then Exit Sub
        Dim varValor As Double = lblValorReceber.Text
        If varValor < txtPIXRecebido.Text Then
            txtPIXRecebido.Text = cFormat.Moeda(varValor, "", -1)
            mPNAlert.ShowAlert("Valor corrigido", mPNAlert.PNAlertType.Warning, "Não é permitido troco no pagamento PIX")
        End If

        varValor = varValor - txtPIXRecebido.Text
        lblValorReceber.Text = cFormat.Moeda(varValor, "", -1)

        Dim vIRow As Integer
        Dim vValor As Double
        ' All PIX amounts gather on one PIX row. An empty pValor takes the amount, otherwise it is
        ' added. A row holding 50,00 plus a new 30 becomes 80,00.
        vIRow = cGridview.Find_Row(grdPgtos, "pTipo", "PIX", True)
        grdPgtos.Rows(vIRow).Cells("pTipo").Value = "PIX"
        grdPgtos.Rows(vIRow).Cells("pDescricao").Value = "PIX"
        grdPgtos.Rows(vIRow).Cells("pcolXML").Value = "17"
        grdPgtos.Rows(vIRow).Cells("pcolDescXML").Value = "PIX"
        vValor = txtPIXRecebido.Text
        If grdPgtos.Rows(vIRow).Cells("pValor").FormattedValue = "" Then
            grdPgtos.Rows(vIRow).Cells("pValor").Value = cFormat.Moeda(vValor, "", -1)
            grdPgtos.Rows(vIRow).Cells("pValorBruto").Value = cFormat.Moeda(vValor, "", -1)
        Else
            Dim varTrans As Double
            varTrans = vValor
            varTrans = varTrans + grdPgtos.Rows(vIRow).Cells("pValor").FormattedValue
            grdPgtos.Rows(vIRow).Cells("pValor").Value = cFormat.Moeda(varTrans, "", -1)
            ' pValorBruto is added up from its own current value, apart from pValor.
            grdPgtos.Rows(vIRow).Cells("pValorBruto").Value = cFormat.Moeda(grdPgtos.Rows(vIRow).Cells("pValorBruto").FormattedValue * 1 + vValor, "", -1)
        End If

        ' The input is cleared so the next PIX amount starts empty.
        txtPIXRecebido.Text = ""

    End Sub

    Private Sub btnAPIX_Click(sender As Object, e As EventArgs) Handles btnAPIX.Click
        tabAbas.SelectedTab = TabPage4
        txtPIXRecebido.Text = lblValorReceber.Text

        ' With a PIX bank set, manual confirmation is replaced by btnPIX in the same position, and
        ' the counter label and picture are shown.
        If varPIXBanco <> "" Then
            btnConfirmaPIX.Visible = False
            btnPIX.Left = btnConfirmaPIX.Left
            btnPIX.Visible = True
            lblPIXCont.Visible = True
            picPIX.Visible = True
        End If
    End Sub

    Private Sub grdContasInc_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdContasInc.CellBeginEdit
        ' The column index is converted back to an integer and the row is taken from the grid's
        ' current row, not from the event arguments.
        Dim varCIC As Integer = e.ColumnIndex.ToString * 1

        Dim varColName As String = sender.Columns(varCIC).Name
        Dim varCIL As Integer = sender.CurrentRow.Index


        ' Keeps the cell's text as it was before editing in varValorAnteriorCell.
        varValorAnteriorCell = sender.Rows(varCIL).Cells(e.ColumnIndex).FormattedValue
    End Sub

End Class
