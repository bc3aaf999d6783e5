' Lists one participant's payable bills in an editable grid and lets the user save edits, cancel
' open bills or pay them from a chosen cash register. Procura_Contas builds the query from the
' participant code and the status checkboxes, fills grdContasEd and then calls Pinta_grdContasEd,
' which styles the rows, adds up the totals and enables the action buttons from the checked cells
' and the user's permissions. Each action walks the grid rows and writes every affected bill
' through cContasRP.Grava_Conta. It keeps a matching cash-statement entry keyed "CP-" plus the
' bill Id, then calls Procura_Contas again so the grid shows the stored state. The lookup buttons
' open a shared picker form modally, copy back the chosen code and description, and dispose the
' picker.
Partial Public Class fContasPagar
    Inherits Form

    ''' <summary>
    ''' These fonts are created once and reused on every repaint, so Pinta_grdContasEd assigns
    ''' existing objects to each cell instead of building new ones per row.
    ''' </summary>
    Private ReadOnly vFonteGrade As New Font("Segoe UI", 12)
    Private ReadOnly vFonteGradeNegrito As New Font("Segoe UI", 12, FontStyle.Bold)

    ''' <summary>
    ''' Makes a value fit inside single quotes in SQL text: Nothing becomes an empty string, each
    ''' backslash is doubled and each single quote is doubled, so O'Brien becomes O''Brien and a\b
    ''' becomes a\\b.
    ''' </summary>
    Private Function SqlTexto(ByVal Valor As String) As String
        Return If(Valor, "").Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Nothing is queried while lblCliente is empty, that is, before a participant has been found
    ''' for txtCodigoCliente.
    ''' </summary>
    Private Sub Procura_Contas()
        If lblCliente.Text = "" Then Exit Sub

        Dim WH As String
        WH = " Where contas_rp.Id <> '' and contas_rp.TipoRP = 'P' "
        ' When the CtasRP.porLoja setting is on, only bills of the current company are listed.
        If mBDRaldevel.Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            WH = WH + "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        ' Status '80' is always hidden, which is how bills cancelled by ExcluirContas disappear.
        ' With both checkboxes cleared, the filter also drops '00' and '90', so only bills in any
        ' other status remain.
        WH = WH + " and CodigoParticipante = '" & SqlTexto(txtCodigoCliente.Text) & "' and contas_rp.Situacao <> '80' "

        If chkCAbertas.Checked = False Then
            WH = WH + " And contas_rp.Situacao <> '00'"
        End If
        If chkCPagas.Checked = False Then
            WH = WH + " and contas_rp.Situacao <> '90'"
        End If
        ' The ORDER BY is appended after every optional filter because it must close the
        ' statement.
        WH = WH + " Order by Vencimento, Id"

        Dim j, From As String
        j = " "
        ' Left joins keep bills with no plan, cost center or billing type; their description
        ' columns then come back null instead of the row being dropped.
        j = j + "left join caixa_planocontas on caixa_planocontas.Codigo = Contas_RP.CPlanoContas "
        j = j + "left join CentroCusto on CentroCusto.Codigo = Contas_RP.CCentroCusto "
        j = j + "left join tipocobranca on tipocobranca.Codigo = Contas_RP.tipocobranca "

        From = "select contas_rp.* "
        From = From + ", caixa_planocontas.descricao as DPlanoContas "
        From = From + ", CentroCusto.descricao as DCentroCusto "
        From = From + ", tipocobranca.Descricao as DescTipoCobranca "
        From = From + " from contas_rp "
        From = From + j + WH


        Dim Tab As DataTable
        Tab = vlADOCom.FillTable(From)

        ' btnAlterar is reset here as well, because Pinta_grdContasEd returns early when TabPage2
        ' is not selected and would then leave the button's old state in place.
        mForms.cGridview.Fill(grdContasEd, Tab, Nothing)
        Me.Pinta_grdContasEd()
        btnAlterar.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs only while TabPage2 is shown. In one pass over the rows it colors paid ('90') rows
    ''' green, bolds checked (cSel) or edited (colSalvar) rows, counts and sums the checked rows,
    ''' and totals the checked open ('00') rows net of their discount for the payment labels.
    ''' </summary>
    Private Sub Pinta_grdContasEd()
        If tabAbas.SelectedTab.Name <> "TabPage2" Then Exit Sub


        Dim i, j As Integer, Fonte As Font, Existe As Boolean, SelecionadoALT, SelecionadoLIQ, SelecionadoEXC As Boolean
        SelecionadoEXC = False
        SelecionadoALT = False
        SelecionadoLIQ = False
        ' btnDesfazer starts hidden and is shown only when at least one checked row is already
        ' paid.
        btnDesfazer.Visible = False
        j = 0
        Dim fTotSel, fTot As Double
        fTotSel = 0
        fTot = 0

        ' lblTotLiquidar and lblQtdLiquidar hold raw numbers as text during the loop and are
        ' formatted only after it ends.
        lblTotLiquidar.Text = "0"
        lblQtdLiquidar.Text = "0"

        For i = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "90" Then
                For l = 0 To grdContasEd.Columns.Count - 1
                    grdContasEd.Rows(i).Cells(l).Style.ForeColor = Color.DarkGreen
                Next
                If grdContasEd.Rows(i).Cells("cSel").FormattedValue = True Then
                    btnDesfazer.Enabled = cPermissoes.DesfazerPagamento
                    btnDesfazer.Visible = True
                End If
            End If
            Fonte = vFonteGrade
            If grdContasEd.Rows(i).Cells("cSel").FormattedValue = True Then
                Fonte = vFonteGradeNegrito
                SelecionadoEXC = True
                j += 1
                ' Multiplying by 1 makes late binding turn the formatted cell text into a number
                ' before it is added.
                fTotSel += grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1

                If grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then
                    SelecionadoLIQ = True
                    ' Two checked open rows of 100 and 50, the first with a discount of 10, give a
                    ' total of 140 and a quantity of 2.
                    lblTotLiquidar.Text = lblTotLiquidar.Text * 1 + grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1
                    lblQtdLiquidar.Text = lblQtdLiquidar.Text * 1 + 1

                    ' A blank or non-numeric discount is skipped, so the row counts at its full
                    ' value.
                    If IsNumeric(grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue) Then
                        lblTotLiquidar.Text = lblTotLiquidar.Text * 1 - grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue * 1
                    End If

                End If

            End If

            If grdContasEd.Rows(i).Cells("colSalvar").FormattedValue = True Then
                Fonte = vFonteGradeNegrito
                SelecionadoALT = True
            End If
            For l = 0 To grdContasEd.Columns.Count - 1
                grdContasEd.Rows(i).Cells(l).Style.Font = Fonte
            Next
            ' fTot adds up every row, checked or not, for the "contas encontradas" label.
            fTot += grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1
        Next

        lblContasSel.Text = j & " contas selecionadas, no valor de R$ " & cFormat.Moeda(fTotSel, "", -1) & "."
        If j = 0 Then
            lblContasSel.Text = ""
        End If

        If j = 1 Then
            ' Replace changes every "as" in the text, so "1 contas selecionadas" becomes "1 conta
            ' selecionada"; the "R$" amount has no "as" to alter.
            lblContasSel.Text = lblContasSel.Text.Replace("as", "a")
        End If

        lblContasTot.Text = grdContasEd.Rows.Count & " contas encontradas, no valor de R$ " & cFormat.Moeda(fTot, "", -1) & "."
        If grdContasEd.Rows.Count = 0 Then
            lblContasTot.Text = ""
        End If
        If grdContasEd.Rows.Count = 1 Then
            lblContasTot.Text = lblContasTot.Text.Replace("as", "a")
        End If

        ' Formatting happens only now because the label text was still needed as a number during
        ' the loop.
        lblTotLiquidar.Text = cFormat.Moeda(lblTotLiquidar.Text, "", -1)
        ' With no checked open rows, the quantity label is cleared and the total shows "-".
        If lblQtdLiquidar.Text = "0" Then
            lblQtdLiquidar.Text = ""
            lblTotLiquidar.Text = "-"
        Else
            lblQtdLiquidar.Text = lblQtdLiquidar.Text + " contas, no valor de R$ "
            If lblQtdLiquidar.Text = "1 contas, no valor de R$ " Then
                lblQtdLiquidar.Text = lblQtdLiquidar.Text.Replace("as", "a")
            End If
        End If

        mForms.cGridview.PaintReadOnly(grdContasEd, Nothing)
        ' Each action button needs both a matching checked row and, for delete and pay, the user's
        ' permission.
        btnAlterar.Enabled = SelecionadoALT
        If cPermissoes.Excluir = True Then
            btnExcluir.Enabled = SelecionadoEXC
        Else
            btnExcluir.Enabled = False
        End If

        If cPermissoes.Liquidar = True Then
            btnLiquidar.Enabled = SelecionadoLIQ
        Else
            btnLiquidar.Enabled = False
        End If

    End Sub


    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Call Procura_Contas()
    End Sub

    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Call Procura_ClienteId()
    End Sub

    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click
        ' OpenModal returns only after the picker closes. An empty lblCodigo means nothing was
        ' chosen, and the labels are read before Dispose. Selecting fPrincipal and then Me puts
        ' focus back on this form.
        Call mForms.cForms.OpenModal(fPlanoContasCons)
        If fPlanoContasCons.lblCodigo.Text <> "" Then
            txtPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
            lblPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        End If
        fPlanoContasCons.Dispose()

        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click
        ' The shared picker is set up with its columns, title, table and search field before it
        ' opens; the chosen values are read back the same way as in btnFindPC_Click.
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        Call mForms.cForms.OpenModal(pGeral)
        If pGeral.lblCodigo.Text <> "" Then
            txtCentroCusto.Text = pGeral.lblCodigo.Text
            lblCentroCusto.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub btnFindCaixaInc_Click(sender As Object, e As EventArgs) Handles btnFindCaixaInc.Click

        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        ' vWhere limits the list to registers of the current company or those shared with code
        ' '*'.
        pGeral.vWhere = " and (CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') "
        Call mForms.cForms.OpenModal(pGeral)
        If pGeral.lblCodigo.Text <> "" Then
            txtCaixaInc.Text = pGeral.lblCodigo.Text
            lblCaixaInc.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        Call Me.ExcluirContas()
    End Sub

    ''' <summary>
    ''' Works in two passes. The first counts and sums the checked open ('00') rows for the
    ''' confirmation, and the second marks each of those rows '80' and removes its cash-statement
    ''' entry. Rows that are checked but in any other status are left alone.
    ''' </summary>
    Private Sub ExcluirContas()

        Dim Response As MsgBoxResult, j As Integer, fTotSel As Double
        j = 0
        fTotSel = 0
        For i = 0 To grdContasEd.Rows.Count - 1


            If grdContasEd.Rows(i).Cells("csel").FormattedValue = True And grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then
                j += 1
                fTotSel += grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1

            End If

        Next

        If j > 0 Then
            ' vbDefaultButton2 makes No the default answer, so pressing Enter cancels the
            ' operation.
            Response = MsgBox("Confirma a exclusão de " & j & " conta(s)," + vbNewLine + "no valor total de R$ " & cFormat.Moeda(fTotSel, "", -1) & " ?", vbQuestion + vbYesNo + vbDefaultButton2, "Confirmação de exclusão")
            If Response = MsgBoxResult.No Then     ' User chose No.
                Exit Sub
            End If
        Else
            Exit Sub
        End If


        For i = 0 To grdContasEd.Rows.Count - 1

            If grdContasEd.Rows(i).Cells("csel").FormattedValue = True And grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then

                ' Only the Id and the new status are set on this record before it is written.
                Dim C As New cContasRP.Conta
                C.Id = grdContasEd.Rows(i).Cells("colIdEd").FormattedValue
                C.Situacao = "80"

                Call cContasRP.Grava_Conta(C, vlADOCom)
                Dim Cx As New cCaixa.Movimento
                ' The "CP-" plus Id key matches the entry that btnLiquidar_Click creates for the
                ' same bill.
                Cx.Id_Referencia = "CP-" + C.Id
                Call cCaixa.ExcluiCaixaDemontrativo(Cx, vlADOCom)

            End If

        Next

        ' After the refresh the cancelled rows no longer appear, because status '80' is excluded
        ' from the query.
        Call Me.Procura_Contas()

    End Sub


    ''' <summary>
    ''' Fails only when no participant has been loaded; otherwise it returns True.
    ''' </summary>
    Private Function Confere_Dados_Alt() As Boolean

        If lblCliente.Text = "" Then Return False

        For i = 0 To grdContasEd.Rows.Count - 1

        Next

        Return True
    End Function

    Private Sub btnAlterar_Click(sender As Object, e As EventArgs) Handles btnAlterar.Click
        If Confere_Dados_Alt() = False Then Exit Sub

        ' Only rows whose colSalvar cell is checked are written, each one through a new record
        ' built from that row's cells.
        For i = 0 To grdContasEd.Rows.Count - 1

            If grdContasEd.Rows(i).Cells("colSalvar").FormattedValue = False Then Continue For

            Dim Conta As New cContasRP.Conta

            Conta.Id = grdContasEd.Rows(i).Cells("colIdEd").FormattedValue
            Conta.NumeroDocumento = grdContasEd.Rows(i).Cells("colEdDocumento").FormattedValue
            ' CDate and CDbl throw on text that is not a date or a number, which stops the loop
            ' and leaves the rows before it already saved.
            Conta.Vencimento = CDate(grdContasEd.Rows(i).Cells("colEdVencimento").FormattedValue)
            Conta.ValorParcela = CDbl(grdContasEd.Rows(i).Cells("colEdValor").FormattedValue)

            Conta.Observacao = grdContasEd.Rows(i).Cells("colEdObservacao").FormattedValue

            Conta.NumeroTituloBco = grdContasEd.Rows(i).Cells("colEdTitulo").FormattedValue.ToString()

            ' The code is taken from its hidden column only while the description column has text,
            ' so clearing the description also clears the stored code.
            If grdContasEd.Rows(i).Cells("colFCobranca").FormattedValue <> "" Then
                Conta.TipoCobranca = grdContasEd.Rows(i).Cells("colFCodForma").FormattedValue
            Else
                Conta.TipoCobranca = ""
            End If

            If grdContasEd.Rows(i).Cells("colEdPlanoContas").FormattedValue <> "" Then
                Conta.CPlanoContas = grdContasEd.Rows(i).Cells("colEdCodPC").FormattedValue
            Else
                Conta.CPlanoContas = ""
            End If

            If grdContasEd.Rows(i).Cells("colEdCentroCusto").FormattedValue <> "" Then
                Conta.CCentroCusto = grdContasEd.Rows(i).Cells("colEdCodCC").FormattedValue
            Else
                Conta.CCentroCusto = ""
            End If

            Conta.CodigoLoja = grdContasEd.Rows(i).Cells("colEdLoja").FormattedValue

            Dim Response As MsgBoxResult


            Call cContasRP.Grava_Conta(Conta, vlADOCom)


            ' Keeps the history code of the bill's cash-statement entry in step with its plan of
            ' accounts, matched by the same "CP-" key.
            vlADOCom.Comando_SQL("Update caixa_demonstrativo set CodigoHistorico = '" & SqlTexto(Conta.CPlanoContas) & "' where id_referencia = 'CP-" & SqlTexto(Conta.Id) & "'", False)

        Next

        Call Me.Procura_Contas()
        MsgBox("Alterações salvas.", vbInformation + vbOKOnly, "Aviso")
    End Sub

    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click
        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        pGeral.vWhere = " and (CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') "
        pGeral.Processa_Pesquisa()

        Call mForms.cForms.OpenModal(pGeral)
        If pGeral.lblCodigo.Text <> "" Then
            txtCaixa.Text = pGeral.lblCodigo.Text
            lblCaixa.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub


    ''' <summary>
    ''' The checks run in order: pending authorizations for "B3", a chosen register, a date that is
    ''' not in the future, a confirmation for dates more than 30 days back, and a hard stop at 90. A
    ''' date 100 days back is therefore confirmed first and then refused.
    ''' </summary>
    Private Sub btnLiquidar_Click(sender As Object, e As EventArgs) Handles btnLiquidar.Click
        If Not mSistema.cAuth_VerificaPendencias("B3") Then Exit Sub

        If lblCaixa.Text = "" Then
            MsgBox("Selecione o caixa destino do pagamento.", vbInformation + vbOKOnly, "Aviso")
            txtCaixa.SetFocus()
            Exit Sub
        End If

        ' The comparison includes the time of day, not only the date.
        If dtpPagamento.Value > Date.Now Then
            MsgBox("Data para pagamento inválida.", vbInformation + vbOKOnly, "Aviso")
            Exit Sub
        End If

        If dtpPagamento.Value < Date.Now.AddDays(-30) Then
            Dim Response0 = MsgBox("Data de pagamento com mais de 30 dias atrás." + vbNewLine & "Confirma pagamento ?", vbQuestion + vbYesNo + vbDefaultButton2, "Confirmação")
            If Response0 = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        If dtpPagamento.Value < Date.Now.AddDays(-90) Then
            MsgBox("Limite retroativo excedido (90 dias).", vbInformation + vbOKOnly, "Aviso")
            Exit Sub
        End If

        Dim j As Integer, fTotSel As Double
        j = 0
        fTotSel = 0
        For i = 0 To grdContasEd.Rows.Count - 1


            ' Only selected bills still open ("00") are counted and paid.
            If grdContasEd.Rows(i).Cells("csel").FormattedValue = True And grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then
                j += 1
                fTotSel += grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1

            End If

        Next

        If j > 0 Then
            Dim Response = MsgBox("Confirma o pagamento de " & j & " conta(s)," + vbNewLine + "no valor total de R$ " & cFormat.Moeda(fTotSel, "", -1) & " ?", vbQuestion + vbYesNo + vbDefaultButton2, "Confirmação de pagamento")
            If Response = MsgBoxResult.No Then     ' User chose No.
                Exit Sub
            End If
        Else
            Exit Sub
        End If


        ' For each checked open row, the bill is marked '90' with the payment date and register.
        ' An outgoing ('S') cash-statement entry net of discount is posted, followed by a cash
        ' payment record for the same amount.
        For i = 0 To grdContasEd.Rows.Count - 1

            If grdContasEd.Rows(i).Cells("csel").FormattedValue = True And grdContasEd.Rows(i).Cells("colSituacao").FormattedValue = "00" Then

                Dim Conta As New cContasRP.Conta

                Conta.Id = grdContasEd.Rows(i).Cells("colIdEd").FormattedValue
                Conta.DataPagamento = dtpPagamento.Value
                Conta.Situacao = "90"
                Conta.CodigoCaixa = txtCaixa.Text

                Dim Response As MsgBoxResult


                Call cContasRP.Grava_Conta(Conta, vlADOCom)


                Dim Mov As New cCaixa.Movimento

                Mov.Id_Referencia = "CP-" + Conta.Id
                ' The movement date combines the picker's day with the current clock time.
                Mov.DataMovimento = Format(dtpPagamento.Value, "yyyy-MM-dd ") + " " + Format(Date.Now, "HH:mm:ss")

                Mov.CodigoLoja = vgEmpresaCodigo
                Mov.CodigoCaixa = txtCaixa.Text
                Mov.CodigoParticipante = txtCodigoCliente.Text
                Mov.NomeParticipante = lblCliente.Text

                Mov.CPlanoContas = grdContasEd.Rows(i).Cells("colEdCodPC").FormattedValue
                Mov.CCentroCusto = grdContasEd.Rows(i).Cells("colEdCodCC").FormattedValue
                Mov.NumeroDocumento = grdContasEd.Rows(i).Cells("colEdDocumento").FormattedValue
                Mov.Complemento = grdContasEd.Rows(i).Cells("colEdObservacao").FormattedValue

                Mov.TipoES = "S"
                ' A bill of 200 with a discount of 15 posts 185, and the payment record below
                ' reuses that net value.
                Mov.Valor = grdContasEd.Rows(i).Cells("colEdValor").FormattedValue * 1
                If IsNumeric(grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue) Then
                    Mov.Valor -= grdContasEd.Rows(i).Cells("colEdDesconto").FormattedValue * 1
                End If

                cCaixa.LancaCaixaDemontrativo(Mov, vlADOCom)

                Dim P As New cCaixa.Pagamento

                P.DataMovimento = Format(dtpPagamento.Value, "yyyy-MM-dd ") + " " + Format(Date.Now, "HH:mm:ss")
                P.CodigoCaixa = Mov.CodigoCaixa
                P.Complemento = lblCliente.Text

                P.OrigemPagamento = "Pagamento de Conta"
                ' Every payment made here is recorded as cash ("Din"), whatever the billing type
                ' of the bill.
                P.CodigoPagamento = "Din"
                P.DescricaoPagamento = "Dinheiro"
                P.Valor = Mov.Valor

                P.TipoES = "S"


                Call cCaixa.LancaPagamento(P, vlADOCom)

            End If

        Next

        Call Me.Procura_Contas()
    End Sub

    ''' <summary>
    ''' Changing either status filter reruns the query at once.
    ''' </summary>
    Private Sub chkCAbertas_CheckedChanged(sender As Object, e As EventArgs) Handles chkCAbertas.CheckedChanged
        Call Me.Procura_Contas()
    End Sub

    Private Sub chkCPagas_CheckedChanged(sender As Object, e As EventArgs) Handles chkCPagas.CheckedChanged
        Call Me.Procura_Contas()
    End Sub


    ''' <summary>
    ''' Toggles the whole grid from the first row: if that row is checked, every row is cleared,
    ''' otherwise every row is checked.
    ''' </summary>
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        If grdContasEd.Rows.Count <= 0 Then Exit Sub

        Dim N As Boolean = Not grdContasEd.Rows(0).Cells("cSel").FormattedValue

        For i = 0 To grdContasEd.Rows.Count - 1
            grdContasEd.Rows(i).Cells("cSel").Value = N
        Next

    End Sub

End Class
