' Moves a purchase-entry form through its tabs. The product grid must pass validation before the
' taxation tab opens, the taxation step leads to the sale-price tab, and that step leads to the
' summary, which enables btnGravar. LblConcluidoB and LblConcluidoT work as step flags:
' Atualiza_GrdTributacao and Atualiza_GrdPrecoVenda run only while the flag reads "Editando", and
' the flag then becomes "Concluído". The form also looks up supplier, plan and cost-centre records
' through vlADOCom.FindRow, spreads freight and expenses over the grdPrecoVenda rows, and builds
' the instalment grid from lblTotalFinal.
Imports MySql.Data.MySqlClient

Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both next buttons stay disabled while this handler runs, including during the pause at the
    ''' end, so a second click cannot start it again; every early exit turns them back on.
    ''' </summary>
    Private Sub btnProximoB_Click(sender As Object, e As EventArgs) Handles btnProximoB.Click

        btnProximoB.Enabled = False
        btnProximoT.Enabled = False

        pnlST.Visible = True

        For i As Integer = 0 To grdProdutos.Rows.Count - 1
            ' A Firebrick description marks a row that is not yet linked to a registered product
            ' (grdProdutos_SelectionChanged uses the same colour to enable btnProdutoAdd), and any
            ' such row blocks the step.
            If grdProdutos.Rows(i).Cells("colbDescricao").Style.ForeColor = Color.Firebrick Then
                mPNAlert.ShowAlert("Falta relacionar produtos.", mPNAlert.PNAlertType.Warning, "")
                btnProximoT.Enabled = True
                btnProximoB.Enabled = True
                Exit Sub
            End If

            ' Rows with an empty description skip the subtotal check.
            If Not grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue <> "" Then Continue For

            If Not IsNumeric(grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue) Then
                mPNAlert.ShowAlert("Produto sem subtotal.", mPNAlert.PNAlertType.Warning, "")
                btnProximoT.Enabled = True
                btnProximoB.Enabled = True
                Exit Sub
            End If

        Next

        ' The taxation grid is rebuilt only while the flag reads "Editando", so going back and
        ' forward again without edits does not rebuild it.
        If LblConcluidoB.Text = "Editando" Then
            Atualiza_GrdTributacao()

            LblConcluidoB.Text = "Concluído"
        End If


        tabProd.SelectedTab = TabPage6
        btnAProdutos.PN_Checked = True

        btnFindProd.Visible = False
        btnProdutoAdd.Visible = False

        ' chkDifEstatual appears only when lblUF differs from vgEmpresaDados.UF; btnVoltarT hides
        ' it again, and toggling it calls Calcula_DifICMS.
        If lblUF.Text <> vgEmpresaDados.UF Then
            chkDifEstatual.Visible = True
        End If

        cFuncoes.TempoMilisec(750, False)
        ' DoEvents lets pending window messages, such as the tab change, be processed before the
        ' buttons are enabled again.
        Application.DoEvents()
        cFuncoes.TempoMilisec(250, True)

        btnProximoT.Enabled = True
        btnProximoB.Enabled = True

    End Sub

    ''' <summary>
    ''' Both NCM columns are normalised through cFormat.NCM, then cells where the registered data
    ''' and the XML data differ are highlighted: a bold cost when unit value and unit cost differ,
    ''' and Firebrick text for a differing NCM or ICMS CST. This method only sets styles and never
    ''' resets them.
    ''' </summary>
    Private Sub Pinta_GrdTributacao()

        For i As Integer = 0 To grdTributacao.Rows.Count - 1

            ' Both NCMs are reformatted first, so the comparison below sees equal codes in the
            ' same layout.
            grdTributacao.Rows(i).Cells("coltNCMProd").Value = cFormat.NCM(grdTributacao.Rows(i).Cells("coltNCMProd").FormattedValue)
            grdTributacao.Rows(i).Cells("coltNCM_XML").Value = cFormat.NCM(grdTributacao.Rows(i).Cells("coltNCM_XML").FormattedValue)

            If grdTributacao.Rows(i).Cells("coltValorUnitario").FormattedValue <> grdTributacao.Rows(i).Cells("coltCustoUnitario").FormattedValue Then
                grdTributacao.Rows(i).Cells("coltCustoUnitario").Style.Font = New System.Drawing.Font("Segoe UI", 10, System.Drawing.FontStyle.Bold)
            End If

            If grdTributacao.Rows(i).Cells("coltNCMProd").FormattedValue <> grdTributacao.Rows(i).Cells("coltNCM_XML").FormattedValue Then
                grdTributacao.Rows(i).Cells("coltNCMProd").Style.ForeColor = Color.Firebrick
            End If

            ' CSTs are compared after Converte_ICMS_CST, so codes that convert to the same value
            ' are not flagged.
            If Converte_ICMS_CST(grdTributacao.Rows(i).Cells("coltCST_ICMSCad").FormattedValue) <> Converte_ICMS_CST(grdTributacao.Rows(i).Cells("coltCST_ICMSXml").FormattedValue) Then
                grdTributacao.Rows(i).Cells("coltCST_ICMSCad").Style.ForeColor = Color.Firebrick
            End If

        Next


    End Sub
    ''' <summary>
    ''' Returns to the product step and reverses what btnProximoB_Click showed or hid.
    ''' </summary>
    Private Sub btnVoltarT_Click(sender As Object, e As EventArgs) Handles btnVoltarT.Click
        tabProd.SelectedTab = TabPage5
        btnFindProd.Visible = True
        btnProdutoAdd.Visible = True
        chkDifEstatual.Visible = False
        pnlST.Visible = False
    End Sub

    Private Sub btnProximoT_Click(sender As Object, e As EventArgs) Handles btnProximoT.Click


        btnProximoT.Enabled = False
        btnProximoF.Enabled = False

        ' The flag is set to "Concluído" before Atualiza_GrdPrecoVenda runs, so the price grid is
        ' rebuilt only on the first pass after an edit.
        If LblConcluidoT.Text = "Editando" Then
            LblConcluidoT.Text = "Concluído"
            Atualiza_GrdPrecoVenda()

            If IsNumeric(varNfe.NFeTotalizador.ValorFrete) Then
                If varNfe.NFeTotalizador.ValorFrete * 1 > 0 Then

                End If
            End If

        End If

        ' The form moves on only when the flag reads "Concluído", which the block above guarantees
        ' for a flag that read "Editando".
        If LblConcluidoT.Text = "Concluído" Then
            tabAbas.SelectedTab = TabPage3
            btnAPrecoVenda.PN_Checked = True

        End If

        cFuncoes.TempoMilisec(750, False)
        Application.DoEvents()
        cFuncoes.TempoMilisec(250, True)

        btnProximoT.Enabled = True
        btnProximoF.Enabled = True

    End Sub

    Private Sub btnVoltarF_Click(sender As Object, e As EventArgs) Handles btnVoltarF.Click
        tabAbas.SelectedTab = TabPage2
        tabProd.SelectedTab = TabPage6
    End Sub

    ''' <summary>
    ''' Totals are recalculated every time the summary opens, and btnGravar is enabled only on this
    ''' path.
    ''' </summary>
    Private Sub btnProximoF_Click(sender As Object, e As EventArgs) Handles btnProximoF.Click

        Calcula_Total(True)

        tabAbas.SelectedTab = TabPage4
        btnAResumo.PN_Checked = True
        btnGravar.Enabled = True


    End Sub

    Private Sub btnVoltarR_Click(sender As Object, e As EventArgs) Handles btnVoltarR.Click
        tabAbas.SelectedTab = TabPage3
    End Sub

    Private Sub btnAConsCompras_Click(sender As Object, e As EventArgs) Handles btnAConsCompras.Click
        mForms.cForms.openChildForm(fConsultaCompras)
    End Sub


    Private Sub btnFindProd_Click(sender As Object, e As EventArgs) Handles btnFindProd.Click

        mForms.cForms.OpenModal(fConsultaProdutos)

        ' The product chosen in the modal search is applied to the current row; when no row is
        ' current, the first row is used.
        If grdProdutos.Rows.Count = 0 Then Exit Sub
        If IsNothing(grdProdutos.CurrentRow) Then grdProdutos.CurrentCell = grdProdutos.Rows.Item(0).Cells("colbCodigoProduto")

        Procura_Produto(fConsultaProdutos.lblCodigo.Text, grdProdutos.CurrentRow.Index)

        ' Selecting the main form and then this one returns focus here after the modal window
        ' closes.
        fPrincipal.Select()
        Me.Select()

    End Sub


    ''' <summary>
    ''' Sets up the shared pGeral search on the clientes table with Nome as vCampoLike. The chosen
    ''' code is read before pGeral is disposed, and the supplier is then loaded from that code.
    ''' </summary>
    Private Sub btnFindFornec_Click(sender As Object, e As EventArgs) Handles btnFindFornec.Click

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)


        pGeral.lblTitulo.Text = "Pesquisa de Fornecedores"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"

        mForms.cForms.OpenModal(pGeral)

        txtCodigoFornec.Text = pGeral.lblCodigo.Text

        pGeral.Dispose()

        Procura_Fornecedor(txtCodigoFornec)

        fPrincipal.Select()
        Me.Select()

    End Sub

    ''' <summary>
    ''' Opens the product registration form and fills it from the current grdProdutos row:
    ''' description, barcode digits only, the XML NCM, and the supplier code as reference. It then
    ''' calls Procura_NCM there.
    ''' </summary>
    Private Sub btnProdutoAdd_Click(sender As Object, e As EventArgs) Handles btnProdutoAdd.Click

        Dim vX As Integer

        mForms.cForms.openChildForm(fProdutosCad)

        If IsNothing(grdProdutos.CurrentRow) Then Exit Sub

        vX = grdProdutos.CurrentRow.Index

        fProdutosCad.txtDescricao.Text = grdProdutos.Rows(vX).Cells("colbDescricao").FormattedValue
        fProdutosCad.txtCodigoBarras.Text = cFormat.Somente_Numero(grdProdutos.Rows(vX).Cells("colbCodigoBarras").FormattedValue, "")
        fProdutosCad.txtNCM.Text = grdProdutos.Rows(vX).Cells("colbNCM_XML").FormattedValue
        fProdutosCad.txtReferencia.Text = grdProdutos.Rows(vX).Cells("colbCodigoFornecedor").FormattedValue

        fProdutosCad.Procura_NCM()

    End Sub

    ''' <summary>
    ''' Text shorter than 11 characters is treated as a code and goes through cFormat.Digito6;
    ''' longer text is treated as a CPF and goes through cFormat.Format_CPFCNPJ. For example, "42"
    ''' is matched against Codigo, while "12345678901" is matched against CPF. Both fields call this
    ''' method, so the text length alone picks the branch.
    ''' </summary>
    Private Sub Procura_Fornecedor(ByVal varTxt As PN_Text)

        Dim vSQL As String = ""
        Dim vWhere As String = ""

        If varTxt.Text.Length < 11 Then
            varTxt.Text = cFormat.Digito6(varTxt.Text)
            ' If the formatted text equals TextAnterior, the value has not changed and no query is
            ' run.
            If varTxt.Text = varTxt.TextAnterior Then
                Exit Sub
            End If
            ' EscapeString escapes quote characters before the value is placed inside the
            ' single-quoted literal.
            vWhere = "Where Codigo = '" & MySqlHelper.EscapeString(varTxt.Text) & "' "

        Else
            varTxt.Text = cFormat.Format_CPFCNPJ(varTxt.Text, False)
            If varTxt.Text = varTxt.TextAnterior Then
                Exit Sub
            End If
            vWhere = "Where CPF = '" & MySqlHelper.EscapeString(varTxt.Text) & "' "

        End If

        Dim vSelect As String = ""

        vSQL &= "Select * from clientes "
        vSQL &= vWhere

        Dim vLinha As DataRow = vlADOCom.FindRow(vSQL)

        ' The found record overwrites both txtCodigoFornec and txtCPF, so a search by either field
        ' fills both.
        lblFornecedor.Text = vLinha.Item("Nome").ToString
        txtCodigoFornec.Text = vLinha.Item("Codigo").ToString
        txtCPF.Text = vLinha.Item("CPF").ToString

    End Sub

    Private Sub txtCodigoFornec_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoFornec.TextChangeComplete
        Procura_Fornecedor(txtCodigoFornec)
    End Sub
    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Procura_Fornecedor(txtCPF)
    End Sub
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
    End Sub

    Private Sub lblChaveXml_Click(sender As Object, e As EventArgs) Handles lblChaveXml.Click
        ' Only the digits of the displayed key are copied.
        Clipboard.SetText(cFormat.Somente_Numero(lblChaveXml.Text, ""))
        mPNAlert.ShowAlert("Chave copiada.", mPNAlert.PNAlertType.Info, "")
    End Sub

    Private Sub chkDifEstatual_CheckedChanged(sender As Object, e As EventArgs) Handles chkDifEstatual.CheckedChanged
        Calcula_DifICMS()
    End Sub

    Private Sub btnCalcular_Click(sender As Object, e As EventArgs) Handles btnCalcular.Click
        CalculaDespesasExtra()
    End Sub

    ''' <summary>
    ''' Spreads txtFrete, then txtDespesas, over the described rows of grdPrecoVenda in proportion
    ''' to each row's subtotal, expressed per unit. It builds colfCustoTotal, recomputes the
    ''' weighted average cost against current stock, and finally calls Calcula_Sugestao for each
    ''' row.
    ''' </summary>
    Private Sub CalculaDespesasExtra()

        'Frete
        'Despesas

        Dim varFrete As Double
        Dim varDespesas As Double

        Dim vTotalProdutos As Double = 0
        Dim vRateio As Double = 0

        ' Empty fields become "0", so the multiplication below turns them into zero.
        If txtFrete.Text = "" Then txtFrete.Text = "0"
        If txtDespesas.Text = "" Then txtDespesas.Text = "0"

        varFrete = txtFrete.Text * 1
        varDespesas = txtDespesas.Text * 1

        For i As Integer = 0 To grdPrecoVenda.RowCount - 1
            If grdPrecoVenda.Rows(i).Cells("colfDescricao").FormattedValue = "" Then
                Continue For
            End If
            vTotalProdutos += grdPrecoVenda.Rows(i).Cells("colfSubtotal").FormattedValue

        Next

        ' The rate is freight per currency unit of product: freight 50 over products 1000 gives
        ' 0.05.
        vRateio = varFrete / vTotalProdutos

        For i As Integer = 0 To grdPrecoVenda.RowCount - 1

            If grdPrecoVenda.Rows(i).Cells("colfDescricao").FormattedValue = "" Then
                Continue For
            End If

            ' Per-unit freight is subtotal × rate ÷ quantity: a subtotal of 200 at rate 0.05 with
            ' quantity 4 gives 10 ÷ 4 = 2.50.
            grdPrecoVenda.Rows(i).Cells("colfFrete").Value = cFormat.Moeda(grdPrecoVenda.Rows(i).Cells("colfSubtotal").FormattedValue * vRateio / grdPrecoVenda.Rows(i).Cells("colfQuantidade").FormattedValue, "", -1)

            ' colfCustoTotal here is the XML cost plus freight; the expenses loop adds to it
            ' afterwards, so this loop must run first.
            grdPrecoVenda.Rows(i).Cells("colfCustoTotal").Value = cFormat.Moeda(grdPrecoVenda.Rows(i).Cells("colfCustoXML").FormattedValue * 1 + grdPrecoVenda.Rows(i).Cells("colfFrete").FormattedValue * 1, "", -1)

            Dim vX As Double
            ' The weighted average is (stock × current average cost + quantity × new unit cost) ÷
            ' (stock + quantity). For example, stock 10 at 5.00 plus 4 at 7.00 gives 78 ÷ 14 ≈
            ' 5.57. It reads grdProdutos at the same row index as grdPrecoVenda.
            vX = grdProdutos.Rows(i).Cells("colbEstoque").FormattedValue * grdProdutos.Rows(i).Cells("colbCustoMedio").Value

            vX += grdPrecoVenda.Rows(i).Cells("colfQuantidade").FormattedValue * grdPrecoVenda.Rows(i).Cells("colfCustoTotal").FormattedValue
            vX = vX / (grdProdutos.Rows(i).Cells("colbEstoque").FormattedValue * 1 + grdPrecoVenda.Rows(i).Cells("colfQuantidade").FormattedValue)

            grdPrecoVenda.Rows(i).Cells("colfCustoMedio").Value = cFormat.Moeda(vX, "", -1)
        Next

        'Despesas extras

        vRateio = varDespesas / vTotalProdutos

        For i As Integer = 0 To grdPrecoVenda.RowCount - 1

            If grdPrecoVenda.Rows(i).Cells("colfDescricao").FormattedValue = "" Then
                Continue For
            End If

            ' Expenses use the same proportional per-unit split as freight and are added to a cost
            ' that already includes freight.
            grdPrecoVenda.Rows(i).Cells("colfDespesas").Value = cFormat.Moeda(grdPrecoVenda.Rows(i).Cells("colfSubtotal").FormattedValue * vRateio / grdPrecoVenda.Rows(i).Cells("colfQuantidade").FormattedValue, "", -1)

            grdPrecoVenda.Rows(i).Cells("colfCustoTotal").Value = cFormat.Moeda(grdPrecoVenda.Rows(i).Cells("colfCustoTotal").FormattedValue * 1 + grdPrecoVenda.Rows(i).Cells("colfDespesas").FormattedValue * 1, "", -1)

            ' Calcula_Sugestao runs only after the row's freight and expenses are both included in
            ' its cost.
            Calcula_Sugestao(i)

        Next


    End Sub

    ''' <summary>
    ''' btnProdutoAdd is enabled only for Firebrick (unlinked) rows, and btnExcluirItem only for
    ''' rows that have a description.
    ''' </summary>
    Private Sub grdProdutos_SelectionChanged(sender As Object, e As EventArgs) Handles grdProdutos.SelectionChanged
        If IsNothing(grdProdutos.CurrentRow) Then Exit Sub
        Dim vX As Integer = grdProdutos.CurrentRow.Index

        If grdProdutos.Rows(vX).Cells("colbDescricao").Style.ForeColor = Color.Firebrick Then
            btnProdutoAdd.Enabled = True
        Else
            btnProdutoAdd.Enabled = False
        End If

        If grdProdutos.Rows(vX).Cells("colbDescricao").FormattedValue <> "" Then
            btnExcluirItem.Enabled = True
        Else
            btnExcluirItem.Enabled = False
        End If

    End Sub

    Private Sub btnExcluirItem_Click(sender As Object, e As EventArgs) Handles btnExcluirItem.Click

        Dim vX As Integer = grdProdutos.CurrentRow.Index

        If grdProdutos.Rows(vX).Cells("colbDescricao").FormattedValue <> "" Then

            ' DefaultButton2 makes No the default answer, so pressing Enter keeps the item.
            Dim vExclui As MsgBoxResult = MsgBox("Confirma excluir item : " & vbNewLine & grdProdutos.Rows(vX).Cells("colbDescricao").FormattedValue & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")

            If vExclui = MsgBoxResult.No Then Exit Sub

        Else
            btnExcluirItem.Enabled = False
            Exit Sub
        End If

        Try
            grdProdutos.Rows.Remove(grdProdutos.CurrentRow)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtPlanoContas.TextChangeComplete
        Procura_PlanoContas()
    End Sub
    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCusto()
    End Sub

    ''' <summary>
    ''' The code is formatted through cFormat.SubGrupo, and an unchanged non-empty code is not
    ''' queried again. An empty code is still queried.
    ''' </summary>
    Private Sub Procura_PlanoContas()

        txtPlanoContas.Text = cFormat.SubGrupo(txtPlanoContas.Text)
        If txtPlanoContas.Text = txtPlanoContas.TextAnterior And txtPlanoContas.Text <> "" Then
            Exit Sub
        End If


        ' The description is cleared before the query, so the old description does not remain
        ' beside a new code.
        lblPlanoContas.Text = ""

        Dim vSQL As String = ""
        Dim vWhere As String = "Where Codigo = '" & MySqlHelper.EscapeString(txtPlanoContas.Text) & "' "

        Dim vSelect As String = ""


        vSQL = "Select * from caixa_planocontas "
        vSQL &= vSelect
        vSQL &= vWhere

        Dim vLinha As DataRow = vlADOCom.FindRow(vSQL)

        txtPlanoContas.Text = vLinha.Item("Codigo").ToString
        lblPlanoContas.Text = vLinha.Item("Descricao").ToString
    End Sub

    ''' <summary>
    ''' Uses the same pattern as Procura_PlanoContas, against the centrocusto table.
    ''' </summary>
    Private Sub Procura_CentroCusto()

        txtCentroCusto.Text = cFormat.SubGrupo(txtCentroCusto.Text)
        If txtCentroCusto.Text = txtCentroCusto.TextAnterior And txtCentroCusto.Text <> "" Then
            Exit Sub
        End If


        lblCentroCusto.Text = ""

        Dim vSQL As String = ""

        Dim vWhere As String = "Where Codigo = '" & MySqlHelper.EscapeString(txtCentroCusto.Text) & "' "
        Dim vSelect As String = ""

        vSQL = "Select * from centrocusto "
        vSQL &= vSelect
        vSQL &= vWhere

        Dim vLinha As DataRow = vlADOCom.FindRow(vSQL)

        txtCentroCusto.Text = vLinha.Item("Codigo").ToString
        lblCentroCusto.Text = vLinha.Item("Descricao").ToString

    End Sub


    ''' <summary>
    ''' Copies the code and description from the modal fPlanoContasCons before disposing of it.
    ''' </summary>
    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click

        mForms.cForms.OpenModal(fPlanoContasCons)

        txtPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
        lblPlanoContas.Text = fPlanoContasCons.lblDescricao.Text

        fPlanoContasCons.Dispose()

        fPrincipal.Select()
        Me.Select()


    End Sub

    ''' <summary>
    ''' Reuses pGeral to search centrocusto by Descricao; the code and description are read back
    ''' before Dispose.
    ''' </summary>
    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Centro de Custo"
        pGeral.vTabela = "centrocusto"

        pGeral.vCampoLike = "Descricao"

        mForms.cForms.OpenModal(pGeral)

        txtCentroCusto.Text = pGeral.lblCodigo.Text
        lblCentroCusto.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub btnLPagar_Click(sender As Object, e As EventArgs) Handles btnLPagar.Click

        mForms.cForms.openChildForm(fContasPagar)

    End Sub

    ''' <summary>
    ''' The grid becomes editable only after instalments are generated, so due dates and values can
    ''' then be adjusted by hand.
    ''' </summary>
    Private Sub btnGerar_Click(sender As Object, e As EventArgs) Handles btnGerar.Click
        CalculaParcelas()
        grdVencimentos.ReadOnly = False
    End Sub


    ''' <summary>
    ''' Splits the invoice total into txtParcelas monthly instalments from the issue date; the
    ''' last one takes the rounding difference.
    ''' </summary>
    Private Sub CalculaParcelas()
        ' Val returns 0 for non-numeric text, so any count below 1 becomes 1 and is written back
        ' to the field.
        Dim vParcelas As Integer = Val(txtParcelas.Text)
        If vParcelas < 1 Then vParcelas = 1
        txtParcelas.Text = vParcelas

        Dim vTotal As Double = CDbl(lblTotalFinal.Text)
        ' With a total of 100.00 and 3 instalments, each gets 33.33 and the last gets 100 − 66.66
        ' = 33.34.
        Dim vValorParcela As Double = Math.Round(vTotal / vParcelas, 2)

        ' Existing rows are cleared, so generating again replaces the instalments instead of
        ' adding to them.
        grdVencimentos.Rows.Clear()
        For i = 1 To vParcelas
            Dim vValor As Double = vValorParcela
            If i = vParcelas Then vValor = Math.Round(vTotal - vValorParcela * (vParcelas - 1), 2)
            ' Each row gets a document like "NFe.<nota>/001" and a due date i months after
            ' dtpEmissao, so the first falls one month after issue.
            grdVencimentos.Rows.Add("NFe." & txtNotaFiscal.Text & "/" & Format(i, "000"), Format(dtpEmissao.Value.AddMonths(i), "dd/MM/yyyy"), cFormat.Moeda(vValor))
        Next
    End Sub

End Class
