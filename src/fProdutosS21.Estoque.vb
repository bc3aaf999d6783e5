' Stock and navigation handlers for the product form. Three stock actions (count correction,
' transfer between locations and write-off) each run their Verifica_ check first and post nothing
' if it fails. Postings go through cBDEstoque.Produtos_MovEstoque with a type letter, "C", "S" or
' "E", and the values typed on the tab, and each action ends with Limpa_Tela and a success alert.
' A write-off also records a cash outflow through cCaixa. The other handlers switch tabs, open
' related child forms seeded with the current product, or chain a Procura_ lookup before an
' Atualiza_ refresh when a field finishes changing.
Partial Public Class fProdutosS21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both save buttons share this handler. The screen is cleared and focus returns to the product
    ''' code only when Grava_Registro returns True, so a failed save leaves the entered data on
    ''' screen.
    ''' </summary>
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click, btnSalvarPromocao.Click

        If Grava_Registro() = True Then
            Limpa_Tela()
            Me.txtCodigoProduto.SetFocus()
        End If

    End Sub

    ''' <summary>
    ''' Discards the current edits without saving. Focus goes to the barcode field, not to the
    ''' product code as after a save.
    ''' </summary>
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
        Me.txtCodigoBarras.SetFocus()
    End Sub

    ''' <summary>
    ''' Validation reads the location label, not the typed code, so a code whose lookup left the
    ''' label empty is rejected. The count is only checked for being empty; unlike the write-off
    ''' check, nothing here tests that it is numeric.
    ''' </summary>
    Private Function Verifica_EstoqueCorrigir() As Boolean
        If Me.lblECLocal.Text = "" Then
            mPNAlert.ShowAlert("Selecione um local.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Me.txtECEstoqueCont.Text = "" Then
            mPNAlert.ShowAlert("Digite uma contagem.", mPNAlert.PNAlertType.Warning, "")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnECCorrigir_Click(sender As Object, e As EventArgs) Handles btnECCorrigir.Click
        If Verifica_EstoqueCorrigir() = False Then
            Exit Sub
        End If

        ' Posts a "C" movement with the counted quantity and a zero value. The location passed is
        ' the typed code from the text box, while validation looked at its label.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc,
                                        "",
                                        Date.Now,
                                        Me.txtECLocal.Text,
                                        Me.txtCodigoProduto.Text,
                                        Me.txtECEstoqueCont.Text,
                                        "C",
                                        "Correção",
                                        Me.txtECComplemento.Text,
                                        0)

        ' The typed cost is reformatted through cFormat.Moeda before it is compared as text with
        ' lblCustoUlt. The product row is written and the change logged only when the two texts
        ' differ.
        Me.txtCusto.Text = cFormat.Moeda(Me.txtCusto.Text, "", -1)
        If Me.txtCusto.Text <> Me.lblCustoUlt.Text Then
            ' The product row is found with a filter built from lblID, and its
            ' UCusto_NotaFiscalGeral field gets the formatted cost text before UpdateRow is
            ' called.
            Dim vlRegistro As DataRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" & Me.lblID.Text & "'")
            vlRegistro("UCusto_NotaFiscalGeral") = Me.txtCusto.Text
            vlADOCom.UpdateRow(Nothing)
            ' The access log keeps both the old cost text and the new one, so the change can be
            ' traced later.
            cUsuario.Grava_Log_Acessos(vgUsuario, vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Custo.Alterar", Me.lblID.Text, "Alterado de : " & Me.lblCustoUlt.Text & " para : " & Me.txtCusto.Text, vgADOComLoc2, "")
        End If

        ' Clearing runs only after the posting and the cost update, because both of those steps
        ' read values from the form's fields.
        Limpa_Tela()
        mPNAlert.ShowAlert("Correção feita com Sucesso.", mPNAlert.PNAlertType.Success, "")
    End Sub

    ''' <summary>
    ''' The checks run in order. Both locations must be resolved before their labels are compared,
    ''' and the quantity is tested last. Equal label texts are treated as the same location.
    ''' </summary>
    Private Function Verifica_EstoqueTransf() As Boolean
        If Me.lblETLocalOrig.Text = "" Then
            mPNAlert.ShowAlert("Selecione um Local de Origem.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Me.lblETLocalDest.Text = "" Then
            mPNAlert.ShowAlert("Selecione um Local de Destino.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Me.lblETLocalDest.Text = Me.lblETLocalOrig.Text Then
            mPNAlert.ShowAlert("Os locais não podem ser iguais.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Me.txtETQuantidade.Text = "" Then
            mPNAlert.ShowAlert("Digite uma quantidade.", mPNAlert.PNAlertType.Warning, "")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnETTransferir_Click(sender As Object, e As EventArgs) Handles btnETTransferir.Click
        Dim lcValor As Double

        If Verifica_EstoqueTransf() = False Then
            Exit Sub
        End If

        ' The unit value defaults to 0 and takes the last cost only when that text is numeric and
        ' above zero. For example, "3.5" gives 3.5, while "abc" or "-2" gives 0.
        lcValor = "0"
        If IsNumeric(Me.lblCustoUlt.Text) Then
            If CDbl(Me.lblCustoUlt.Text) * 1 > 0 Then
                lcValor = CDbl(Me.lblCustoUlt.Text) * 1
            End If
        End If

        ' A transfer is two postings with the same quantity, complement and unit value: first an
        ' exit "S" at the origin, then an entry "E" at the destination. Each posting reads
        ' Date.Now separately.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc,
                                        "",
                                        Date.Now,
                                        Me.txtETLocalOrig.Text,
                                        Me.txtCodigoProduto.Text,
                                        Me.txtETQuantidade.Text,
                                        "S",
                                        "Transferência",
                                        Me.txtETComplemento.Text,
                                        lcValor)

        cBDEstoque.Produtos_MovEstoque(vgADOComLoc,
                                        "",
                                        Date.Now,
                                        Me.txtETLocalDest.Text,
                                        Me.txtCodigoProduto.Text,
                                        Me.txtETQuantidade.Text,
                                        "E",
                                        "Transferência",
                                        Me.txtETComplemento.Text,
                                        lcValor)


        Limpa_Tela()
        mPNAlert.ShowAlert("Transferência feita com Sucesso.", mPNAlert.PNAlertType.Success, "")

    End Sub

    ''' <summary>
    ''' This is the only validation that checks the quantity and the cost are numeric. That matters
    ''' because the write-off multiplies the two to value the cash movement. The cost centre field
    ''' is not checked.
    ''' </summary>
    Private Function Verifica_EstoqueBaix() As Boolean
        If Me.lblEBPlanoContas.Text = "" Then
            mPNAlert.ShowAlert("Selecione um Plano de Contas.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Me.lblEBLocal.Text = "" Then
            mPNAlert.ShowAlert("Selecione um Local.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Me.txtEBQuantidade.Text = "" Then
            mPNAlert.ShowAlert("Digite uma quantidade.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Not IsNumeric(Me.txtEBQuantidade.Text) Then
            mPNAlert.ShowAlert("Digite uma quantidade válida.", mPNAlert.PNAlertType.Warning, "")
            Return False
        ElseIf Not IsNumeric(Me.lblEBCusto.Text) Then
            mPNAlert.ShowAlert("Produto sem custo válido.", mPNAlert.PNAlertType.Warning, "")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnEBBaixar_Click(sender As Object, e As EventArgs) Handles btnEBBaixar.Click
        If Verifica_EstoqueBaix() = False Then
            Exit Sub
        End If

        ' The stock side of the write-off posts an exit "S" with a zero value. The money amount is
        ' recorded in the cash movement built below.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc,
                                        "",
                                        Date.Now,
                                        Me.txtEBLocal.Text,
                                        Me.txtCodigoProduto.Text,
                                        Me.txtEBQuantidade.Text,
                                        "S",
                                        "Baixa",
                                        Me.txtEBMotivo.Text,
                                        0)

        ' The cash movement uses the fixed cash code "Estoque" and type "S". It takes the
        ' plan-of-accounts and cost-centre codes typed on the write-off tab, and the motive text
        ' as its complement.
        Dim vlMovimento As New cCaixa.Movimento
        vlMovimento.Id_Referencia = ""
        vlMovimento.DataMovimento = Now
        vlMovimento.CodigoCaixa = "Estoque"
        vlMovimento.CPlanoContas = Me.txtEBPlanoContas.Text
        vlMovimento.CCentroCusto = Me.txtEBCentroCusto.Text
        vlMovimento.Complemento = Me.txtEBMotivo.Text
        vlMovimento.TipoES = "S"
        ' Quantity and the cost label must both parse as numbers here, which validation checks
        ' before anything is posted. For example, cost 2.50 and quantity 4 post a cash
        ' outflow of 10.00.
        vlMovimento.Valor = CDbl(Me.lblEBCusto.Text) * CDbl(Me.txtEBQuantidade.Text)
        cCaixa.LancaCaixaDemontrativo(vlMovimento, vgADOComLoc)

        Limpa_Tela()
        mPNAlert.ShowAlert("Produto Baixado com Sucesso.", mPNAlert.PNAlertType.Success, "")
    End Sub

    ''' <summary>
    ''' The title and the target table are set before Show, so the simple registration form opens
    ''' already set up for the "fabricantes" table.
    ''' </summary>
    Private Sub btnAddM_Click(sender As Object, e As EventArgs) Handles btnAddM.Click
        fCadastroSimples.lblTitulo.Text = "Cadastro de Fabricantes"
        fCadastroSimples.vTabela = "fabricantes"
        fCadastroSimples.Show()
        fCadastroSimples.Select()
    End Sub

    ''' <summary>
    ''' The barcode lookup runs when the custom LostFocus2 event fires on the barcode field.
    ''' </summary>
    Private Sub txtCodigoBarras_LostFocus2(sender As Object, e As EventArgs) Handles txtCodigoBarras.LostFocus2
        Procura_Produto_CBarras()
    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        Me.tabAbas.SelectedTab = Me.TabPage1
    End Sub

    Private Sub btnAEstoque_Click(sender As Object, e As EventArgs) Handles btnAEstoque.Click
        Me.tabAbas.SelectedTab = Me.TabPage2
    End Sub

    Private Sub btnEAlteracao_Click(sender As Object, e As EventArgs) Handles btnEAlteracao.Click
        Me.tabEstoque.SelectedTab = Me.TabPage4
    End Sub

    Private Sub btnETransferir_Click(sender As Object, e As EventArgs) Handles btnETransferir.Click
        Me.tabEstoque.SelectedTab = Me.TabPage3
    End Sub
    ''' <summary>
    ''' Each location field first runs its lookup and then refreshes the stock shown for that
    ''' location, always in that order.
    ''' </summary>
    Private Sub txtECLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECLocal.TextChangeComplete
        Procura_LocalC()
        Atualiza_EstoqueProd()
    End Sub
    Private Sub txtETLocalDest_TextChangeComplete(sender As Object, e As EventArgs) Handles txtETLocalDest.TextChangeComplete
        Procura_LocalTDest()
        Atualiza_EstoqueProdTransfDest()
    End Sub

    Private Sub txtETLocalOrig_TextChangeComplete(sender As Object, e As EventArgs) Handles txtETLocalOrig.TextChangeComplete
        Procura_LocalTOrig()
        Atualiza_EstoqueProdTransfOrig()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so the declaration does not attach it to any event.
    ''' </summary>
    Private Sub txtETCodProd_TextChangeComplete(sender As Object, e As EventArgs)
        Procura_ProdutoTransf()
    End Sub

    Private Sub txtEBPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBPlanoContas.TextChangeComplete
        Procura_PlanoContasB()
    End Sub

    Private Sub txtEBCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBCentroCusto.TextChangeComplete
        Procura_CentroCustoB()
    End Sub

    Private Sub txtEBCaixaInc_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBCaixaInc.TextChangeComplete
        Procura_CaixaB()
    End Sub

    Private Sub txtEBLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBLocal.TextChangeComplete
        Procura_LocalB()
        Atualiza_EstoqueProdBaix()
    End Sub

    Private Sub txtECEstoqueCont_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECEstoqueCont.TextChangeComplete

    End Sub


    Private Sub btnBaixar_Click(sender As Object, e As EventArgs) Handles btnBaixar.Click
        Me.tabEstoque.SelectedTab = Me.TabPage5
    End Sub

    Private Sub pnlDetEstoque_Click(sender As Object, e As EventArgs) Handles btnDetEstoque.Click

    End Sub

    ''' <summary>
    ''' Pressing Enter on the origin location moves the cursor to the destination location.
    ''' </summary>
    Private Sub txtETLocalOrig_KeyPressEnter(sender As Object, e As EventArgs) Handles txtETLocalOrig.KeyPressEnter
        Me.txtETLocalDest.SetFocus()
    End Sub

    ''' <summary>
    ''' Returns to the registration tab and marks its navigation button as checked, then clears the
    ''' form and focuses the barcode field.
    ''' </summary>
    Private Sub btnLimparPromocao_Click(sender As Object, e As EventArgs) Handles btnLimparPromocao.Click
        Me.tabAbas.SelectedTab = Me.TabPage1
        Me.btnACadastro.PN_Checked = True
        Limpa_Tela()
        Me.txtCodigoBarras.SetFocus()
    End Sub

    Private Sub btnAPromocao_Click(sender As Object, e As EventArgs) Handles btnAPromocao.Click
        Me.tabAbas.SelectedTab = Me.TabPage7
    End Sub

    ''' <summary>
    ''' Unlike btnAPromocao_Click, this also sets the promotion navigation button to checked.
    ''' </summary>
    Private Sub btnPromocao_Click(sender As Object, e As EventArgs) Handles btnPromocao.Click
        Me.tabAbas.SelectedTab = Me.TabPage7
        Me.btnAPromocao.PN_Checked = True
    End Sub

    ''' <summary>
    ''' Ticking the box disables typing in the barcode field, and unticking it enables the field
    ''' again.
    ''' </summary>
    Private Sub chkCodBarras_CheckedChanged(sender As Object, e As EventArgs) Handles chkCodBarras.CheckedChanged
        If Me.chkCodBarras.Checked Then
            Me.txtCodigoBarras.Enabled = False
        Else
            Me.txtCodigoBarras.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Does nothing until a product is loaded, that is, while lblID is empty. The operations form
    ''' is opened and given the product code, then its own lookup runs. The start-date picker is
    ''' unchecked only if that lookup filled lblProduto, and the monthly grid is filled afterwards.
    ''' </summary>
    Private Sub btnAVendas_Click(sender As Object, e As EventArgs) Handles btnAVendas.Click
        If Me.lblID.Text = "" Then Exit Sub

        mForms.cForms.openChildForm(fConsultaOperacoes)
        fConsultaOperacoes.txtCodProduto.Text = Me.txtCodigoProduto.Text
        fConsultaOperacoes.Procura_Produto()
        If fConsultaOperacoes.lblProduto.Text <> "" Then
            fConsultaOperacoes.dtODataInicio.Checked = False
        End If
        fConsultaOperacoes.Preenche_grdProdMes()

    End Sub

    Private Sub btnLConsEstoque_Click(sender As Object, e As EventArgs) Handles btnLConsEstoque.Click
        mForms.cForms.openChildForm(fEstoque)

    End Sub
    Private Sub txtGrupoInterno_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInterno.TextChangeComplete
        Procura_GrupoInt()
    End Sub

    ''' <summary>
    ''' The purchases form receives the code and description before its grid refresh. Unlike the
    ''' sales button, this one runs even when no product is loaded.
    ''' </summary>
    Private Sub btnACompras_Click(sender As Object, e As EventArgs) Handles btnACompras.Click
        mForms.cForms.openChildForm(fConsultaCompras)
        fConsultaCompras.txtProduto.Text = Me.txtCodigoProduto.Text
        fConsultaCompras.lblProduto.Text = Me.txtDescricao.Text
        fConsultaCompras.Atualiza_grdNotasProd()

    End Sub

    ''' <summary>
    ''' Opens the stock form and runs its promotions search.
    ''' </summary>
    Private Sub btnRelatorio_Click(sender As Object, e As EventArgs) Handles btnRelatorio.Click
        mForms.cForms.openChildForm(fEstoque)
        fEstoque.Pesquisa_Promocoes()
    End Sub

    Private Sub btnEtiquetas_Click(sender As Object, e As EventArgs) Handles btnEtiquetas.Click
        mForms.cForms.openChildForm(fProdutosEtiquetas)
    End Sub

    Private Sub PN_BtnFA1_Click(sender As Object, e As EventArgs) Handles PN_BtnFA1.Click
        Call mForms.cForms.openChildForm(fProdutosGrupos)
    End Sub

End Class
